Partial Class frm_pkc_main
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_pkc_main))
        Me.Panel_Input = New System.Windows.Forms.Panel()
        Me.Panel_Input_PFAB = New System.Windows.Forms.Panel()
        Me.RadioButton_PFB = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PFA = New System.Windows.Forms.RadioButton()
        Me.PictureBox_PFA = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel_PFBl = New System.Windows.Forms.Panel()
        Me.RadioButton_PFB3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PFB2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PFB1 = New System.Windows.Forms.RadioButton()
        Me.PictureBox_PFB1 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel_Input_PFXx = New System.Windows.Forms.Panel()
        Me.RadioButton_PF2x = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PF1x = New System.Windows.Forms.RadioButton()
        Me.PictureBox_PF1x = New System.Windows.Forms.PictureBox()
        Me.Panel_Input3 = New System.Windows.Forms.Panel()
        Me.btn_Info_cB = New System.Windows.Forms.Button()
        Me.ULabel_Input3 = New System.Windows.Forms.Label()
        Me.TextBox_Input3 = New System.Windows.Forms.TextBox()
        Me.Label_Input3 = New System.Windows.Forms.Label()
        Me.Panel1_Input2 = New System.Windows.Forms.Panel()
        Me.ULabel_Input2 = New System.Windows.Forms.Label()
        Me.TextBox_Input2 = New System.Windows.Forms.TextBox()
        Me.Label_Input2 = New System.Windows.Forms.Label()
        Me.Panel_Input1 = New System.Windows.Forms.Panel()
        Me.ULabel_Input1 = New System.Windows.Forms.Label()
        Me.TextBox_Input1 = New System.Windows.Forms.TextBox()
        Me.Label_Input1 = New System.Windows.Forms.Label()
        Me.Label_HeadInput = New System.Windows.Forms.Label()
        Me.Panel_Geo = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label_Geo_PFL = New System.Windows.Forms.Label()
        Me.ComboBox_Geo_PFL = New System.Windows.Forms.ComboBox()
        Me.ULabel_Geo4 = New System.Windows.Forms.Label()
        Me.TextBox_Input4 = New System.Windows.Forms.TextBox()
        Me.Label_Geo4 = New System.Windows.Forms.Label()
        Me.Panel_Geo_PFL = New System.Windows.Forms.Panel()
        Me.RadioButton_PFL_frei = New System.Windows.Forms.RadioButton()
        Me.PictureBox_PFL_DIN = New System.Windows.Forms.PictureBox()
        Me.RadioButton_PFL_DIN = New System.Windows.Forms.RadioButton()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.CheckBox_L2_free = New System.Windows.Forms.CheckBox()
        Me.ULabel_Geo8 = New System.Windows.Forms.Label()
        Me.TextBox_Input5 = New System.Windows.Forms.TextBox()
        Me.Label_Geo8 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label_Geo_NT2_Tol = New System.Windows.Forms.Label()
        Me.Label_Geo_NT2 = New System.Windows.Forms.Label()
        Me.ULabel_Geo7 = New System.Windows.Forms.Label()
        Me.Label_Geo7 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label_Geo_WL1_Tol = New System.Windows.Forms.Label()
        Me.Label_Geo_WL1 = New System.Windows.Forms.Label()
        Me.ULabel_Geo6 = New System.Windows.Forms.Label()
        Me.Label_Geo6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label_Geo_WT1_Tol = New System.Windows.Forms.Label()
        Me.Label_Geo_WT1 = New System.Windows.Forms.Label()
        Me.ULabel_Geo5 = New System.Windows.Forms.Label()
        Me.Label_Geo5 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label_Geo_PFR1 = New System.Windows.Forms.Label()
        Me.ULabel_Geo3 = New System.Windows.Forms.Label()
        Me.Label_Geo3 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label_Geo_PFH = New System.Windows.Forms.Label()
        Me.ULabel_Geo2 = New System.Windows.Forms.Label()
        Me.Label_Geo2 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label_Geo_PFB = New System.Windows.Forms.Label()
        Me.ULabel_Geo1 = New System.Windows.Forms.Label()
        Me.Label_Geo1 = New System.Windows.Forms.Label()
        Me.Label_HeadGeo = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_Mat = New System.Windows.Forms.Panel()
        Me.Panel_MatNabe = New System.Windows.Forms.Panel()
        Me.Panel_MatNabe_pzul = New System.Windows.Forms.Panel()
        Me.ULabel_MatNabe_pzul = New System.Windows.Forms.Label()
        Me.Label_MatNabe_pzul = New System.Windows.Forms.Label()
        Me.Label_Mat3 = New System.Windows.Forms.Label()
        Me.Panel_MatNabe_Name = New System.Windows.Forms.Panel()
        Me.Label_MatNabe3 = New System.Windows.Forms.Label()
        Me.Label_MatNabe2 = New System.Windows.Forms.Label()
        Me.Label_MatNabe1 = New System.Windows.Forms.Label()
        Me.btn_MatNabe = New System.Windows.Forms.Button()
        Me.Panel_MatNabe_S = New System.Windows.Forms.Panel()
        Me.TextBox_Input7 = New System.Windows.Forms.TextBox()
        Me.Label_Mat4 = New System.Windows.Forms.Label()
        Me.Panel_MatWelle = New System.Windows.Forms.Panel()
        Me.Panel_MatWelle_pzul = New System.Windows.Forms.Panel()
        Me.ULabel_MatWelle_pzul = New System.Windows.Forms.Label()
        Me.Label_MatWelle_pzul = New System.Windows.Forms.Label()
        Me.Label_Mat1 = New System.Windows.Forms.Label()
        Me.Panel_MatWelle_Name = New System.Windows.Forms.Panel()
        Me.Label_MatWelle3 = New System.Windows.Forms.Label()
        Me.Label_MatWelle2 = New System.Windows.Forms.Label()
        Me.Label_MatWelle1 = New System.Windows.Forms.Label()
        Me.btn_MatWelle = New System.Windows.Forms.Button()
        Me.Panel_MatWelle_S = New System.Windows.Forms.Panel()
        Me.TextBox_Input6 = New System.Windows.Forms.TextBox()
        Me.Label_Mat2 = New System.Windows.Forms.Label()
        Me.Panel_MatPF = New System.Windows.Forms.Panel()
        Me.Panel_MatPF_pzul = New System.Windows.Forms.Panel()
        Me.ULabel_MatPF_pzul = New System.Windows.Forms.Label()
        Me.Label_MatPF_pzul = New System.Windows.Forms.Label()
        Me.Label_Mat5 = New System.Windows.Forms.Label()
        Me.Panel_MatPF_Name = New System.Windows.Forms.Panel()
        Me.Label_MatPF3 = New System.Windows.Forms.Label()
        Me.Label_MatPF2 = New System.Windows.Forms.Label()
        Me.Label_MatPF1 = New System.Windows.Forms.Label()
        Me.btn_MatPF = New System.Windows.Forms.Button()
        Me.Panel_MatPF_S = New System.Windows.Forms.Panel()
        Me.TextBox_Input8 = New System.Windows.Forms.TextBox()
        Me.Label_Mat6 = New System.Windows.Forms.Label()
        Me.Label_HeadMat = New System.Windows.Forms.Label()
        Me.Panel_Results = New System.Windows.Forms.Panel()
        Me.btn_Calc = New System.Windows.Forms.Button()
        Me.PictureBox_Forces = New System.Windows.Forms.PictureBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label_HeadResults = New System.Windows.Forms.Label()
        Me.Panel_Dim = New System.Windows.Forms.Panel()
        Me.Label_HeadDim = New System.Windows.Forms.Label()
        Me.PictureBox_Dim = New System.Windows.Forms.PictureBox()
        Me.ToolTip_Info_cB = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip_MatWelle = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip_MatNabe = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip_MatPF = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip_L2_free = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel_PF = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_DS = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_Date = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_Time = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_Exit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_NewProject = New System.Windows.Forms.ToolStripButton()
        Me.ts_OpenFile = New System.Windows.Forms.ToolStripButton()
        Me.ts_SaveFile = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_Print = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_DecPlus = New System.Windows.Forms.ToolStripButton()
        Me.ts_DecMinus = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_ShowHelpFile = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_OrderForm = New System.Windows.Forms.ToolStripButton()
        Me.ts_Activate = New System.Windows.Forms.ToolStripButton()
        Me.ts_SeparatorX = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_SharewareLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ms_File = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_NewProject = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_OpenFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_SaveFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_FileSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_ProjectDescription = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_File_Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_File_Print = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_File_PrintPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_Recent0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Recent1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Recent2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Recent3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_File_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Settings = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Settings_Settings = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Help_ShowHelpfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Help_License = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_Help_OrderForm = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Help_Activate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_Help_Intro = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_Help_Homepage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Help_CheckVersion = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Help_MatUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_Help_Info = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Panel_Input.SuspendLayout()
        Me.Panel_Input_PFAB.SuspendLayout()
        CType(Me.PictureBox_PFA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_PFBl.SuspendLayout()
        CType(Me.PictureBox_PFB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Input_PFXx.SuspendLayout()
        CType(Me.PictureBox_PF1x, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Input3.SuspendLayout()
        Me.Panel1_Input2.SuspendLayout()
        Me.Panel_Input1.SuspendLayout()
        Me.Panel_Geo.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel_Geo_PFL.SuspendLayout()
        CType(Me.PictureBox_PFL_DIN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel_Mat.SuspendLayout()
        Me.Panel_MatNabe.SuspendLayout()
        Me.Panel_MatNabe_pzul.SuspendLayout()
        Me.Panel_MatNabe_Name.SuspendLayout()
        Me.Panel_MatNabe_S.SuspendLayout()
        Me.Panel_MatWelle.SuspendLayout()
        Me.Panel_MatWelle_pzul.SuspendLayout()
        Me.Panel_MatWelle_Name.SuspendLayout()
        Me.Panel_MatWelle_S.SuspendLayout()
        Me.Panel_MatPF.SuspendLayout()
        Me.Panel_MatPF_pzul.SuspendLayout()
        Me.Panel_MatPF_Name.SuspendLayout()
        Me.Panel_MatPF_S.SuspendLayout()
        Me.Panel_Results.SuspendLayout()
        CType(Me.PictureBox_Forces, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Dim.SuspendLayout()
        CType(Me.PictureBox_Dim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Input
        '
        Me.Panel_Input.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Input.Controls.Add(Me.Panel_Input_PFAB)
        Me.Panel_Input.Controls.Add(Me.Panel_PFBl)
        Me.Panel_Input.Controls.Add(Me.Panel_Input_PFXx)
        Me.Panel_Input.Controls.Add(Me.Panel_Input3)
        Me.Panel_Input.Controls.Add(Me.Panel1_Input2)
        Me.Panel_Input.Controls.Add(Me.Panel_Input1)
        Me.Panel_Input.Controls.Add(Me.Label_HeadInput)
        Me.Panel_Input.Location = New System.Drawing.Point(6, 60)
        Me.Panel_Input.Name = "Panel_Input"
        Me.Panel_Input.Size = New System.Drawing.Size(337, 286)
        Me.Panel_Input.TabIndex = 3
        '
        'Panel_Input_PFAB
        '
        Me.Panel_Input_PFAB.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Input_PFAB.Controls.Add(Me.RadioButton_PFB)
        Me.Panel_Input_PFAB.Controls.Add(Me.RadioButton_PFA)
        Me.Panel_Input_PFAB.Controls.Add(Me.PictureBox_PFA)
        Me.Panel_Input_PFAB.Controls.Add(Me.ShapeContainer2)
        Me.Panel_Input_PFAB.Location = New System.Drawing.Point(0, 157)
        Me.Panel_Input_PFAB.Name = "Panel_Input_PFAB"
        Me.Panel_Input_PFAB.Size = New System.Drawing.Size(334, 50)
        Me.Panel_Input_PFAB.TabIndex = 9
        '
        'RadioButton_PFB
        '
        Me.RadioButton_PFB.AutoSize = True
        Me.RadioButton_PFB.Location = New System.Drawing.Point(54, 31)
        Me.RadioButton_PFB.Name = "RadioButton_PFB"
        Me.RadioButton_PFB.Size = New System.Drawing.Size(173, 17)
        Me.RadioButton_PFB.TabIndex = 6
        Me.RadioButton_PFB.Text = "_Paßfeder Form B (geradstirnig)"
        Me.RadioButton_PFB.UseVisualStyleBackColor = True
        '
        'RadioButton_PFA
        '
        Me.RadioButton_PFA.AutoSize = True
        Me.RadioButton_PFA.Checked = True
        Me.RadioButton_PFA.Location = New System.Drawing.Point(54, 9)
        Me.RadioButton_PFA.Name = "RadioButton_PFA"
        Me.RadioButton_PFA.Size = New System.Drawing.Size(167, 17)
        Me.RadioButton_PFA.TabIndex = 5
        Me.RadioButton_PFA.TabStop = True
        Me.RadioButton_PFA.Text = "_Paßfeder Form A (rundstirnig)"
        Me.RadioButton_PFA.UseVisualStyleBackColor = True
        '
        'PictureBox_PFA
        '
        Me.PictureBox_PFA.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox_PFA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox_PFA.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox_PFA.Name = "PictureBox_PFA"
        Me.PictureBox_PFA.Size = New System.Drawing.Size(42, 42)
        Me.PictureBox_PFA.TabIndex = 1
        Me.PictureBox_PFA.TabStop = False
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(334, 50)
        Me.ShapeContainer2.TabIndex = 5
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.DarkGray
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 6
        Me.LineShape2.X2 = 328
        Me.LineShape2.Y1 = 2
        Me.LineShape2.Y2 = 2
        '
        'Panel_PFBl
        '
        Me.Panel_PFBl.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_PFBl.Controls.Add(Me.RadioButton_PFB3)
        Me.Panel_PFBl.Controls.Add(Me.RadioButton_PFB2)
        Me.Panel_PFBl.Controls.Add(Me.RadioButton_PFB1)
        Me.Panel_PFBl.Controls.Add(Me.PictureBox_PFB1)
        Me.Panel_PFBl.Controls.Add(Me.ShapeContainer3)
        Me.Panel_PFBl.Location = New System.Drawing.Point(0, 210)
        Me.Panel_PFBl.Name = "Panel_PFBl"
        Me.Panel_PFBl.Size = New System.Drawing.Size(334, 73)
        Me.Panel_PFBl.TabIndex = 10
        '
        'RadioButton_PFB3
        '
        Me.RadioButton_PFB3.AutoSize = True
        Me.RadioButton_PFB3.Location = New System.Drawing.Point(54, 53)
        Me.RadioButton_PFB3.Name = "RadioButton_PFB3"
        Me.RadioButton_PFB3.Size = New System.Drawing.Size(231, 17)
        Me.RadioButton_PFB3.TabIndex = 9
        Me.RadioButton_PFB3.Text = "_Paßfeder nach DIN-Blatt 3  (niedrige Form)"
        Me.RadioButton_PFB3.UseVisualStyleBackColor = True
        '
        'RadioButton_PFB2
        '
        Me.RadioButton_PFB2.AutoSize = True
        Me.RadioButton_PFB2.Location = New System.Drawing.Point(54, 31)
        Me.RadioButton_PFB2.Name = "RadioButton_PFB2"
        Me.RadioButton_PFB2.Size = New System.Drawing.Size(283, 17)
        Me.RadioButton_PFB2.TabIndex = 8
        Me.RadioButton_PFB2.Text = "_Paßfeder nach DIN-Blatt 2  (für Werkzeugmaschinen)"
        Me.RadioButton_PFB2.UseVisualStyleBackColor = True
        '
        'RadioButton_PFB1
        '
        Me.RadioButton_PFB1.AutoSize = True
        Me.RadioButton_PFB1.Checked = True
        Me.RadioButton_PFB1.Location = New System.Drawing.Point(54, 9)
        Me.RadioButton_PFB1.Name = "RadioButton_PFB1"
        Me.RadioButton_PFB1.Size = New System.Drawing.Size(218, 17)
        Me.RadioButton_PFB1.TabIndex = 7
        Me.RadioButton_PFB1.TabStop = True
        Me.RadioButton_PFB1.Text = "_Paßfeder nach DIN-Blatt 1  (hohe Form)"
        Me.RadioButton_PFB1.UseVisualStyleBackColor = True
        '
        'PictureBox_PFB1
        '
        Me.PictureBox_PFB1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox_PFB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox_PFB1.Location = New System.Drawing.Point(6, 28)
        Me.PictureBox_PFB1.Name = "PictureBox_PFB1"
        Me.PictureBox_PFB1.Size = New System.Drawing.Size(42, 42)
        Me.PictureBox_PFB1.TabIndex = 2
        Me.PictureBox_PFB1.TabStop = False
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3})
        Me.ShapeContainer3.Size = New System.Drawing.Size(334, 73)
        Me.ShapeContainer3.TabIndex = 8
        Me.ShapeContainer3.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.Color.DarkGray
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 6
        Me.LineShape3.X2 = 328
        Me.LineShape3.Y1 = 2
        Me.LineShape3.Y2 = 2
        '
        'Panel_Input_PFXx
        '
        Me.Panel_Input_PFXx.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Input_PFXx.Controls.Add(Me.RadioButton_PF2x)
        Me.Panel_Input_PFXx.Controls.Add(Me.RadioButton_PF1x)
        Me.Panel_Input_PFXx.Controls.Add(Me.PictureBox_PF1x)
        Me.Panel_Input_PFXx.Location = New System.Drawing.Point(0, 103)
        Me.Panel_Input_PFXx.Name = "Panel_Input_PFXx"
        Me.Panel_Input_PFXx.Size = New System.Drawing.Size(287, 50)
        Me.Panel_Input_PFXx.TabIndex = 8
        '
        'RadioButton_PF2x
        '
        Me.RadioButton_PF2x.AutoSize = True
        Me.RadioButton_PF2x.Location = New System.Drawing.Point(54, 31)
        Me.RadioButton_PF2x.Name = "RadioButton_PF2x"
        Me.RadioButton_PF2x.Size = New System.Drawing.Size(177, 17)
        Me.RadioButton_PF2x.TabIndex = 4
        Me.RadioButton_PF2x.Text = "_2 Paßfedern (um 120° versetzt)"
        Me.RadioButton_PF2x.UseVisualStyleBackColor = True
        '
        'RadioButton_PF1x
        '
        Me.RadioButton_PF1x.AutoSize = True
        Me.RadioButton_PF1x.Checked = True
        Me.RadioButton_PF1x.Location = New System.Drawing.Point(54, 9)
        Me.RadioButton_PF1x.Name = "RadioButton_PF1x"
        Me.RadioButton_PF1x.Size = New System.Drawing.Size(83, 17)
        Me.RadioButton_PF1x.TabIndex = 3
        Me.RadioButton_PF1x.TabStop = True
        Me.RadioButton_PF1x.Text = "_1 Paßfeder"
        Me.RadioButton_PF1x.UseVisualStyleBackColor = True
        '
        'PictureBox_PF1x
        '
        Me.PictureBox_PF1x.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox_PF1x.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox_PF1x.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox_PF1x.Name = "PictureBox_PF1x"
        Me.PictureBox_PF1x.Size = New System.Drawing.Size(42, 42)
        Me.PictureBox_PF1x.TabIndex = 0
        Me.PictureBox_PF1x.TabStop = False
        '
        'Panel_Input3
        '
        Me.Panel_Input3.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_Input3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_Input3.Controls.Add(Me.btn_Info_cB)
        Me.Panel_Input3.Controls.Add(Me.ULabel_Input3)
        Me.Panel_Input3.Controls.Add(Me.TextBox_Input3)
        Me.Panel_Input3.Controls.Add(Me.Label_Input3)
        Me.Panel_Input3.Location = New System.Drawing.Point(6, 76)
        Me.Panel_Input3.Name = "Panel_Input3"
        Me.Panel_Input3.Size = New System.Drawing.Size(322, 22)
        Me.Panel_Input3.TabIndex = 6
        '
        'btn_Info_cB
        '
        Me.btn_Info_cB.BackColor = System.Drawing.Color.Black
        Me.btn_Info_cB.Image = My.Resources.Resources.infobubble_16
        Me.btn_Info_cB.Location = New System.Drawing.Point(283, -1)
        Me.btn_Info_cB.Name = "btn_Info_cB"
        Me.btn_Info_cB.Size = New System.Drawing.Size(40, 24)
        Me.btn_Info_cB.TabIndex = 7
        Me.btn_Info_cB.UseVisualStyleBackColor = True
        '
        'ULabel_Input3
        '
        Me.ULabel_Input3.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_Input3.ForeColor = System.Drawing.Color.Black
        Me.ULabel_Input3.Location = New System.Drawing.Point(281, 2)
        Me.ULabel_Input3.Name = "ULabel_Input3"
        Me.ULabel_Input3.Size = New System.Drawing.Size(33, 18)
        Me.ULabel_Input3.TabIndex = 2
        Me.ULabel_Input3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Input3
        '
        Me.TextBox_Input3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Input3.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Input3.Location = New System.Drawing.Point(165, 1)
        Me.TextBox_Input3.MaxLength = 255
        Me.TextBox_Input3.Name = "TextBox_Input3"
        Me.TextBox_Input3.Size = New System.Drawing.Size(116, 20)
        Me.TextBox_Input3.TabIndex = 2
        Me.TextBox_Input3.Text = "1"
        Me.TextBox_Input3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Input3.WordWrap = False
        '
        'Label_Input3
        '
        Me.Label_Input3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Input3.ForeColor = System.Drawing.Color.Black
        Me.Label_Input3.Location = New System.Drawing.Point(5, 2)
        Me.Label_Input3.Name = "Label_Input3"
        Me.Label_Input3.Size = New System.Drawing.Size(160, 18)
        Me.Label_Input3.TabIndex = 0
        Me.Label_Input3.Text = "_Betriebsfaktor cB:"
        Me.Label_Input3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1_Input2
        '
        Me.Panel1_Input2.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel1_Input2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1_Input2.Controls.Add(Me.ULabel_Input2)
        Me.Panel1_Input2.Controls.Add(Me.TextBox_Input2)
        Me.Panel1_Input2.Controls.Add(Me.Label_Input2)
        Me.Panel1_Input2.Location = New System.Drawing.Point(6, 53)
        Me.Panel1_Input2.Name = "Panel1_Input2"
        Me.Panel1_Input2.Size = New System.Drawing.Size(322, 22)
        Me.Panel1_Input2.TabIndex = 5
        '
        'ULabel_Input2
        '
        Me.ULabel_Input2.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_Input2.ForeColor = System.Drawing.Color.Black
        Me.ULabel_Input2.Location = New System.Drawing.Point(281, 2)
        Me.ULabel_Input2.Name = "ULabel_Input2"
        Me.ULabel_Input2.Size = New System.Drawing.Size(33, 18)
        Me.ULabel_Input2.TabIndex = 2
        Me.ULabel_Input2.Text = "mm"
        Me.ULabel_Input2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Input2
        '
        Me.TextBox_Input2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Input2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Input2.Location = New System.Drawing.Point(165, 1)
        Me.TextBox_Input2.MaxLength = 255
        Me.TextBox_Input2.Name = "TextBox_Input2"
        Me.TextBox_Input2.Size = New System.Drawing.Size(116, 20)
        Me.TextBox_Input2.TabIndex = 1
        Me.TextBox_Input2.Text = "10"
        Me.TextBox_Input2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Input2.WordWrap = False
        '
        'Label_Input2
        '
        Me.Label_Input2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Input2.ForeColor = System.Drawing.Color.Black
        Me.Label_Input2.Location = New System.Drawing.Point(5, 2)
        Me.Label_Input2.Name = "Label_Input2"
        Me.Label_Input2.Size = New System.Drawing.Size(160, 18)
        Me.Label_Input2.TabIndex = 0
        Me.Label_Input2.Text = "_Wellendurchmesser dW:"
        Me.Label_Input2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Input1
        '
        Me.Panel_Input1.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_Input1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_Input1.Controls.Add(Me.ULabel_Input1)
        Me.Panel_Input1.Controls.Add(Me.TextBox_Input1)
        Me.Panel_Input1.Controls.Add(Me.Label_Input1)
        Me.Panel_Input1.Location = New System.Drawing.Point(6, 30)
        Me.Panel_Input1.Name = "Panel_Input1"
        Me.Panel_Input1.Size = New System.Drawing.Size(322, 22)
        Me.Panel_Input1.TabIndex = 4
        '
        'ULabel_Input1
        '
        Me.ULabel_Input1.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_Input1.ForeColor = System.Drawing.Color.Black
        Me.ULabel_Input1.Location = New System.Drawing.Point(281, 2)
        Me.ULabel_Input1.Name = "ULabel_Input1"
        Me.ULabel_Input1.Size = New System.Drawing.Size(33, 18)
        Me.ULabel_Input1.TabIndex = 2
        Me.ULabel_Input1.Text = "Nm"
        Me.ULabel_Input1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Input1
        '
        Me.TextBox_Input1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Input1.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Input1.Location = New System.Drawing.Point(165, 1)
        Me.TextBox_Input1.MaxLength = 255
        Me.TextBox_Input1.Name = "TextBox_Input1"
        Me.TextBox_Input1.Size = New System.Drawing.Size(116, 20)
        Me.TextBox_Input1.TabIndex = 0
        Me.TextBox_Input1.Text = "10"
        Me.TextBox_Input1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Input1.WordWrap = False
        '
        'Label_Input1
        '
        Me.Label_Input1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Input1.ForeColor = System.Drawing.Color.Black
        Me.Label_Input1.Location = New System.Drawing.Point(5, 2)
        Me.Label_Input1.Name = "Label_Input1"
        Me.Label_Input1.Size = New System.Drawing.Size(160, 18)
        Me.Label_Input1.TabIndex = 0
        Me.Label_Input1.Text = "_Nenndrehmoment Mt:"
        Me.Label_Input1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadInput
        '
        Me.Label_HeadInput.BackColor = System.Drawing.Color.Black
        Me.Label_HeadInput.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HeadInput.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label_HeadInput.Image = My.Resources.Resources.headbar_small_1200x22
        Me.Label_HeadInput.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_HeadInput.Location = New System.Drawing.Point(-3, 0)
        Me.Label_HeadInput.Name = "Label_HeadInput"
        Me.Label_HeadInput.Size = New System.Drawing.Size(343, 22)
        Me.Label_HeadInput.TabIndex = 3
        Me.Label_HeadInput.Text = "_  Eingabewerte und Optionen"
        Me.Label_HeadInput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Geo
        '
        Me.Panel_Geo.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Geo.Controls.Add(Me.Panel12)
        Me.Panel_Geo.Controls.Add(Me.Panel_Geo_PFL)
        Me.Panel_Geo.Controls.Add(Me.Panel10)
        Me.Panel_Geo.Controls.Add(Me.Panel9)
        Me.Panel_Geo.Controls.Add(Me.Panel8)
        Me.Panel_Geo.Controls.Add(Me.Panel1)
        Me.Panel_Geo.Controls.Add(Me.Panel2)
        Me.Panel_Geo.Controls.Add(Me.Panel3)
        Me.Panel_Geo.Controls.Add(Me.Panel4)
        Me.Panel_Geo.Controls.Add(Me.Label_HeadGeo)
        Me.Panel_Geo.Location = New System.Drawing.Point(349, 60)
        Me.Panel_Geo.Name = "Panel_Geo"
        Me.Panel_Geo.Size = New System.Drawing.Size(337, 286)
        Me.Panel_Geo.TabIndex = 7
        '
        'Panel12
        '
        Me.Panel12.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel12.Controls.Add(Me.Label_Geo_PFL)
        Me.Panel12.Controls.Add(Me.ComboBox_Geo_PFL)
        Me.Panel12.Controls.Add(Me.ULabel_Geo4)
        Me.Panel12.Controls.Add(Me.TextBox_Input4)
        Me.Panel12.Controls.Add(Me.Label_Geo4)
        Me.Panel12.Location = New System.Drawing.Point(6, 156)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(322, 22)
        Me.Panel12.TabIndex = 16
        '
        'Label_Geo_PFL
        '
        Me.Label_Geo_PFL.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Geo_PFL.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo_PFL.Image = My.Resources.Resources.combo_label_120x22
        Me.Label_Geo_PFL.Location = New System.Drawing.Point(165, 0)
        Me.Label_Geo_PFL.Name = "Label_Geo_PFL"
        Me.Label_Geo_PFL.Size = New System.Drawing.Size(99, 22)
        Me.Label_Geo_PFL.TabIndex = 5
        Me.Label_Geo_PFL.Text = "1"
        Me.Label_Geo_PFL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Geo_PFL
        '
        Me.ComboBox_Geo_PFL.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ComboBox_Geo_PFL.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Geo_PFL.FormattingEnabled = True
        Me.ComboBox_Geo_PFL.Location = New System.Drawing.Point(165, 0)
        Me.ComboBox_Geo_PFL.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ComboBox_Geo_PFL.Name = "ComboBox_Geo_PFL"
        Me.ComboBox_Geo_PFL.Size = New System.Drawing.Size(116, 21)
        Me.ComboBox_Geo_PFL.TabIndex = 12
        '
        'ULabel_Geo4
        '
        Me.ULabel_Geo4.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_Geo4.ForeColor = System.Drawing.Color.Black
        Me.ULabel_Geo4.Location = New System.Drawing.Point(281, 2)
        Me.ULabel_Geo4.Name = "ULabel_Geo4"
        Me.ULabel_Geo4.Size = New System.Drawing.Size(33, 18)
        Me.ULabel_Geo4.TabIndex = 2
        Me.ULabel_Geo4.Text = "mm"
        Me.ULabel_Geo4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Input4
        '
        Me.TextBox_Input4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Input4.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Input4.Location = New System.Drawing.Point(165, 1)
        Me.TextBox_Input4.MaxLength = 255
        Me.TextBox_Input4.Name = "TextBox_Input4"
        Me.TextBox_Input4.Size = New System.Drawing.Size(116, 20)
        Me.TextBox_Input4.TabIndex = 13
        Me.TextBox_Input4.Text = "6"
        Me.TextBox_Input4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Input4.WordWrap = False
        '
        'Label_Geo4
        '
        Me.Label_Geo4.BackColor = System.Drawing.Color.Transparent
        Me.Label_Geo4.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo4.Location = New System.Drawing.Point(5, 2)
        Me.Label_Geo4.Name = "Label_Geo4"
        Me.Label_Geo4.Size = New System.Drawing.Size(160, 18)
        Me.Label_Geo4.TabIndex = 0
        Me.Label_Geo4.Text = "_Paßfederlänge l:"
        Me.Label_Geo4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Geo_PFL
        '
        Me.Panel_Geo_PFL.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Geo_PFL.Controls.Add(Me.RadioButton_PFL_frei)
        Me.Panel_Geo_PFL.Controls.Add(Me.PictureBox_PFL_DIN)
        Me.Panel_Geo_PFL.Controls.Add(Me.RadioButton_PFL_DIN)
        Me.Panel_Geo_PFL.Location = New System.Drawing.Point(0, 103)
        Me.Panel_Geo_PFL.Name = "Panel_Geo_PFL"
        Me.Panel_Geo_PFL.Size = New System.Drawing.Size(287, 50)
        Me.Panel_Geo_PFL.TabIndex = 14
        '
        'RadioButton_PFL_frei
        '
        Me.RadioButton_PFL_frei.AutoSize = True
        Me.RadioButton_PFL_frei.Location = New System.Drawing.Point(54, 31)
        Me.RadioButton_PFL_frei.Name = "RadioButton_PFL_frei"
        Me.RadioButton_PFL_frei.Size = New System.Drawing.Size(171, 17)
        Me.RadioButton_PFL_frei.TabIndex = 11
        Me.RadioButton_PFL_frei.Text = "_Paßfederlänge - freie Eingabe"
        Me.RadioButton_PFL_frei.UseVisualStyleBackColor = True
        '
        'PictureBox_PFL_DIN
        '
        Me.PictureBox_PFL_DIN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox_PFL_DIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox_PFL_DIN.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox_PFL_DIN.Name = "PictureBox_PFL_DIN"
        Me.PictureBox_PFL_DIN.Size = New System.Drawing.Size(42, 42)
        Me.PictureBox_PFL_DIN.TabIndex = 0
        Me.PictureBox_PFL_DIN.TabStop = False
        '
        'RadioButton_PFL_DIN
        '
        Me.RadioButton_PFL_DIN.AutoSize = True
        Me.RadioButton_PFL_DIN.Checked = True
        Me.RadioButton_PFL_DIN.Location = New System.Drawing.Point(54, 9)
        Me.RadioButton_PFL_DIN.Name = "RadioButton_PFL_DIN"
        Me.RadioButton_PFL_DIN.Size = New System.Drawing.Size(149, 17)
        Me.RadioButton_PFL_DIN.TabIndex = 10
        Me.RadioButton_PFL_DIN.TabStop = True
        Me.RadioButton_PFL_DIN.Text = "_Paßfederlänge nach DIN"
        Me.RadioButton_PFL_DIN.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel10.Controls.Add(Me.CheckBox_L2_free)
        Me.Panel10.Controls.Add(Me.ULabel_Geo8)
        Me.Panel10.Controls.Add(Me.TextBox_Input5)
        Me.Panel10.Controls.Add(Me.Label_Geo8)
        Me.Panel10.Location = New System.Drawing.Point(6, 258)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(322, 22)
        Me.Panel10.TabIndex = 15
        '
        'CheckBox_L2_free
        '
        Me.CheckBox_L2_free.BackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.CheckBox_L2_free.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_L2_free.Location = New System.Drawing.Point(268, 4)
        Me.CheckBox_L2_free.Name = "CheckBox_L2_free"
        Me.CheckBox_L2_free.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_L2_free.TabIndex = 15
        Me.CheckBox_L2_free.Text = "AUTO"
        Me.CheckBox_L2_free.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.CheckBox_L2_free.UseVisualStyleBackColor = False
        '
        'ULabel_Geo8
        '
        Me.ULabel_Geo8.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_Geo8.ForeColor = System.Drawing.Color.Black
        Me.ULabel_Geo8.Location = New System.Drawing.Point(232, 2)
        Me.ULabel_Geo8.Name = "ULabel_Geo8"
        Me.ULabel_Geo8.Size = New System.Drawing.Size(33, 18)
        Me.ULabel_Geo8.TabIndex = 2
        Me.ULabel_Geo8.Text = "mm"
        Me.ULabel_Geo8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Input5
        '
        Me.TextBox_Input5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Input5.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Input5.Location = New System.Drawing.Point(165, 1)
        Me.TextBox_Input5.MaxLength = 255
        Me.TextBox_Input5.Name = "TextBox_Input5"
        Me.TextBox_Input5.Size = New System.Drawing.Size(65, 20)
        Me.TextBox_Input5.TabIndex = 14
        Me.TextBox_Input5.Text = "1"
        Me.TextBox_Input5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Input5.WordWrap = False
        '
        'Label_Geo8
        '
        Me.Label_Geo8.BackColor = System.Drawing.Color.Transparent
        Me.Label_Geo8.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo8.Location = New System.Drawing.Point(5, 2)
        Me.Label_Geo8.Name = "Label_Geo8"
        Me.Label_Geo8.Size = New System.Drawing.Size(160, 18)
        Me.Label_Geo8.TabIndex = 0
        Me.Label_Geo8.Text = "_tragende Nabenlänge l2:"
        Me.Label_Geo8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel9
        '
        Me.Panel9.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel9.Controls.Add(Me.Label_Geo_NT2_Tol)
        Me.Panel9.Controls.Add(Me.Label_Geo_NT2)
        Me.Panel9.Controls.Add(Me.ULabel_Geo7)
        Me.Panel9.Controls.Add(Me.Label_Geo7)
        Me.Panel9.Location = New System.Drawing.Point(6, 235)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(322, 22)
        Me.Panel9.TabIndex = 13
        '
        'Label_Geo_NT2_Tol
        '
        Me.Label_Geo_NT2_Tol.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Geo_NT2_Tol.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo_NT2_Tol.Location = New System.Drawing.Point(236, 2)
        Me.Label_Geo_NT2_Tol.Name = "Label_Geo_NT2_Tol"
        Me.Label_Geo_NT2_Tol.Size = New System.Drawing.Size(45, 18)
        Me.Label_Geo_NT2_Tol.TabIndex = 6
        Me.Label_Geo_NT2_Tol.Text = "0"
        Me.Label_Geo_NT2_Tol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Geo_NT2
        '
        Me.Label_Geo_NT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Geo_NT2.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo_NT2.Location = New System.Drawing.Point(165, 2)
        Me.Label_Geo_NT2.Name = "Label_Geo_NT2"
        Me.Label_Geo_NT2.Size = New System.Drawing.Size(65, 18)
        Me.Label_Geo_NT2.TabIndex = 5
        Me.Label_Geo_NT2.Text = "0"
        Me.Label_Geo_NT2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ULabel_Geo7
        '
        Me.ULabel_Geo7.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_Geo7.ForeColor = System.Drawing.Color.Black
        Me.ULabel_Geo7.Location = New System.Drawing.Point(281, 2)
        Me.ULabel_Geo7.Name = "ULabel_Geo7"
        Me.ULabel_Geo7.Size = New System.Drawing.Size(33, 18)
        Me.ULabel_Geo7.TabIndex = 2
        Me.ULabel_Geo7.Text = "mm"
        Me.ULabel_Geo7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Geo7
        '
        Me.Label_Geo7.BackColor = System.Drawing.Color.Transparent
        Me.Label_Geo7.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo7.Location = New System.Drawing.Point(5, 2)
        Me.Label_Geo7.Name = "Label_Geo7"
        Me.Label_Geo7.Size = New System.Drawing.Size(160, 18)
        Me.Label_Geo7.TabIndex = 0
        Me.Label_Geo7.Text = "_Nabennuttiefe t2:"
        Me.Label_Geo7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.Controls.Add(Me.Label_Geo_WL1_Tol)
        Me.Panel8.Controls.Add(Me.Label_Geo_WL1)
        Me.Panel8.Controls.Add(Me.ULabel_Geo6)
        Me.Panel8.Controls.Add(Me.Label_Geo6)
        Me.Panel8.Location = New System.Drawing.Point(6, 207)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(322, 22)
        Me.Panel8.TabIndex = 12
        '
        'Label_Geo_WL1_Tol
        '
        Me.Label_Geo_WL1_Tol.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Geo_WL1_Tol.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo_WL1_Tol.Location = New System.Drawing.Point(236, 2)
        Me.Label_Geo_WL1_Tol.Name = "Label_Geo_WL1_Tol"
        Me.Label_Geo_WL1_Tol.Size = New System.Drawing.Size(45, 18)
        Me.Label_Geo_WL1_Tol.TabIndex = 6
        Me.Label_Geo_WL1_Tol.Text = "0"
        Me.Label_Geo_WL1_Tol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Geo_WL1
        '
        Me.Label_Geo_WL1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Geo_WL1.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo_WL1.Location = New System.Drawing.Point(165, 2)
        Me.Label_Geo_WL1.Name = "Label_Geo_WL1"
        Me.Label_Geo_WL1.Size = New System.Drawing.Size(65, 18)
        Me.Label_Geo_WL1.TabIndex = 4
        Me.Label_Geo_WL1.Text = "0"
        Me.Label_Geo_WL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ULabel_Geo6
        '
        Me.ULabel_Geo6.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_Geo6.ForeColor = System.Drawing.Color.Black
        Me.ULabel_Geo6.Location = New System.Drawing.Point(281, 2)
        Me.ULabel_Geo6.Name = "ULabel_Geo6"
        Me.ULabel_Geo6.Size = New System.Drawing.Size(33, 18)
        Me.ULabel_Geo6.TabIndex = 2
        Me.ULabel_Geo6.Text = "mm"
        Me.ULabel_Geo6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Geo6
        '
        Me.Label_Geo6.BackColor = System.Drawing.Color.Transparent
        Me.Label_Geo6.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo6.Location = New System.Drawing.Point(5, 2)
        Me.Label_Geo6.Name = "Label_Geo6"
        Me.Label_Geo6.Size = New System.Drawing.Size(160, 18)
        Me.Label_Geo6.TabIndex = 0
        Me.Label_Geo6.Text = "_Länge der Wellennut l1:"
        Me.Label_Geo6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label_Geo_WT1_Tol)
        Me.Panel1.Controls.Add(Me.Label_Geo_WT1)
        Me.Panel1.Controls.Add(Me.ULabel_Geo5)
        Me.Panel1.Controls.Add(Me.Label_Geo5)
        Me.Panel1.Location = New System.Drawing.Point(6, 184)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(322, 22)
        Me.Panel1.TabIndex = 11
        '
        'Label_Geo_WT1_Tol
        '
        Me.Label_Geo_WT1_Tol.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Geo_WT1_Tol.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo_WT1_Tol.Location = New System.Drawing.Point(236, 2)
        Me.Label_Geo_WT1_Tol.Name = "Label_Geo_WT1_Tol"
        Me.Label_Geo_WT1_Tol.Size = New System.Drawing.Size(45, 18)
        Me.Label_Geo_WT1_Tol.TabIndex = 5
        Me.Label_Geo_WT1_Tol.Text = "0"
        Me.Label_Geo_WT1_Tol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Geo_WT1
        '
        Me.Label_Geo_WT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Geo_WT1.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo_WT1.Location = New System.Drawing.Point(165, 2)
        Me.Label_Geo_WT1.Name = "Label_Geo_WT1"
        Me.Label_Geo_WT1.Size = New System.Drawing.Size(65, 18)
        Me.Label_Geo_WT1.TabIndex = 4
        Me.Label_Geo_WT1.Text = "0"
        Me.Label_Geo_WT1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ULabel_Geo5
        '
        Me.ULabel_Geo5.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_Geo5.ForeColor = System.Drawing.Color.Black
        Me.ULabel_Geo5.Location = New System.Drawing.Point(281, 2)
        Me.ULabel_Geo5.Name = "ULabel_Geo5"
        Me.ULabel_Geo5.Size = New System.Drawing.Size(33, 18)
        Me.ULabel_Geo5.TabIndex = 2
        Me.ULabel_Geo5.Text = "mm"
        Me.ULabel_Geo5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Geo5
        '
        Me.Label_Geo5.BackColor = System.Drawing.Color.Transparent
        Me.Label_Geo5.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo5.Location = New System.Drawing.Point(5, 2)
        Me.Label_Geo5.Name = "Label_Geo5"
        Me.Label_Geo5.Size = New System.Drawing.Size(160, 18)
        Me.Label_Geo5.TabIndex = 0
        Me.Label_Geo5.Text = "_Wellennuttiefe t1:"
        Me.Label_Geo5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Label_Geo_PFR1)
        Me.Panel2.Controls.Add(Me.ULabel_Geo3)
        Me.Panel2.Controls.Add(Me.Label_Geo3)
        Me.Panel2.Location = New System.Drawing.Point(6, 76)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(322, 22)
        Me.Panel2.TabIndex = 6
        '
        'Label_Geo_PFR1
        '
        Me.Label_Geo_PFR1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Geo_PFR1.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo_PFR1.Location = New System.Drawing.Point(165, 2)
        Me.Label_Geo_PFR1.Name = "Label_Geo_PFR1"
        Me.Label_Geo_PFR1.Size = New System.Drawing.Size(116, 18)
        Me.Label_Geo_PFR1.TabIndex = 4
        Me.Label_Geo_PFR1.Text = "0"
        Me.Label_Geo_PFR1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ULabel_Geo3
        '
        Me.ULabel_Geo3.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_Geo3.ForeColor = System.Drawing.Color.Black
        Me.ULabel_Geo3.Location = New System.Drawing.Point(281, 2)
        Me.ULabel_Geo3.Name = "ULabel_Geo3"
        Me.ULabel_Geo3.Size = New System.Drawing.Size(33, 18)
        Me.ULabel_Geo3.TabIndex = 2
        Me.ULabel_Geo3.Text = "mm"
        Me.ULabel_Geo3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Geo3
        '
        Me.Label_Geo3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Geo3.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo3.Location = New System.Drawing.Point(5, 2)
        Me.Label_Geo3.Name = "Label_Geo3"
        Me.Label_Geo3.Size = New System.Drawing.Size(160, 18)
        Me.Label_Geo3.TabIndex = 0
        Me.Label_Geo3.Text = "_Paßfederkantenbrechung r1:"
        Me.Label_Geo3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.Label_Geo_PFH)
        Me.Panel3.Controls.Add(Me.ULabel_Geo2)
        Me.Panel3.Controls.Add(Me.Label_Geo2)
        Me.Panel3.Location = New System.Drawing.Point(6, 53)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(322, 22)
        Me.Panel3.TabIndex = 5
        '
        'Label_Geo_PFH
        '
        Me.Label_Geo_PFH.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Geo_PFH.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo_PFH.Location = New System.Drawing.Point(165, 2)
        Me.Label_Geo_PFH.Name = "Label_Geo_PFH"
        Me.Label_Geo_PFH.Size = New System.Drawing.Size(116, 18)
        Me.Label_Geo_PFH.TabIndex = 4
        Me.Label_Geo_PFH.Text = "0"
        Me.Label_Geo_PFH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ULabel_Geo2
        '
        Me.ULabel_Geo2.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_Geo2.ForeColor = System.Drawing.Color.Black
        Me.ULabel_Geo2.Location = New System.Drawing.Point(281, 2)
        Me.ULabel_Geo2.Name = "ULabel_Geo2"
        Me.ULabel_Geo2.Size = New System.Drawing.Size(33, 18)
        Me.ULabel_Geo2.TabIndex = 2
        Me.ULabel_Geo2.Text = "mm"
        Me.ULabel_Geo2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Geo2
        '
        Me.Label_Geo2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Geo2.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo2.Location = New System.Drawing.Point(5, 2)
        Me.Label_Geo2.Name = "Label_Geo2"
        Me.Label_Geo2.Size = New System.Drawing.Size(160, 18)
        Me.Label_Geo2.TabIndex = 0
        Me.Label_Geo2.Text = "_Paßfederhöhe h:"
        Me.Label_Geo2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.Label_Geo_PFB)
        Me.Panel4.Controls.Add(Me.ULabel_Geo1)
        Me.Panel4.Controls.Add(Me.Label_Geo1)
        Me.Panel4.Location = New System.Drawing.Point(6, 30)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(322, 22)
        Me.Panel4.TabIndex = 4
        '
        'Label_Geo_PFB
        '
        Me.Label_Geo_PFB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Geo_PFB.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo_PFB.Location = New System.Drawing.Point(165, 2)
        Me.Label_Geo_PFB.Name = "Label_Geo_PFB"
        Me.Label_Geo_PFB.Size = New System.Drawing.Size(116, 18)
        Me.Label_Geo_PFB.TabIndex = 3
        Me.Label_Geo_PFB.Text = "0"
        Me.Label_Geo_PFB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ULabel_Geo1
        '
        Me.ULabel_Geo1.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_Geo1.ForeColor = System.Drawing.Color.Black
        Me.ULabel_Geo1.Location = New System.Drawing.Point(281, 2)
        Me.ULabel_Geo1.Name = "ULabel_Geo1"
        Me.ULabel_Geo1.Size = New System.Drawing.Size(33, 18)
        Me.ULabel_Geo1.TabIndex = 2
        Me.ULabel_Geo1.Text = "mm"
        Me.ULabel_Geo1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Geo1
        '
        Me.Label_Geo1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Geo1.ForeColor = System.Drawing.Color.Black
        Me.Label_Geo1.Location = New System.Drawing.Point(5, 2)
        Me.Label_Geo1.Name = "Label_Geo1"
        Me.Label_Geo1.Size = New System.Drawing.Size(160, 18)
        Me.Label_Geo1.TabIndex = 0
        Me.Label_Geo1.Text = "_Paßfederbreite b:"
        Me.Label_Geo1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadGeo
        '
        Me.Label_HeadGeo.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.Label_HeadGeo.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HeadGeo.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label_HeadGeo.Image = My.Resources.Resources.headbar_small_1200x22
        Me.Label_HeadGeo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_HeadGeo.Location = New System.Drawing.Point(-3, 0)
        Me.Label_HeadGeo.Name = "Label_HeadGeo"
        Me.Label_HeadGeo.Size = New System.Drawing.Size(666, 22)
        Me.Label_HeadGeo.TabIndex = 3
        Me.Label_HeadGeo.Text = "_  Geometriedaten"
        Me.Label_HeadGeo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Panel_Mat
        '
        Me.Panel_Mat.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Mat.Controls.Add(Me.Panel_MatNabe)
        Me.Panel_Mat.Controls.Add(Me.Panel_MatWelle)
        Me.Panel_Mat.Controls.Add(Me.Panel_MatPF)
        Me.Panel_Mat.Controls.Add(Me.Label_HeadMat)
        Me.Panel_Mat.Location = New System.Drawing.Point(6, 349)
        Me.Panel_Mat.Name = "Panel_Mat"
        Me.Panel_Mat.Size = New System.Drawing.Size(1000, 129)
        Me.Panel_Mat.TabIndex = 9
        '
        'Panel_MatNabe
        '
        Me.Panel_MatNabe.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_MatNabe.Controls.Add(Me.Panel_MatNabe_pzul)
        Me.Panel_MatNabe.Controls.Add(Me.Panel_MatNabe_Name)
        Me.Panel_MatNabe.Controls.Add(Me.btn_MatNabe)
        Me.Panel_MatNabe.Controls.Add(Me.Panel_MatNabe_S)
        Me.Panel_MatNabe.Location = New System.Drawing.Point(6, 64)
        Me.Panel_MatNabe.Name = "Panel_MatNabe"
        Me.Panel_MatNabe.Size = New System.Drawing.Size(990, 28)
        Me.Panel_MatNabe.TabIndex = 21
        '
        'Panel_MatNabe_pzul
        '
        Me.Panel_MatNabe_pzul.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_MatNabe_pzul.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_MatNabe_pzul.Controls.Add(Me.ULabel_MatNabe_pzul)
        Me.Panel_MatNabe_pzul.Controls.Add(Me.Label_MatNabe_pzul)
        Me.Panel_MatNabe_pzul.Controls.Add(Me.Label_Mat3)
        Me.Panel_MatNabe_pzul.Location = New System.Drawing.Point(752, 3)
        Me.Panel_MatNabe_pzul.Name = "Panel_MatNabe_pzul"
        Me.Panel_MatNabe_pzul.Size = New System.Drawing.Size(236, 22)
        Me.Panel_MatNabe_pzul.TabIndex = 15
        '
        'ULabel_MatNabe_pzul
        '
        Me.ULabel_MatNabe_pzul.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_MatNabe_pzul.ForeColor = System.Drawing.Color.Black
        Me.ULabel_MatNabe_pzul.Location = New System.Drawing.Point(193, 2)
        Me.ULabel_MatNabe_pzul.Name = "ULabel_MatNabe_pzul"
        Me.ULabel_MatNabe_pzul.Size = New System.Drawing.Size(45, 18)
        Me.ULabel_MatNabe_pzul.TabIndex = 8
        Me.ULabel_MatNabe_pzul.Text = "N/mm²"
        Me.ULabel_MatNabe_pzul.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_MatNabe_pzul
        '
        Me.Label_MatNabe_pzul.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_MatNabe_pzul.ForeColor = System.Drawing.Color.Black
        Me.Label_MatNabe_pzul.Location = New System.Drawing.Point(145, 2)
        Me.Label_MatNabe_pzul.Name = "Label_MatNabe_pzul"
        Me.Label_MatNabe_pzul.Size = New System.Drawing.Size(47, 18)
        Me.Label_MatNabe_pzul.TabIndex = 7
        Me.Label_MatNabe_pzul.Text = "1888,88"
        Me.Label_MatNabe_pzul.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Mat3
        '
        Me.Label_Mat3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Mat3.ForeColor = System.Drawing.Color.Black
        Me.Label_Mat3.Location = New System.Drawing.Point(6, 2)
        Me.Label_Mat3.Name = "Label_Mat3"
        Me.Label_Mat3.Size = New System.Drawing.Size(140, 18)
        Me.Label_Mat3.TabIndex = 0
        Me.Label_Mat3.Text = "_zul. Flächenpressung pzul:"
        Me.Label_Mat3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_MatNabe_Name
        '
        Me.Panel_MatNabe_Name.BackgroundImage = My.Resources.Resources.input_604x22
        Me.Panel_MatNabe_Name.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_MatNabe_Name.Controls.Add(Me.Label_MatNabe3)
        Me.Panel_MatNabe_Name.Controls.Add(Me.Label_MatNabe2)
        Me.Panel_MatNabe_Name.Controls.Add(Me.Label_MatNabe1)
        Me.Panel_MatNabe_Name.Location = New System.Drawing.Point(113, 3)
        Me.Panel_MatNabe_Name.Name = "Panel_MatNabe_Name"
        Me.Panel_MatNabe_Name.Size = New System.Drawing.Size(437, 22)
        Me.Panel_MatNabe_Name.TabIndex = 12
        '
        'Label_MatNabe3
        '
        Me.Label_MatNabe3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_MatNabe3.ForeColor = System.Drawing.Color.Black
        Me.Label_MatNabe3.Location = New System.Drawing.Point(229, 2)
        Me.Label_MatNabe3.Name = "Label_MatNabe3"
        Me.Label_MatNabe3.Size = New System.Drawing.Size(206, 18)
        Me.Label_MatNabe3.TabIndex = 6
        Me.Label_MatNabe3.Text = "normalgeglüht und angelassen N(+T)"
        Me.Label_MatNabe3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_MatNabe2
        '
        Me.Label_MatNabe2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_MatNabe2.ForeColor = System.Drawing.Color.Black
        Me.Label_MatNabe2.Location = New System.Drawing.Point(160, 2)
        Me.Label_MatNabe2.Name = "Label_MatNabe2"
        Me.Label_MatNabe2.Size = New System.Drawing.Size(67, 18)
        Me.Label_MatNabe2.TabIndex = 5
        Me.Label_MatNabe2.Text = "3.2315.72"
        Me.Label_MatNabe2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_MatNabe1
        '
        Me.Label_MatNabe1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_MatNabe1.ForeColor = System.Drawing.Color.Black
        Me.Label_MatNabe1.Location = New System.Drawing.Point(2, 2)
        Me.Label_MatNabe1.Name = "Label_MatNabe1"
        Me.Label_MatNabe1.Size = New System.Drawing.Size(156, 18)
        Me.Label_MatNabe1.TabIndex = 4
        Me.Label_MatNabe1.Text = "EN AW-7022 (Sondertyp)"
        Me.Label_MatNabe1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_MatNabe
        '
        Me.btn_MatNabe.BackColor = System.Drawing.Color.Black
        Me.btn_MatNabe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_MatNabe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_MatNabe.Location = New System.Drawing.Point(2, 1)
        Me.btn_MatNabe.Name = "btn_MatNabe"
        Me.btn_MatNabe.Size = New System.Drawing.Size(107, 26)
        Me.btn_MatNabe.TabIndex = 18
        Me.btn_MatNabe.Text = "_Nabe >>>"
        Me.btn_MatNabe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_MatNabe.UseVisualStyleBackColor = True
        '
        'Panel_MatNabe_S
        '
        Me.Panel_MatNabe_S.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_MatNabe_S.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_MatNabe_S.Controls.Add(Me.TextBox_Input7)
        Me.Panel_MatNabe_S.Controls.Add(Me.Label_Mat4)
        Me.Panel_MatNabe_S.Location = New System.Drawing.Point(553, 3)
        Me.Panel_MatNabe_S.Name = "Panel_MatNabe_S"
        Me.Panel_MatNabe_S.Size = New System.Drawing.Size(196, 22)
        Me.Panel_MatNabe_S.TabIndex = 31
        '
        'TextBox_Input7
        '
        Me.TextBox_Input7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Input7.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Input7.Location = New System.Drawing.Point(145, 1)
        Me.TextBox_Input7.MaxLength = 255
        Me.TextBox_Input7.Name = "TextBox_Input7"
        Me.TextBox_Input7.Size = New System.Drawing.Size(47, 20)
        Me.TextBox_Input7.TabIndex = 19
        Me.TextBox_Input7.Text = "88,88"
        Me.TextBox_Input7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Input7.WordWrap = False
        '
        'Label_Mat4
        '
        Me.Label_Mat4.BackColor = System.Drawing.Color.Transparent
        Me.Label_Mat4.ForeColor = System.Drawing.Color.Black
        Me.Label_Mat4.Location = New System.Drawing.Point(6, 2)
        Me.Label_Mat4.Name = "Label_Mat4"
        Me.Label_Mat4.Size = New System.Drawing.Size(140, 18)
        Me.Label_Mat4.TabIndex = 0
        Me.Label_Mat4.Text = "_Sicherheitsbeiwert S:"
        Me.Label_Mat4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_MatWelle
        '
        Me.Panel_MatWelle.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_MatWelle.Controls.Add(Me.Panel_MatWelle_pzul)
        Me.Panel_MatWelle.Controls.Add(Me.Panel_MatWelle_Name)
        Me.Panel_MatWelle.Controls.Add(Me.btn_MatWelle)
        Me.Panel_MatWelle.Controls.Add(Me.Panel_MatWelle_S)
        Me.Panel_MatWelle.Location = New System.Drawing.Point(6, 31)
        Me.Panel_MatWelle.Name = "Panel_MatWelle"
        Me.Panel_MatWelle.Size = New System.Drawing.Size(990, 28)
        Me.Panel_MatWelle.TabIndex = 20
        '
        'Panel_MatWelle_pzul
        '
        Me.Panel_MatWelle_pzul.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_MatWelle_pzul.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_MatWelle_pzul.Controls.Add(Me.ULabel_MatWelle_pzul)
        Me.Panel_MatWelle_pzul.Controls.Add(Me.Label_MatWelle_pzul)
        Me.Panel_MatWelle_pzul.Controls.Add(Me.Label_Mat1)
        Me.Panel_MatWelle_pzul.Location = New System.Drawing.Point(752, 3)
        Me.Panel_MatWelle_pzul.Name = "Panel_MatWelle_pzul"
        Me.Panel_MatWelle_pzul.Size = New System.Drawing.Size(236, 22)
        Me.Panel_MatWelle_pzul.TabIndex = 15
        '
        'ULabel_MatWelle_pzul
        '
        Me.ULabel_MatWelle_pzul.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_MatWelle_pzul.ForeColor = System.Drawing.Color.Black
        Me.ULabel_MatWelle_pzul.Location = New System.Drawing.Point(193, 2)
        Me.ULabel_MatWelle_pzul.Name = "ULabel_MatWelle_pzul"
        Me.ULabel_MatWelle_pzul.Size = New System.Drawing.Size(45, 18)
        Me.ULabel_MatWelle_pzul.TabIndex = 8
        Me.ULabel_MatWelle_pzul.Text = "N/mm²"
        Me.ULabel_MatWelle_pzul.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_MatWelle_pzul
        '
        Me.Label_MatWelle_pzul.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_MatWelle_pzul.ForeColor = System.Drawing.Color.Black
        Me.Label_MatWelle_pzul.Location = New System.Drawing.Point(145, 2)
        Me.Label_MatWelle_pzul.Name = "Label_MatWelle_pzul"
        Me.Label_MatWelle_pzul.Size = New System.Drawing.Size(47, 18)
        Me.Label_MatWelle_pzul.TabIndex = 7
        Me.Label_MatWelle_pzul.Text = "1888,88"
        Me.Label_MatWelle_pzul.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Mat1
        '
        Me.Label_Mat1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Mat1.ForeColor = System.Drawing.Color.Black
        Me.Label_Mat1.Location = New System.Drawing.Point(6, 2)
        Me.Label_Mat1.Name = "Label_Mat1"
        Me.Label_Mat1.Size = New System.Drawing.Size(140, 18)
        Me.Label_Mat1.TabIndex = 0
        Me.Label_Mat1.Text = "_zul. Flächenpressung pzul:"
        Me.Label_Mat1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_MatWelle_Name
        '
        Me.Panel_MatWelle_Name.BackgroundImage = My.Resources.Resources.input_604x22
        Me.Panel_MatWelle_Name.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_MatWelle_Name.Controls.Add(Me.Label_MatWelle3)
        Me.Panel_MatWelle_Name.Controls.Add(Me.Label_MatWelle2)
        Me.Panel_MatWelle_Name.Controls.Add(Me.Label_MatWelle1)
        Me.Panel_MatWelle_Name.Location = New System.Drawing.Point(113, 3)
        Me.Panel_MatWelle_Name.Name = "Panel_MatWelle_Name"
        Me.Panel_MatWelle_Name.Size = New System.Drawing.Size(437, 22)
        Me.Panel_MatWelle_Name.TabIndex = 12
        '
        'Label_MatWelle3
        '
        Me.Label_MatWelle3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_MatWelle3.ForeColor = System.Drawing.Color.Black
        Me.Label_MatWelle3.Location = New System.Drawing.Point(229, 2)
        Me.Label_MatWelle3.Name = "Label_MatWelle3"
        Me.Label_MatWelle3.Size = New System.Drawing.Size(206, 18)
        Me.Label_MatWelle3.TabIndex = 6
        Me.Label_MatWelle3.Text = "normalgeglüht und angelassen N(+T)"
        Me.Label_MatWelle3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_MatWelle2
        '
        Me.Label_MatWelle2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_MatWelle2.ForeColor = System.Drawing.Color.Black
        Me.Label_MatWelle2.Location = New System.Drawing.Point(160, 2)
        Me.Label_MatWelle2.Name = "Label_MatWelle2"
        Me.Label_MatWelle2.Size = New System.Drawing.Size(67, 18)
        Me.Label_MatWelle2.TabIndex = 5
        Me.Label_MatWelle2.Text = "3.2315.72"
        Me.Label_MatWelle2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_MatWelle1
        '
        Me.Label_MatWelle1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_MatWelle1.ForeColor = System.Drawing.Color.Black
        Me.Label_MatWelle1.Location = New System.Drawing.Point(2, 2)
        Me.Label_MatWelle1.Name = "Label_MatWelle1"
        Me.Label_MatWelle1.Size = New System.Drawing.Size(156, 18)
        Me.Label_MatWelle1.TabIndex = 4
        Me.Label_MatWelle1.Text = "EN AW-7022 (Sondertyp)"
        Me.Label_MatWelle1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_MatWelle
        '
        Me.btn_MatWelle.BackColor = System.Drawing.Color.Black
        Me.btn_MatWelle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_MatWelle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_MatWelle.Location = New System.Drawing.Point(2, 1)
        Me.btn_MatWelle.Name = "btn_MatWelle"
        Me.btn_MatWelle.Size = New System.Drawing.Size(107, 26)
        Me.btn_MatWelle.TabIndex = 16
        Me.btn_MatWelle.Text = "_Welle >>>"
        Me.btn_MatWelle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_MatWelle.UseVisualStyleBackColor = True
        '
        'Panel_MatWelle_S
        '
        Me.Panel_MatWelle_S.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_MatWelle_S.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_MatWelle_S.Controls.Add(Me.TextBox_Input6)
        Me.Panel_MatWelle_S.Controls.Add(Me.Label_Mat2)
        Me.Panel_MatWelle_S.Location = New System.Drawing.Point(553, 3)
        Me.Panel_MatWelle_S.Name = "Panel_MatWelle_S"
        Me.Panel_MatWelle_S.Size = New System.Drawing.Size(196, 22)
        Me.Panel_MatWelle_S.TabIndex = 30
        '
        'TextBox_Input6
        '
        Me.TextBox_Input6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Input6.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Input6.Location = New System.Drawing.Point(145, 1)
        Me.TextBox_Input6.MaxLength = 255
        Me.TextBox_Input6.Name = "TextBox_Input6"
        Me.TextBox_Input6.Size = New System.Drawing.Size(47, 20)
        Me.TextBox_Input6.TabIndex = 17
        Me.TextBox_Input6.Text = "88,88"
        Me.TextBox_Input6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Input6.WordWrap = False
        '
        'Label_Mat2
        '
        Me.Label_Mat2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Mat2.ForeColor = System.Drawing.Color.Black
        Me.Label_Mat2.Location = New System.Drawing.Point(6, 2)
        Me.Label_Mat2.Name = "Label_Mat2"
        Me.Label_Mat2.Size = New System.Drawing.Size(140, 18)
        Me.Label_Mat2.TabIndex = 0
        Me.Label_Mat2.Text = "_Sicherheitsbeiwert S:"
        Me.Label_Mat2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_MatPF
        '
        Me.Panel_MatPF.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_MatPF.Controls.Add(Me.Panel_MatPF_pzul)
        Me.Panel_MatPF.Controls.Add(Me.Panel_MatPF_Name)
        Me.Panel_MatPF.Controls.Add(Me.btn_MatPF)
        Me.Panel_MatPF.Controls.Add(Me.Panel_MatPF_S)
        Me.Panel_MatPF.Location = New System.Drawing.Point(6, 95)
        Me.Panel_MatPF.Name = "Panel_MatPF"
        Me.Panel_MatPF.Size = New System.Drawing.Size(990, 28)
        Me.Panel_MatPF.TabIndex = 22
        '
        'Panel_MatPF_pzul
        '
        Me.Panel_MatPF_pzul.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_MatPF_pzul.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_MatPF_pzul.Controls.Add(Me.ULabel_MatPF_pzul)
        Me.Panel_MatPF_pzul.Controls.Add(Me.Label_MatPF_pzul)
        Me.Panel_MatPF_pzul.Controls.Add(Me.Label_Mat5)
        Me.Panel_MatPF_pzul.Location = New System.Drawing.Point(752, 3)
        Me.Panel_MatPF_pzul.Name = "Panel_MatPF_pzul"
        Me.Panel_MatPF_pzul.Size = New System.Drawing.Size(236, 22)
        Me.Panel_MatPF_pzul.TabIndex = 15
        '
        'ULabel_MatPF_pzul
        '
        Me.ULabel_MatPF_pzul.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_MatPF_pzul.ForeColor = System.Drawing.Color.Black
        Me.ULabel_MatPF_pzul.Location = New System.Drawing.Point(193, 2)
        Me.ULabel_MatPF_pzul.Name = "ULabel_MatPF_pzul"
        Me.ULabel_MatPF_pzul.Size = New System.Drawing.Size(45, 18)
        Me.ULabel_MatPF_pzul.TabIndex = 8
        Me.ULabel_MatPF_pzul.Text = "N/mm²"
        Me.ULabel_MatPF_pzul.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_MatPF_pzul
        '
        Me.Label_MatPF_pzul.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_MatPF_pzul.ForeColor = System.Drawing.Color.Black
        Me.Label_MatPF_pzul.Location = New System.Drawing.Point(145, 2)
        Me.Label_MatPF_pzul.Name = "Label_MatPF_pzul"
        Me.Label_MatPF_pzul.Size = New System.Drawing.Size(47, 18)
        Me.Label_MatPF_pzul.TabIndex = 7
        Me.Label_MatPF_pzul.Text = "1888,88"
        Me.Label_MatPF_pzul.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Mat5
        '
        Me.Label_Mat5.BackColor = System.Drawing.Color.Transparent
        Me.Label_Mat5.ForeColor = System.Drawing.Color.Black
        Me.Label_Mat5.Location = New System.Drawing.Point(6, 2)
        Me.Label_Mat5.Name = "Label_Mat5"
        Me.Label_Mat5.Size = New System.Drawing.Size(140, 18)
        Me.Label_Mat5.TabIndex = 0
        Me.Label_Mat5.Text = "_zul. Flächenpressung pzul:"
        Me.Label_Mat5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_MatPF_Name
        '
        Me.Panel_MatPF_Name.BackgroundImage = My.Resources.Resources.input_604x22
        Me.Panel_MatPF_Name.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_MatPF_Name.Controls.Add(Me.Label_MatPF3)
        Me.Panel_MatPF_Name.Controls.Add(Me.Label_MatPF2)
        Me.Panel_MatPF_Name.Controls.Add(Me.Label_MatPF1)
        Me.Panel_MatPF_Name.Location = New System.Drawing.Point(113, 3)
        Me.Panel_MatPF_Name.Name = "Panel_MatPF_Name"
        Me.Panel_MatPF_Name.Size = New System.Drawing.Size(437, 22)
        Me.Panel_MatPF_Name.TabIndex = 12
        '
        'Label_MatPF3
        '
        Me.Label_MatPF3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_MatPF3.ForeColor = System.Drawing.Color.Black
        Me.Label_MatPF3.Location = New System.Drawing.Point(229, 2)
        Me.Label_MatPF3.Name = "Label_MatPF3"
        Me.Label_MatPF3.Size = New System.Drawing.Size(206, 18)
        Me.Label_MatPF3.TabIndex = 6
        Me.Label_MatPF3.Text = "normalgeglüht und angelassen N(+T)"
        Me.Label_MatPF3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_MatPF2
        '
        Me.Label_MatPF2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_MatPF2.ForeColor = System.Drawing.Color.Black
        Me.Label_MatPF2.Location = New System.Drawing.Point(160, 2)
        Me.Label_MatPF2.Name = "Label_MatPF2"
        Me.Label_MatPF2.Size = New System.Drawing.Size(67, 18)
        Me.Label_MatPF2.TabIndex = 5
        Me.Label_MatPF2.Text = "3.2315.72"
        Me.Label_MatPF2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_MatPF1
        '
        Me.Label_MatPF1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_MatPF1.ForeColor = System.Drawing.Color.Black
        Me.Label_MatPF1.Location = New System.Drawing.Point(2, 2)
        Me.Label_MatPF1.Name = "Label_MatPF1"
        Me.Label_MatPF1.Size = New System.Drawing.Size(156, 18)
        Me.Label_MatPF1.TabIndex = 4
        Me.Label_MatPF1.Text = "EN AW-7022 (Sondertyp)"
        Me.Label_MatPF1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_MatPF
        '
        Me.btn_MatPF.BackColor = System.Drawing.Color.Black
        Me.btn_MatPF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_MatPF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_MatPF.Location = New System.Drawing.Point(2, 1)
        Me.btn_MatPF.Name = "btn_MatPF"
        Me.btn_MatPF.Size = New System.Drawing.Size(107, 26)
        Me.btn_MatPF.TabIndex = 20
        Me.btn_MatPF.Text = "_Paßfeder >>>"
        Me.btn_MatPF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_MatPF.UseVisualStyleBackColor = True
        '
        'Panel_MatPF_S
        '
        Me.Panel_MatPF_S.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_MatPF_S.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_MatPF_S.Controls.Add(Me.TextBox_Input8)
        Me.Panel_MatPF_S.Controls.Add(Me.Label_Mat6)
        Me.Panel_MatPF_S.Location = New System.Drawing.Point(553, 3)
        Me.Panel_MatPF_S.Name = "Panel_MatPF_S"
        Me.Panel_MatPF_S.Size = New System.Drawing.Size(196, 22)
        Me.Panel_MatPF_S.TabIndex = 32
        '
        'TextBox_Input8
        '
        Me.TextBox_Input8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Input8.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Input8.Location = New System.Drawing.Point(145, 1)
        Me.TextBox_Input8.MaxLength = 255
        Me.TextBox_Input8.Name = "TextBox_Input8"
        Me.TextBox_Input8.Size = New System.Drawing.Size(47, 20)
        Me.TextBox_Input8.TabIndex = 21
        Me.TextBox_Input8.Text = "88,88"
        Me.TextBox_Input8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Input8.WordWrap = False
        '
        'Label_Mat6
        '
        Me.Label_Mat6.BackColor = System.Drawing.Color.Transparent
        Me.Label_Mat6.ForeColor = System.Drawing.Color.Black
        Me.Label_Mat6.Location = New System.Drawing.Point(6, 2)
        Me.Label_Mat6.Name = "Label_Mat6"
        Me.Label_Mat6.Size = New System.Drawing.Size(140, 18)
        Me.Label_Mat6.TabIndex = 0
        Me.Label_Mat6.Text = "_Sicherheitsbeiwert S:"
        Me.Label_Mat6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadMat
        '
        Me.Label_HeadMat.BackColor = System.Drawing.Color.Black
        Me.Label_HeadMat.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HeadMat.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label_HeadMat.Image = My.Resources.Resources.headbar_small_1200x22
        Me.Label_HeadMat.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_HeadMat.Location = New System.Drawing.Point(-3, 0)
        Me.Label_HeadMat.Name = "Label_HeadMat"
        Me.Label_HeadMat.Size = New System.Drawing.Size(1009, 22)
        Me.Label_HeadMat.TabIndex = 3
        Me.Label_HeadMat.Text = "_  Werkstoffe"
        Me.Label_HeadMat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Results
        '
        Me.Panel_Results.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Results.Controls.Add(Me.btn_Calc)
        Me.Panel_Results.Controls.Add(Me.PictureBox_Forces)
        Me.Panel_Results.Controls.Add(Me.DataGridView1)
        Me.Panel_Results.Controls.Add(Me.Label_HeadResults)
        Me.Panel_Results.Location = New System.Drawing.Point(6, 482)
        Me.Panel_Results.Name = "Panel_Results"
        Me.Panel_Results.Size = New System.Drawing.Size(1000, 196)
        Me.Panel_Results.TabIndex = 11
        '
        'btn_Calc
        '
        Me.btn_Calc.BackColor = System.Drawing.Color.Black
        Me.btn_Calc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Calc.Image = My.Resources.Resources.calc_16
        Me.btn_Calc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Calc.Location = New System.Drawing.Point(536, 164)
        Me.btn_Calc.Name = "btn_Calc"
        Me.btn_Calc.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.btn_Calc.Size = New System.Drawing.Size(150, 26)
        Me.btn_Calc.TabIndex = 22
        Me.btn_Calc.Text = "_Berechnung"
        Me.btn_Calc.UseVisualStyleBackColor = True
        '
        'PictureBox_Forces
        '
        Me.PictureBox_Forces.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox_Forces.Location = New System.Drawing.Point(692, 30)
        Me.PictureBox_Forces.Name = "PictureBox_Forces"
        Me.PictureBox_Forces.Size = New System.Drawing.Size(302, 160)
        Me.PictureBox_Forces.TabIndex = 11
        Me.PictureBox_Forces.TabStop = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridView1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.ColumnHeadersHeight = 24
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.GridColor = System.Drawing.Color.White
        Me.DataGridView1.Location = New System.Drawing.Point(6, 30)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.Height = 17
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.ShowCellToolTips = False
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.ShowRowErrors = False
        Me.DataGridView1.Size = New System.Drawing.Size(522, 160)
        Me.DataGridView1.TabIndex = 4
        Me.DataGridView1.TabStop = False
        '
        'Label_HeadResults
        '
        Me.Label_HeadResults.BackColor = System.Drawing.Color.Black
        Me.Label_HeadResults.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HeadResults.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label_HeadResults.Image = My.Resources.Resources.headbar_small_1200x22
        Me.Label_HeadResults.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_HeadResults.Location = New System.Drawing.Point(-3, 0)
        Me.Label_HeadResults.Name = "Label_HeadResults"
        Me.Label_HeadResults.Size = New System.Drawing.Size(1009, 22)
        Me.Label_HeadResults.TabIndex = 3
        Me.Label_HeadResults.Text = "_ Ergebnisse"
        Me.Label_HeadResults.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Dim
        '
        Me.Panel_Dim.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Dim.Controls.Add(Me.Label_HeadDim)
        Me.Panel_Dim.Controls.Add(Me.PictureBox_Dim)
        Me.Panel_Dim.Location = New System.Drawing.Point(692, 60)
        Me.Panel_Dim.Name = "Panel_Dim"
        Me.Panel_Dim.Size = New System.Drawing.Size(314, 286)
        Me.Panel_Dim.TabIndex = 12
        '
        'Label_HeadDim
        '
        Me.Label_HeadDim.BackColor = System.Drawing.Color.Black
        Me.Label_HeadDim.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HeadDim.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label_HeadDim.Image = My.Resources.Resources.headbar_small_1200x22
        Me.Label_HeadDim.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_HeadDim.Location = New System.Drawing.Point(-3, 0)
        Me.Label_HeadDim.Name = "Label_HeadDim"
        Me.Label_HeadDim.Size = New System.Drawing.Size(323, 22)
        Me.Label_HeadDim.TabIndex = 12
        Me.Label_HeadDim.Text = "_  Abmessungen"
        Me.Label_HeadDim.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox_Dim
        '
        Me.PictureBox_Dim.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox_Dim.Location = New System.Drawing.Point(6, 30)
        Me.PictureBox_Dim.Name = "PictureBox_Dim"
        Me.PictureBox_Dim.Size = New System.Drawing.Size(302, 250)
        Me.PictureBox_Dim.TabIndex = 11
        Me.PictureBox_Dim.TabStop = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StatusStrip1.BackgroundImage = My.Resources.Resources.menubar_24x24
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel_PF, Me.ToolStripStatusLabel_DS, Me.ToolStripStatusLabel_Date, Me.ToolStripStatusLabel_Time})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 681)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.ShowItemToolTips = True
        Me.StatusStrip1.Size = New System.Drawing.Size(1012, 24)
        Me.StatusStrip1.TabIndex = 8
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel_PF
        '
        Me.ToolStripStatusLabel_PF.AutoSize = False
        Me.ToolStripStatusLabel_PF.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel_PF.Margin = New System.Windows.Forms.Padding(5, 3, 0, 2)
        Me.ToolStripStatusLabel_PF.Name = "ToolStripStatusLabel_PF"
        Me.ToolStripStatusLabel_PF.Padding = New System.Windows.Forms.Padding(5, 3, 0, 2)
        Me.ToolStripStatusLabel_PF.Size = New System.Drawing.Size(785, 19)
        Me.ToolStripStatusLabel_PF.Text = "_Paßfeder DIN 6885 (Blatt 1) - A 14 x 9 x 36"
        Me.ToolStripStatusLabel_PF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel_DS
        '
        Me.ToolStripStatusLabel_DS.AutoSize = False
        Me.ToolStripStatusLabel_DS.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel_DS.Margin = New System.Windows.Forms.Padding(5, 3, 0, 2)
        Me.ToolStripStatusLabel_DS.Name = "ToolStripStatusLabel_DS"
        Me.ToolStripStatusLabel_DS.Padding = New System.Windows.Forms.Padding(5, 3, 0, 2)
        Me.ToolStripStatusLabel_DS.Size = New System.Drawing.Size(58, 19)
        Me.ToolStripStatusLabel_DS.Text = "DS: max."
        Me.ToolStripStatusLabel_DS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel_Date
        '
        Me.ToolStripStatusLabel_Date.AutoSize = False
        Me.ToolStripStatusLabel_Date.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel_Date.Margin = New System.Windows.Forms.Padding(5, 3, 0, 2)
        Me.ToolStripStatusLabel_Date.Name = "ToolStripStatusLabel_Date"
        Me.ToolStripStatusLabel_Date.Padding = New System.Windows.Forms.Padding(5, 3, 0, 2)
        Me.ToolStripStatusLabel_Date.Size = New System.Drawing.Size(70, 19)
        Me.ToolStripStatusLabel_Date.Text = "22.11.2222"
        Me.ToolStripStatusLabel_Date.ToolTipText = "Datum"
        '
        'ToolStripStatusLabel_Time
        '
        Me.ToolStripStatusLabel_Time.AutoSize = False
        Me.ToolStripStatusLabel_Time.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel_Time.Margin = New System.Windows.Forms.Padding(5, 3, 5, 2)
        Me.ToolStripStatusLabel_Time.Name = "ToolStripStatusLabel_Time"
        Me.ToolStripStatusLabel_Time.Size = New System.Drawing.Size(58, 19)
        Me.ToolStripStatusLabel_Time.Text = "24:00:59"
        Me.ToolStripStatusLabel_Time.ToolTipText = "Uhrzeit"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.toolbar_34x34
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.ts_Exit, Me.ToolStripSeparator2, Me.ts_NewProject, Me.ts_OpenFile, Me.ts_SaveFile, Me.ToolStripSeparator9, Me.ts_Print, Me.ToolStripSeparator4, Me.ts_DecPlus, Me.ts_DecMinus, Me.ToolStripSeparator6, Me.ts_ShowHelpFile, Me.ToolStripSeparator5, Me.ts_OrderForm, Me.ts_Activate, Me.ts_SeparatorX, Me.ts_SharewareLabel})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1012, 34)
        Me.ToolStrip1.TabIndex = 2
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AutoSize = False
        Me.ToolStripSeparator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.ToolStripSeparator1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(2, 34)
        '
        'ts_Exit
        '
        Me.ts_Exit.AutoSize = False
        Me.ts_Exit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_Exit.Image = My.Resources.Resources.exit_16
        Me.ts_Exit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_Exit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Exit.Name = "ts_Exit"
        Me.ts_Exit.Size = New System.Drawing.Size(26, 26)
        Me.ts_Exit.Text = "_PKCalc beenden"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AutoSize = False
        Me.ToolStripSeparator2.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.ToolStripSeparator2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(2, 34)
        '
        'ts_NewProject
        '
        Me.ts_NewProject.AutoSize = False
        Me.ts_NewProject.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_NewProject.Image = My.Resources.Resources.new_16
        Me.ts_NewProject.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_NewProject.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_NewProject.Name = "ts_NewProject"
        Me.ts_NewProject.Size = New System.Drawing.Size(26, 26)
        Me.ts_NewProject.Text = "_Neues Projekt"
        Me.ts_NewProject.ToolTipText = "_Neues Projekt"
        '
        'ts_OpenFile
        '
        Me.ts_OpenFile.AutoSize = False
        Me.ts_OpenFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_OpenFile.Image = My.Resources.Resources.open_16
        Me.ts_OpenFile.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_OpenFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_OpenFile.Name = "ts_OpenFile"
        Me.ts_OpenFile.Size = New System.Drawing.Size(26, 26)
        Me.ts_OpenFile.Text = "_Projekt öffnen"
        '
        'ts_SaveFile
        '
        Me.ts_SaveFile.AutoSize = False
        Me.ts_SaveFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_SaveFile.Image = My.Resources.Resources.save_16
        Me.ts_SaveFile.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_SaveFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_SaveFile.Name = "ts_SaveFile"
        Me.ts_SaveFile.Size = New System.Drawing.Size(26, 26)
        Me.ts_SaveFile.Text = "Projekt speichern"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.AutoSize = False
        Me.ToolStripSeparator9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(2, 34)
        '
        'ts_Print
        '
        Me.ts_Print.AutoSize = False
        Me.ts_Print.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_Print.Image = My.Resources.Resources.print_16
        Me.ts_Print.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_Print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Print.Name = "ts_Print"
        Me.ts_Print.Size = New System.Drawing.Size(26, 26)
        Me.ts_Print.Text = "_Berechnung drucken"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.AutoSize = False
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(2, 34)
        '
        'ts_DecPlus
        '
        Me.ts_DecPlus.AutoSize = False
        Me.ts_DecPlus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_DecPlus.Image = My.Resources.Resources.decplus_24
        Me.ts_DecPlus.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ts_DecPlus.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_DecPlus.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_DecPlus.Name = "ts_DecPlus"
        Me.ts_DecPlus.Size = New System.Drawing.Size(26, 26)
        Me.ts_DecPlus.Text = "_Dezimalstelle hinzufügen"
        '
        'ts_DecMinus
        '
        Me.ts_DecMinus.AutoSize = False
        Me.ts_DecMinus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_DecMinus.Image = My.Resources.Resources.decminus_24
        Me.ts_DecMinus.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ts_DecMinus.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_DecMinus.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_DecMinus.Name = "ts_DecMinus"
        Me.ts_DecMinus.Size = New System.Drawing.Size(26, 26)
        Me.ts_DecMinus.Text = "_Dezimalstelle löschen"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.AutoSize = False
        Me.ToolStripSeparator6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(2, 34)
        '
        'ts_ShowHelpFile
        '
        Me.ts_ShowHelpFile.AutoSize = False
        Me.ts_ShowHelpFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_ShowHelpFile.Image = My.Resources.Resources.helpfile_24
        Me.ts_ShowHelpFile.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ts_ShowHelpFile.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_ShowHelpFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_ShowHelpFile.Name = "ts_ShowHelpFile"
        Me.ts_ShowHelpFile.Size = New System.Drawing.Size(26, 26)
        Me.ts_ShowHelpFile.Text = "_Handbuch anzeigen"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.AutoSize = False
        Me.ToolStripSeparator5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(2, 34)
        '
        'ts_OrderForm
        '
        Me.ts_OrderForm.AutoSize = False
        Me.ts_OrderForm.Image = My.Resources.Resources.orderform_16
        Me.ts_OrderForm.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ts_OrderForm.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_OrderForm.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_OrderForm.Name = "ts_OrderForm"
        Me.ts_OrderForm.Size = New System.Drawing.Size(110, 26)
        Me.ts_OrderForm.Text = "_Bestellassistent"
        '
        'ts_Activate
        '
        Me.ts_Activate.AutoSize = False
        Me.ts_Activate.Image = My.Resources.Resources.activate_16
        Me.ts_Activate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ts_Activate.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_Activate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Activate.Name = "ts_Activate"
        Me.ts_Activate.Size = New System.Drawing.Size(110, 26)
        Me.ts_Activate.Text = "_Freischalten"
        '
        'ts_SeparatorX
        '
        Me.ts_SeparatorX.AutoSize = False
        Me.ts_SeparatorX.Name = "ts_SeparatorX"
        Me.ts_SeparatorX.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ts_SeparatorX.Size = New System.Drawing.Size(2, 34)
        '
        'ts_SharewareLabel
        '
        Me.ts_SharewareLabel.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ts_SharewareLabel.ForeColor = System.Drawing.Color.Firebrick
        Me.ts_SharewareLabel.Name = "ts_SharewareLabel"
        Me.ts_SharewareLabel.Size = New System.Drawing.Size(454, 31)
        Me.ts_SharewareLabel.Text = "_unregistrierte Shareware-Version - Testzeitraum ist abgelaufen"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.menubar_24x24
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ms_File, Me.ms_Settings, Me.ms_Help})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1012, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ms_File
        '
        Me.ms_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ms_NewProject, Me.ms_OpenFile, Me.ToolStripSeparator3, Me.ms_SaveFile, Me.ms_FileSaveAs, Me.ToolStripSeparator8, Me.ms_ProjectDescription, Me.ToolStripSeparator7, Me.ms_File_Copy, Me.ToolStripSeparator10, Me.ms_File_Print, Me.ms_File_PrintPreview, Me.ToolStripSeparator11, Me.ms_Recent0, Me.ms_Recent1, Me.ms_Recent2, Me.ms_Recent3, Me.ToolStripSeparator12, Me.ms_File_Exit})
        Me.ms_File.Name = "ms_File"
        Me.ms_File.Size = New System.Drawing.Size(51, 20)
        Me.ms_File.Text = "_Datei"
        '
        'ms_NewProject
        '
        Me.ms_NewProject.Image = My.Resources.Resources.new_16
        Me.ms_NewProject.Name = "ms_NewProject"
        Me.ms_NewProject.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.ms_NewProject.Size = New System.Drawing.Size(356, 22)
        Me.ms_NewProject.Text = "_Neues Projekt"
        '
        'ms_OpenFile
        '
        Me.ms_OpenFile.Image = My.Resources.Resources.open_16
        Me.ms_OpenFile.Name = "ms_OpenFile"
        Me.ms_OpenFile.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ms_OpenFile.Size = New System.Drawing.Size(356, 22)
        Me.ms_OpenFile.Text = "_Projekt öffnen"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(353, 6)
        '
        'ms_SaveFile
        '
        Me.ms_SaveFile.Image = My.Resources.Resources.save_16
        Me.ms_SaveFile.Name = "ms_SaveFile"
        Me.ms_SaveFile.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ms_SaveFile.Size = New System.Drawing.Size(356, 22)
        Me.ms_SaveFile.Text = "_Projekt speichern"
        '
        'ms_FileSaveAs
        '
        Me.ms_FileSaveAs.Image = My.Resources.Resources.saveas_16
        Me.ms_FileSaveAs.Name = "ms_FileSaveAs"
        Me.ms_FileSaveAs.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ms_FileSaveAs.Size = New System.Drawing.Size(356, 22)
        Me.ms_FileSaveAs.Text = "_Projekt speichern unter..."
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(353, 6)
        '
        'ms_ProjectDescription
        '
        Me.ms_ProjectDescription.Image = My.Resources.Resources.projectdescr_16
        Me.ms_ProjectDescription.Name = "ms_ProjectDescription"
        Me.ms_ProjectDescription.Size = New System.Drawing.Size(356, 22)
        Me.ms_ProjectDescription.Text = "_Projektbeschreibung"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(353, 6)
        '
        'ms_File_Copy
        '
        Me.ms_File_Copy.Image = My.Resources.Resources.copy_16
        Me.ms_File_Copy.Name = "ms_File_Copy"
        Me.ms_File_Copy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ms_File_Copy.Size = New System.Drawing.Size(356, 22)
        Me.ms_File_Copy.Text = "_Berechnung in die Zwischenablage kopieren"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(353, 6)
        '
        'ms_File_Print
        '
        Me.ms_File_Print.Image = My.Resources.Resources.print_16
        Me.ms_File_Print.Name = "ms_File_Print"
        Me.ms_File_Print.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ms_File_Print.Size = New System.Drawing.Size(356, 22)
        Me.ms_File_Print.Text = "_Berechnung drucken"
        '
        'ms_File_PrintPreview
        '
        Me.ms_File_PrintPreview.Image = My.Resources.Resources.printpreview_16
        Me.ms_File_PrintPreview.Name = "ms_File_PrintPreview"
        Me.ms_File_PrintPreview.Size = New System.Drawing.Size(356, 22)
        Me.ms_File_PrintPreview.Text = "_Seitenansicht"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(353, 6)
        '
        'ms_Recent0
        '
        Me.ms_Recent0.Name = "ms_Recent0"
        Me.ms_Recent0.Size = New System.Drawing.Size(356, 22)
        Me.ms_Recent0.Text = "_1"
        '
        'ms_Recent1
        '
        Me.ms_Recent1.Name = "ms_Recent1"
        Me.ms_Recent1.Size = New System.Drawing.Size(356, 22)
        Me.ms_Recent1.Text = "_2"
        '
        'ms_Recent2
        '
        Me.ms_Recent2.Name = "ms_Recent2"
        Me.ms_Recent2.Size = New System.Drawing.Size(356, 22)
        Me.ms_Recent2.Text = "_3"
        '
        'ms_Recent3
        '
        Me.ms_Recent3.Name = "ms_Recent3"
        Me.ms_Recent3.Size = New System.Drawing.Size(356, 22)
        Me.ms_Recent3.Text = "_4"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(353, 6)
        '
        'ms_File_Exit
        '
        Me.ms_File_Exit.Image = My.Resources.Resources.exit_16
        Me.ms_File_Exit.Name = "ms_File_Exit"
        Me.ms_File_Exit.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ms_File_Exit.Size = New System.Drawing.Size(356, 22)
        Me.ms_File_Exit.Text = "_Parallel Key Calc beenden"
        '
        'ms_Settings
        '
        Me.ms_Settings.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ms_Settings_Settings})
        Me.ms_Settings.Name = "ms_Settings"
        Me.ms_Settings.Size = New System.Drawing.Size(95, 20)
        Me.ms_Settings.Text = "_Einstellungen"
        '
        'ms_Settings_Settings
        '
        Me.ms_Settings_Settings.Image = My.Resources.Resources.settings_16
        Me.ms_Settings_Settings.Name = "ms_Settings_Settings"
        Me.ms_Settings_Settings.Size = New System.Drawing.Size(247, 22)
        Me.ms_Settings_Settings.Text = "_Parallel Key Calc - Einstellungen"
        '
        'ms_Help
        '
        Me.ms_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ms_Help_ShowHelpfile, Me.ms_Help_License, Me.ToolStripMenuItem1, Me.ms_Help_OrderForm, Me.ms_Help_Activate, Me.ToolStripMenuItem2, Me.ms_Help_Intro, Me.ToolStripMenuItem3, Me.ms_Help_Homepage, Me.ms_Help_CheckVersion, Me.ms_Help_MatUpdate, Me.ToolStripMenuItem4, Me.ms_Help_Info})
        Me.ms_Help.Name = "ms_Help"
        Me.ms_Help.Size = New System.Drawing.Size(49, 20)
        Me.ms_Help.Text = "_Hilfe"
        '
        'ms_Help_ShowHelpfile
        '
        Me.ms_Help_ShowHelpfile.Image = My.Resources.Resources.helpfile_16
        Me.ms_Help_ShowHelpfile.Name = "ms_Help_ShowHelpfile"
        Me.ms_Help_ShowHelpfile.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ms_Help_ShowHelpfile.Size = New System.Drawing.Size(297, 22)
        Me.ms_Help_ShowHelpfile.Text = "_Handbuch anzeigen"
        '
        'ms_Help_License
        '
        Me.ms_Help_License.Image = My.Resources.Resources.licensefile_16
        Me.ms_Help_License.Name = "ms_Help_License"
        Me.ms_Help_License.Size = New System.Drawing.Size(297, 22)
        Me.ms_Help_License.Text = "_Lizenzvereinbarungen anzeigen"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(294, 6)
        '
        'ms_Help_OrderForm
        '
        Me.ms_Help_OrderForm.Image = My.Resources.Resources.orderassistent_16
        Me.ms_Help_OrderForm.Name = "ms_Help_OrderForm"
        Me.ms_Help_OrderForm.Size = New System.Drawing.Size(297, 22)
        Me.ms_Help_OrderForm.Text = "_Bestellassistent"
        '
        'ms_Help_Activate
        '
        Me.ms_Help_Activate.Image = My.Resources.Resources.activate_16
        Me.ms_Help_Activate.Name = "ms_Help_Activate"
        Me.ms_Help_Activate.Size = New System.Drawing.Size(297, 22)
        Me.ms_Help_Activate.Text = "_Software freischalten"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(294, 6)
        '
        'ms_Help_Intro
        '
        Me.ms_Help_Intro.Name = "ms_Help_Intro"
        Me.ms_Help_Intro.Size = New System.Drawing.Size(297, 22)
        Me.ms_Help_Intro.Text = "_Intro anzeigen"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(294, 6)
        '
        'ms_Help_Homepage
        '
        Me.ms_Help_Homepage.Image = My.Resources.Resources.lormelinhome_16
        Me.ms_Help_Homepage.Name = "ms_Help_Homepage"
        Me.ms_Help_Homepage.Size = New System.Drawing.Size(297, 22)
        Me.ms_Help_Homepage.Text = "_lormelin Homepage"
        '
        'ms_Help_CheckVersion
        '
        Me.ms_Help_CheckVersion.Image = My.Resources.Resources.update_16
        Me.ms_Help_CheckVersion.Name = "ms_Help_CheckVersion"
        Me.ms_Help_CheckVersion.Size = New System.Drawing.Size(297, 22)
        Me.ms_Help_CheckVersion.Text = "_Version auf Aktualität überprüfen (online)"
        '
        'ms_Help_MatUpdate
        '
        Me.ms_Help_MatUpdate.Name = "ms_Help_MatUpdate"
        Me.ms_Help_MatUpdate.Size = New System.Drawing.Size(297, 22)
        Me.ms_Help_MatUpdate.Text = "_Materialdatenbank aktualisieren"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(294, 6)
        '
        'ms_Help_Info
        '
        Me.ms_Help_Info.Image = My.Resources.Resources.infobubble_16
        Me.ms_Help_Info.Name = "ms_Help_Info"
        Me.ms_Help_Info.Size = New System.Drawing.Size(297, 22)
        Me.ms_Help_Info.Text = "_Info über Parallel Key Calc"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(1051, 512)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(89, 53)
        Me.WebBrowser1.TabIndex = 13
        '
        'frm_pkc_main
        '
        Me.AcceptButton = Me.btn_Calc
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1012, 705)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Panel_Dim)
        Me.Controls.Add(Me.Panel_Geo)
        Me.Controls.Add(Me.Panel_Results)
        Me.Controls.Add(Me.Panel_Mat)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel_Input)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frm_pkc_main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel_Input.ResumeLayout(False)
        Me.Panel_Input_PFAB.ResumeLayout(False)
        Me.Panel_Input_PFAB.PerformLayout()
        CType(Me.PictureBox_PFA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_PFBl.ResumeLayout(False)
        Me.Panel_PFBl.PerformLayout()
        CType(Me.PictureBox_PFB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Input_PFXx.ResumeLayout(False)
        Me.Panel_Input_PFXx.PerformLayout()
        CType(Me.PictureBox_PF1x, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Input3.ResumeLayout(False)
        Me.Panel_Input3.PerformLayout()
        Me.Panel1_Input2.ResumeLayout(False)
        Me.Panel1_Input2.PerformLayout()
        Me.Panel_Input1.ResumeLayout(False)
        Me.Panel_Input1.PerformLayout()
        Me.Panel_Geo.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel_Geo_PFL.ResumeLayout(False)
        Me.Panel_Geo_PFL.PerformLayout()
        CType(Me.PictureBox_PFL_DIN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel_Mat.ResumeLayout(False)
        Me.Panel_MatNabe.ResumeLayout(False)
        Me.Panel_MatNabe_pzul.ResumeLayout(False)
        Me.Panel_MatNabe_Name.ResumeLayout(False)
        Me.Panel_MatNabe_S.ResumeLayout(False)
        Me.Panel_MatNabe_S.PerformLayout()
        Me.Panel_MatWelle.ResumeLayout(False)
        Me.Panel_MatWelle_pzul.ResumeLayout(False)
        Me.Panel_MatWelle_Name.ResumeLayout(False)
        Me.Panel_MatWelle_S.ResumeLayout(False)
        Me.Panel_MatWelle_S.PerformLayout()
        Me.Panel_MatPF.ResumeLayout(False)
        Me.Panel_MatPF_pzul.ResumeLayout(False)
        Me.Panel_MatPF_Name.ResumeLayout(False)
        Me.Panel_MatPF_S.ResumeLayout(False)
        Me.Panel_MatPF_S.PerformLayout()
        Me.Panel_Results.ResumeLayout(False)
        CType(Me.PictureBox_Forces, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Dim.ResumeLayout(False)
        CType(Me.PictureBox_Dim, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
