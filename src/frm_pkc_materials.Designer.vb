<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_pkc_materials
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_pkc_materials))
        Me.Panel_Mat = New System.Windows.Forms.Panel()
        Me.Label_HeadMat = New System.Windows.Forms.Label()
        Me.DataGridView_Mat = New System.Windows.Forms.DataGridView()
        Me.picFav = New System.Windows.Forms.PictureBox()
        Me.picEmpty = New System.Windows.Forms.PictureBox()
        Me.Label_HeadMat2 = New System.Windows.Forms.Label()
        Me.Panel_WSelected = New System.Windows.Forms.Panel()
        Me.btn_Accept = New System.Windows.Forms.Button()
        Me.btn_Exit = New System.Windows.Forms.Button()
        Me.Panel_Mat_pzul = New System.Windows.Forms.Panel()
        Me.ULabel_Mat3 = New System.Windows.Forms.Label()
        Me.Label_Mat_pzul = New System.Windows.Forms.Label()
        Me.Label_Mat3 = New System.Windows.Forms.Label()
        Me.Panel_S = New System.Windows.Forms.Panel()
        Me.btn_Info_Mat = New System.Windows.Forms.Button()
        Me.TextBox_WS = New System.Windows.Forms.TextBox()
        Me.Label_WS = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label_WBez2 = New System.Windows.Forms.Label()
        Me.Label_WZustand = New System.Windows.Forms.Label()
        Me.Label_WNr = New System.Windows.Forms.Label()
        Me.Label_WBez = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label_Mat_ReRm = New System.Windows.Forms.Label()
        Me.ULabel_Mat2 = New System.Windows.Forms.Label()
        Me.Label_Mat2 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label_Mat_Basisdicke = New System.Windows.Forms.Label()
        Me.ULabel_Mat1 = New System.Windows.Forms.Label()
        Me.Label_Mat1 = New System.Windows.Forms.Label()
        Me.Label_HeadW = New System.Windows.Forms.Label()
        Me.Label_HeadW2 = New System.Windows.Forms.Label()
        Me.Button_Find = New System.Windows.Forms.Button()
        Me.ToolTip_Info = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_UserMat = New System.Windows.Forms.Panel()
        Me.Panel_UserMat4 = New System.Windows.Forms.Panel()
        Me.Panel_UserMatS = New System.Windows.Forms.Panel()
        Me.btn_Info_Mat2 = New System.Windows.Forms.Button()
        Me.txt_UserMatS = New System.Windows.Forms.TextBox()
        Me.lbl_UserMatWS = New System.Windows.Forms.Label()
        Me.Ulbl_UserMat4 = New System.Windows.Forms.Label()
        Me.txt_UserMat4 = New System.Windows.Forms.TextBox()
        Me.lbl_UserMat4 = New System.Windows.Forms.Label()
        Me.Panel_UserMat3 = New System.Windows.Forms.Panel()
        Me.txt_UserMat3 = New System.Windows.Forms.TextBox()
        Me.lbl_UserMat3 = New System.Windows.Forms.Label()
        Me.Panel_UserMat2 = New System.Windows.Forms.Panel()
        Me.txt_UserMat2 = New System.Windows.Forms.TextBox()
        Me.lbl_UserMat2 = New System.Windows.Forms.Label()
        Me.Panel_UserMat1 = New System.Windows.Forms.Panel()
        Me.txt_UserMat1 = New System.Windows.Forms.TextBox()
        Me.lbl_UserMat1 = New System.Windows.Forms.Label()
        Me.btn_AcceptUser = New System.Windows.Forms.Button()
        Me.btn_ExitUser = New System.Windows.Forms.Button()
        Me.Panel_UserMat_pzul = New System.Windows.Forms.Panel()
        Me.Ulbl_UserMat_pzul = New System.Windows.Forms.Label()
        Me.Label_Mat_pzul_User = New System.Windows.Forms.Label()
        Me.lbl_UserMat_pzul = New System.Windows.Forms.Label()
        Me.Label_HeadWUser = New System.Windows.Forms.Label()
        Me.Label_HeadWUser2 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_Exit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_Accept = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_MatShowDB = New System.Windows.Forms.ToolStripButton()
        Me.ts_MatShowUser = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_FavShow = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_FavAdd = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_ShowHelpFile = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ts_TextBox_Find = New System.Windows.Forms.ToolStripTextBox()
        Me.ts_Find = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ms_Choice = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Choice_Accept = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_Choice_Cancel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_View = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_MatShowDB = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_MatShowUser = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ms_View_Favs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Edit_Fav = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.ms_Help_ShowHelpfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel_Mat.SuspendLayout()
        CType(Me.DataGridView_Mat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFav, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEmpty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_WSelected.SuspendLayout()
        Me.Panel_Mat_pzul.SuspendLayout()
        Me.Panel_S.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel_UserMat.SuspendLayout()
        Me.Panel_UserMat4.SuspendLayout()
        Me.Panel_UserMatS.SuspendLayout()
        Me.Panel_UserMat3.SuspendLayout()
        Me.Panel_UserMat2.SuspendLayout()
        Me.Panel_UserMat1.SuspendLayout()
        Me.Panel_UserMat_pzul.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Mat
        '
        Me.Panel_Mat.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Mat.Controls.Add(Me.Label_HeadMat)
        Me.Panel_Mat.Controls.Add(Me.DataGridView_Mat)
        Me.Panel_Mat.Controls.Add(Me.picFav)
        Me.Panel_Mat.Controls.Add(Me.picEmpty)
        Me.Panel_Mat.Controls.Add(Me.Label_HeadMat2)
        Me.Panel_Mat.Location = New System.Drawing.Point(6, 60)
        Me.Panel_Mat.Name = "Panel_Mat"
        Me.Panel_Mat.Size = New System.Drawing.Size(1000, 275)
        Me.Panel_Mat.TabIndex = 12
        '
        'Label_HeadMat
        '
        Me.Label_HeadMat.BackColor = System.Drawing.Color.Black
        Me.Label_HeadMat.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HeadMat.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label_HeadMat.Image = My.Resources.Resources.headbar_small_1200x22
        Me.Label_HeadMat.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_HeadMat.Location = New System.Drawing.Point(-3, 0)
        Me.Label_HeadMat.MaximumSize = New System.Drawing.Size(1195, 22)
        Me.Label_HeadMat.MinimumSize = New System.Drawing.Size(800, 22)
        Me.Label_HeadMat.Name = "Label_HeadMat"
        Me.Label_HeadMat.Size = New System.Drawing.Size(1003, 22)
        Me.Label_HeadMat.TabIndex = 3
        Me.Label_HeadMat.Text = "_ Werkstoffauswahl"
        Me.Label_HeadMat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridView_Mat
        '
        Me.DataGridView_Mat.AllowUserToAddRows = False
        Me.DataGridView_Mat.AllowUserToDeleteRows = False
        Me.DataGridView_Mat.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView_Mat.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_Mat.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridView_Mat.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DataGridView_Mat.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_Mat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_Mat.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView_Mat.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView_Mat.GridColor = System.Drawing.Color.White
        Me.DataGridView_Mat.Location = New System.Drawing.Point(6, 30)
        Me.DataGridView_Mat.MultiSelect = False
        Me.DataGridView_Mat.Name = "DataGridView_Mat"
        Me.DataGridView_Mat.ReadOnly = True
        Me.DataGridView_Mat.RowHeadersVisible = False
        Me.DataGridView_Mat.RowTemplate.Height = 17
        Me.DataGridView_Mat.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_Mat.ShowCellErrors = False
        Me.DataGridView_Mat.ShowCellToolTips = False
        Me.DataGridView_Mat.ShowEditingIcon = False
        Me.DataGridView_Mat.ShowRowErrors = False
        Me.DataGridView_Mat.Size = New System.Drawing.Size(982, 174)
        Me.DataGridView_Mat.TabIndex = 6
        Me.DataGridView_Mat.TabStop = False
        '
        'picFav
        '
        Me.picFav.Image = My.Resources.Resources.fav_16
        Me.picFav.Location = New System.Drawing.Point(6, 210)
        Me.picFav.Name = "picFav"
        Me.picFav.Size = New System.Drawing.Size(24, 27)
        Me.picFav.TabIndex = 8
        Me.picFav.TabStop = False
        Me.picFav.Visible = False
        '
        'picEmpty
        '
        Me.picEmpty.Image = My.Resources.Resources.empty_16
        Me.picEmpty.Location = New System.Drawing.Point(36, 210)
        Me.picEmpty.Name = "picEmpty"
        Me.picEmpty.Size = New System.Drawing.Size(24, 27)
        Me.picEmpty.TabIndex = 9
        Me.picEmpty.TabStop = False
        Me.picEmpty.Visible = False
        '
        'Label_HeadMat2
        '
        Me.Label_HeadMat2.BackColor = System.Drawing.Color.Black
        Me.Label_HeadMat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HeadMat2.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label_HeadMat2.Image = My.Resources.Resources.headbar_small_1200x22
        Me.Label_HeadMat2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_HeadMat2.Location = New System.Drawing.Point(401, 0)
        Me.Label_HeadMat2.MaximumSize = New System.Drawing.Size(1195, 22)
        Me.Label_HeadMat2.MinimumSize = New System.Drawing.Size(1195, 22)
        Me.Label_HeadMat2.Name = "Label_HeadMat2"
        Me.Label_HeadMat2.Size = New System.Drawing.Size(1195, 22)
        Me.Label_HeadMat2.TabIndex = 10
        Me.Label_HeadMat2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_WSelected
        '
        Me.Panel_WSelected.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_WSelected.Controls.Add(Me.btn_Accept)
        Me.Panel_WSelected.Controls.Add(Me.btn_Exit)
        Me.Panel_WSelected.Controls.Add(Me.Panel_Mat_pzul)
        Me.Panel_WSelected.Controls.Add(Me.Panel_S)
        Me.Panel_WSelected.Controls.Add(Me.Panel13)
        Me.Panel_WSelected.Controls.Add(Me.Panel1)
        Me.Panel_WSelected.Controls.Add(Me.Panel4)
        Me.Panel_WSelected.Controls.Add(Me.Label_HeadW)
        Me.Panel_WSelected.Controls.Add(Me.Label_HeadW2)
        Me.Panel_WSelected.Location = New System.Drawing.Point(6, 341)
        Me.Panel_WSelected.Name = "Panel_WSelected"
        Me.Panel_WSelected.Size = New System.Drawing.Size(1000, 114)
        Me.Panel_WSelected.TabIndex = 13
        '
        'btn_Accept
        '
        Me.btn_Accept.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Accept.Image = My.Resources.Resources.accept_16
        Me.btn_Accept.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Accept.Location = New System.Drawing.Point(650, 84)
        Me.btn_Accept.Name = "btn_Accept"
        Me.btn_Accept.Size = New System.Drawing.Size(116, 26)
        Me.btn_Accept.TabIndex = 19
        Me.btn_Accept.Text = "_Übernehmen"
        Me.btn_Accept.UseVisualStyleBackColor = True
        '
        'btn_Exit
        '
        Me.btn_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Exit.Image = My.Resources.Resources.cancel_16
        Me.btn_Exit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Exit.Location = New System.Drawing.Point(528, 84)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.Size = New System.Drawing.Size(116, 26)
        Me.btn_Exit.TabIndex = 18
        Me.btn_Exit.Text = "_Abbrechen"
        Me.btn_Exit.UseVisualStyleBackColor = True
        '
        'Panel_Mat_pzul
        '
        Me.Panel_Mat_pzul.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_Mat_pzul.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_Mat_pzul.Controls.Add(Me.ULabel_Mat3)
        Me.Panel_Mat_pzul.Controls.Add(Me.Label_Mat_pzul)
        Me.Panel_Mat_pzul.Controls.Add(Me.Label_Mat3)
        Me.Panel_Mat_pzul.Location = New System.Drawing.Point(272, 86)
        Me.Panel_Mat_pzul.Name = "Panel_Mat_pzul"
        Me.Panel_Mat_pzul.Size = New System.Drawing.Size(233, 22)
        Me.Panel_Mat_pzul.TabIndex = 17
        '
        'ULabel_Mat3
        '
        Me.ULabel_Mat3.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_Mat3.ForeColor = System.Drawing.Color.Black
        Me.ULabel_Mat3.Location = New System.Drawing.Point(193, 2)
        Me.ULabel_Mat3.Name = "ULabel_Mat3"
        Me.ULabel_Mat3.Size = New System.Drawing.Size(45, 18)
        Me.ULabel_Mat3.TabIndex = 8
        Me.ULabel_Mat3.Text = "N/mm²"
        Me.ULabel_Mat3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Mat_pzul
        '
        Me.Label_Mat_pzul.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Mat_pzul.ForeColor = System.Drawing.Color.Black
        Me.Label_Mat_pzul.Location = New System.Drawing.Point(145, 2)
        Me.Label_Mat_pzul.Name = "Label_Mat_pzul"
        Me.Label_Mat_pzul.Size = New System.Drawing.Size(47, 18)
        Me.Label_Mat_pzul.TabIndex = 7
        Me.Label_Mat_pzul.Text = "1888,88"
        Me.Label_Mat_pzul.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'Panel_S
        '
        Me.Panel_S.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_S.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_S.Controls.Add(Me.btn_Info_Mat)
        Me.Panel_S.Controls.Add(Me.TextBox_WS)
        Me.Panel_S.Controls.Add(Me.Label_WS)
        Me.Panel_S.Location = New System.Drawing.Point(272, 58)
        Me.Panel_S.Name = "Panel_S"
        Me.Panel_S.Size = New System.Drawing.Size(233, 22)
        Me.Panel_S.TabIndex = 16
        '
        'btn_Info_Mat
        '
        Me.btn_Info_Mat.BackColor = System.Drawing.Color.Black
        Me.btn_Info_Mat.Image = My.Resources.Resources.infobubble_16
        Me.btn_Info_Mat.Location = New System.Drawing.Point(194, -1)
        Me.btn_Info_Mat.Name = "btn_Info_Mat"
        Me.btn_Info_Mat.Size = New System.Drawing.Size(40, 24)
        Me.btn_Info_Mat.TabIndex = 11
        Me.btn_Info_Mat.UseVisualStyleBackColor = True
        '
        'TextBox_WS
        '
        Me.TextBox_WS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_WS.ForeColor = System.Drawing.Color.Black
        Me.TextBox_WS.Location = New System.Drawing.Point(145, 1)
        Me.TextBox_WS.MaxLength = 50
        Me.TextBox_WS.Name = "TextBox_WS"
        Me.TextBox_WS.Size = New System.Drawing.Size(47, 20)
        Me.TextBox_WS.TabIndex = 1
        Me.TextBox_WS.Text = "88,88"
        Me.TextBox_WS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_WS.WordWrap = False
        '
        'Label_WS
        '
        Me.Label_WS.BackColor = System.Drawing.Color.Transparent
        Me.Label_WS.ForeColor = System.Drawing.Color.Black
        Me.Label_WS.Location = New System.Drawing.Point(6, 2)
        Me.Label_WS.Name = "Label_WS"
        Me.Label_WS.Size = New System.Drawing.Size(140, 18)
        Me.Label_WS.TabIndex = 0
        Me.Label_WS.Text = "_Sicherheitsbeiwert S:"
        Me.Label_WS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel13
        '
        Me.Panel13.BackgroundImage = My.Resources.Resources.input_604x22
        Me.Panel13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel13.Controls.Add(Me.Label_WBez2)
        Me.Panel13.Controls.Add(Me.Label_WZustand)
        Me.Panel13.Controls.Add(Me.Label_WNr)
        Me.Panel13.Controls.Add(Me.Label_WBez)
        Me.Panel13.Location = New System.Drawing.Point(6, 30)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(760, 22)
        Me.Panel13.TabIndex = 14
        '
        'Label_WBez2
        '
        Me.Label_WBez2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_WBez2.ForeColor = System.Drawing.Color.Black
        Me.Label_WBez2.Location = New System.Drawing.Point(437, 2)
        Me.Label_WBez2.Name = "Label_WBez2"
        Me.Label_WBez2.Size = New System.Drawing.Size(320, 18)
        Me.Label_WBez2.TabIndex = 7
        Me.Label_WBez2.Text = "_..."
        Me.Label_WBez2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_WZustand
        '
        Me.Label_WZustand.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_WZustand.ForeColor = System.Drawing.Color.Black
        Me.Label_WZustand.Location = New System.Drawing.Point(229, 2)
        Me.Label_WZustand.Name = "Label_WZustand"
        Me.Label_WZustand.Size = New System.Drawing.Size(206, 18)
        Me.Label_WZustand.TabIndex = 6
        Me.Label_WZustand.Text = "normalgeglüht und angelassen N(+T)"
        Me.Label_WZustand.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_WNr
        '
        Me.Label_WNr.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_WNr.ForeColor = System.Drawing.Color.Black
        Me.Label_WNr.Location = New System.Drawing.Point(160, 2)
        Me.Label_WNr.Name = "Label_WNr"
        Me.Label_WNr.Size = New System.Drawing.Size(67, 18)
        Me.Label_WNr.TabIndex = 5
        Me.Label_WNr.Text = "3.2315.72"
        Me.Label_WNr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_WBez
        '
        Me.Label_WBez.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_WBez.ForeColor = System.Drawing.Color.Black
        Me.Label_WBez.Location = New System.Drawing.Point(2, 2)
        Me.Label_WBez.Name = "Label_WBez"
        Me.Label_WBez.Size = New System.Drawing.Size(156, 18)
        Me.Label_WBez.TabIndex = 4
        Me.Label_WBez.Text = "EN AW-7022 (Sondertyp)"
        Me.Label_WBez.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label_Mat_ReRm)
        Me.Panel1.Controls.Add(Me.ULabel_Mat2)
        Me.Panel1.Controls.Add(Me.Label_Mat2)
        Me.Panel1.Location = New System.Drawing.Point(6, 86)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(260, 22)
        Me.Panel1.TabIndex = 13
        '
        'Label_Mat_ReRm
        '
        Me.Label_Mat_ReRm.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Mat_ReRm.ForeColor = System.Drawing.Color.Black
        Me.Label_Mat_ReRm.Location = New System.Drawing.Point(163, 2)
        Me.Label_Mat_ReRm.Name = "Label_Mat_ReRm"
        Me.Label_Mat_ReRm.Size = New System.Drawing.Size(56, 18)
        Me.Label_Mat_ReRm.TabIndex = 3
        Me.Label_Mat_ReRm.Text = "0"
        Me.Label_Mat_ReRm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ULabel_Mat2
        '
        Me.ULabel_Mat2.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_Mat2.ForeColor = System.Drawing.Color.Black
        Me.ULabel_Mat2.Location = New System.Drawing.Point(219, 2)
        Me.ULabel_Mat2.Name = "ULabel_Mat2"
        Me.ULabel_Mat2.Size = New System.Drawing.Size(41, 18)
        Me.ULabel_Mat2.TabIndex = 2
        Me.ULabel_Mat2.Text = "N/mm²"
        Me.ULabel_Mat2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Mat2
        '
        Me.Label_Mat2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Mat2.ForeColor = System.Drawing.Color.Black
        Me.Label_Mat2.Location = New System.Drawing.Point(5, 2)
        Me.Label_Mat2.Name = "Label_Mat2"
        Me.Label_Mat2.Size = New System.Drawing.Size(158, 18)
        Me.Label_Mat2.TabIndex = 0
        Me.Label_Mat2.Text = "_Streckgrenze Re bzw. Rp0,2:"
        Me.Label_Mat2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.Label_Mat_Basisdicke)
        Me.Panel4.Controls.Add(Me.ULabel_Mat1)
        Me.Panel4.Controls.Add(Me.Label_Mat1)
        Me.Panel4.Location = New System.Drawing.Point(6, 58)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(260, 22)
        Me.Panel4.TabIndex = 12
        '
        'Label_Mat_Basisdicke
        '
        Me.Label_Mat_Basisdicke.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Mat_Basisdicke.ForeColor = System.Drawing.Color.Black
        Me.Label_Mat_Basisdicke.Location = New System.Drawing.Point(163, 2)
        Me.Label_Mat_Basisdicke.Name = "Label_Mat_Basisdicke"
        Me.Label_Mat_Basisdicke.Size = New System.Drawing.Size(56, 18)
        Me.Label_Mat_Basisdicke.TabIndex = 3
        Me.Label_Mat_Basisdicke.Text = "0"
        Me.Label_Mat_Basisdicke.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ULabel_Mat1
        '
        Me.ULabel_Mat1.BackColor = System.Drawing.Color.Transparent
        Me.ULabel_Mat1.ForeColor = System.Drawing.Color.Black
        Me.ULabel_Mat1.Location = New System.Drawing.Point(219, 2)
        Me.ULabel_Mat1.Name = "ULabel_Mat1"
        Me.ULabel_Mat1.Size = New System.Drawing.Size(38, 18)
        Me.ULabel_Mat1.TabIndex = 2
        Me.ULabel_Mat1.Text = "mm"
        Me.ULabel_Mat1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Mat1
        '
        Me.Label_Mat1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Mat1.ForeColor = System.Drawing.Color.Black
        Me.Label_Mat1.Location = New System.Drawing.Point(5, 2)
        Me.Label_Mat1.Name = "Label_Mat1"
        Me.Label_Mat1.Size = New System.Drawing.Size(158, 18)
        Me.Label_Mat1.TabIndex = 0
        Me.Label_Mat1.Text = "_Werkstoff-Basisdicke:"
        Me.Label_Mat1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadW
        '
        Me.Label_HeadW.BackColor = System.Drawing.Color.Black
        Me.Label_HeadW.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HeadW.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label_HeadW.Image = My.Resources.Resources.headbar_small_1200x22
        Me.Label_HeadW.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_HeadW.Location = New System.Drawing.Point(-3, 0)
        Me.Label_HeadW.Name = "Label_HeadW"
        Me.Label_HeadW.Size = New System.Drawing.Size(1009, 22)
        Me.Label_HeadW.TabIndex = 3
        Me.Label_HeadW.Text = "_  Werkstoff für Welle"
        Me.Label_HeadW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_HeadW2
        '
        Me.Label_HeadW2.BackColor = System.Drawing.Color.Black
        Me.Label_HeadW2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HeadW2.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label_HeadW2.Image = My.Resources.Resources.headbar_small_1200x22
        Me.Label_HeadW2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_HeadW2.Location = New System.Drawing.Point(401, 0)
        Me.Label_HeadW2.MaximumSize = New System.Drawing.Size(1195, 22)
        Me.Label_HeadW2.MinimumSize = New System.Drawing.Size(1195, 22)
        Me.Label_HeadW2.Name = "Label_HeadW2"
        Me.Label_HeadW2.Size = New System.Drawing.Size(1195, 22)
        Me.Label_HeadW2.TabIndex = 11
        Me.Label_HeadW2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Find
        '
        Me.Button_Find.Location = New System.Drawing.Point(779, 461)
        Me.Button_Find.Name = "Button_Find"
        Me.Button_Find.Size = New System.Drawing.Size(37, 29)
        Me.Button_Find.TabIndex = 14
        Me.Button_Find.TabStop = False
        Me.Button_Find.Text = "Find"
        Me.Button_Find.UseVisualStyleBackColor = True
        '
        'Panel_UserMat
        '
        Me.Panel_UserMat.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_UserMat.Controls.Add(Me.Panel_UserMat4)
        Me.Panel_UserMat.Controls.Add(Me.Panel_UserMat3)
        Me.Panel_UserMat.Controls.Add(Me.Panel_UserMat2)
        Me.Panel_UserMat.Controls.Add(Me.Panel_UserMat1)
        Me.Panel_UserMat.Controls.Add(Me.btn_AcceptUser)
        Me.Panel_UserMat.Controls.Add(Me.btn_ExitUser)
        Me.Panel_UserMat.Controls.Add(Me.Panel_UserMat_pzul)
        Me.Panel_UserMat.Controls.Add(Me.Label_HeadWUser)
        Me.Panel_UserMat.Controls.Add(Me.Label_HeadWUser2)
        Me.Panel_UserMat.Location = New System.Drawing.Point(6, 513)
        Me.Panel_UserMat.Name = "Panel_UserMat"
        Me.Panel_UserMat.Size = New System.Drawing.Size(1000, 240)
        Me.Panel_UserMat.TabIndex = 15
        '
        'Panel_UserMat4
        '
        Me.Panel_UserMat4.BackgroundImage = My.Resources.Resources.input_604x22
        Me.Panel_UserMat4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_UserMat4.Controls.Add(Me.Panel_UserMatS)
        Me.Panel_UserMat4.Controls.Add(Me.Ulbl_UserMat4)
        Me.Panel_UserMat4.Controls.Add(Me.txt_UserMat4)
        Me.Panel_UserMat4.Controls.Add(Me.lbl_UserMat4)
        Me.Panel_UserMat4.Location = New System.Drawing.Point(6, 99)
        Me.Panel_UserMat4.Name = "Panel_UserMat4"
        Me.Panel_UserMat4.Size = New System.Drawing.Size(604, 22)
        Me.Panel_UserMat4.TabIndex = 23
        '
        'Panel_UserMatS
        '
        Me.Panel_UserMatS.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_UserMatS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_UserMatS.Controls.Add(Me.btn_Info_Mat2)
        Me.Panel_UserMatS.Controls.Add(Me.txt_UserMatS)
        Me.Panel_UserMatS.Controls.Add(Me.lbl_UserMatWS)
        Me.Panel_UserMatS.Location = New System.Drawing.Point(371, 0)
        Me.Panel_UserMatS.Name = "Panel_UserMatS"
        Me.Panel_UserMatS.Size = New System.Drawing.Size(233, 22)
        Me.Panel_UserMatS.TabIndex = 16
        '
        'btn_Info_Mat2
        '
        Me.btn_Info_Mat2.BackColor = System.Drawing.Color.Black
        Me.btn_Info_Mat2.Image = My.Resources.Resources.infobubble_16
        Me.btn_Info_Mat2.Location = New System.Drawing.Point(194, -1)
        Me.btn_Info_Mat2.Name = "btn_Info_Mat2"
        Me.btn_Info_Mat2.Size = New System.Drawing.Size(40, 24)
        Me.btn_Info_Mat2.TabIndex = 11
        Me.btn_Info_Mat2.UseVisualStyleBackColor = True
        '
        'txt_UserMatS
        '
        Me.txt_UserMatS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_UserMatS.ForeColor = System.Drawing.Color.Black
        Me.txt_UserMatS.Location = New System.Drawing.Point(145, 1)
        Me.txt_UserMatS.MaxLength = 50
        Me.txt_UserMatS.Name = "txt_UserMatS"
        Me.txt_UserMatS.Size = New System.Drawing.Size(47, 20)
        Me.txt_UserMatS.TabIndex = 1
        Me.txt_UserMatS.Text = "88,88"
        Me.txt_UserMatS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt_UserMatS.WordWrap = False
        '
        'lbl_UserMatWS
        '
        Me.lbl_UserMatWS.BackColor = System.Drawing.Color.Transparent
        Me.lbl_UserMatWS.ForeColor = System.Drawing.Color.Black
        Me.lbl_UserMatWS.Location = New System.Drawing.Point(6, 2)
        Me.lbl_UserMatWS.Name = "lbl_UserMatWS"
        Me.lbl_UserMatWS.Size = New System.Drawing.Size(140, 18)
        Me.lbl_UserMatWS.TabIndex = 0
        Me.lbl_UserMatWS.Text = "_Sicherheitsbeiwert S:"
        Me.lbl_UserMatWS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ulbl_UserMat4
        '
        Me.Ulbl_UserMat4.BackColor = System.Drawing.Color.Transparent
        Me.Ulbl_UserMat4.ForeColor = System.Drawing.Color.Black
        Me.Ulbl_UserMat4.Location = New System.Drawing.Point(316, 2)
        Me.Ulbl_UserMat4.Name = "Ulbl_UserMat4"
        Me.Ulbl_UserMat4.Size = New System.Drawing.Size(41, 18)
        Me.Ulbl_UserMat4.TabIndex = 3
        Me.Ulbl_UserMat4.Text = "N/mm²"
        Me.Ulbl_UserMat4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_UserMat4
        '
        Me.txt_UserMat4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_UserMat4.ForeColor = System.Drawing.Color.Black
        Me.txt_UserMat4.Location = New System.Drawing.Point(266, 1)
        Me.txt_UserMat4.MaxLength = 50
        Me.txt_UserMat4.Name = "txt_UserMat4"
        Me.txt_UserMat4.Size = New System.Drawing.Size(47, 20)
        Me.txt_UserMat4.TabIndex = 1
        Me.txt_UserMat4.Text = "1"
        Me.txt_UserMat4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt_UserMat4.WordWrap = False
        '
        'lbl_UserMat4
        '
        Me.lbl_UserMat4.BackColor = System.Drawing.Color.Transparent
        Me.lbl_UserMat4.ForeColor = System.Drawing.Color.Black
        Me.lbl_UserMat4.Location = New System.Drawing.Point(5, 2)
        Me.lbl_UserMat4.Name = "lbl_UserMat4"
        Me.lbl_UserMat4.Size = New System.Drawing.Size(263, 18)
        Me.lbl_UserMat4.TabIndex = 0
        Me.lbl_UserMat4.Text = "_Streckgrenze Re bzw. Rp0,2 oder Zugfestigkeit Rm:"
        Me.lbl_UserMat4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_UserMat3
        '
        Me.Panel_UserMat3.BackgroundImage = My.Resources.Resources.input_604x22
        Me.Panel_UserMat3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_UserMat3.Controls.Add(Me.txt_UserMat3)
        Me.Panel_UserMat3.Controls.Add(Me.lbl_UserMat3)
        Me.Panel_UserMat3.Location = New System.Drawing.Point(6, 76)
        Me.Panel_UserMat3.Name = "Panel_UserMat3"
        Me.Panel_UserMat3.Size = New System.Drawing.Size(604, 22)
        Me.Panel_UserMat3.TabIndex = 22
        '
        'txt_UserMat3
        '
        Me.txt_UserMat3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_UserMat3.ForeColor = System.Drawing.Color.Black
        Me.txt_UserMat3.Location = New System.Drawing.Point(200, 1)
        Me.txt_UserMat3.MaxLength = 255
        Me.txt_UserMat3.Name = "txt_UserMat3"
        Me.txt_UserMat3.Size = New System.Drawing.Size(398, 20)
        Me.txt_UserMat3.TabIndex = 1
        Me.txt_UserMat3.Text = "-"
        Me.txt_UserMat3.WordWrap = False
        '
        'lbl_UserMat3
        '
        Me.lbl_UserMat3.BackColor = System.Drawing.Color.Transparent
        Me.lbl_UserMat3.ForeColor = System.Drawing.Color.Black
        Me.lbl_UserMat3.Location = New System.Drawing.Point(5, 2)
        Me.lbl_UserMat3.Name = "lbl_UserMat3"
        Me.lbl_UserMat3.Size = New System.Drawing.Size(198, 18)
        Me.lbl_UserMat3.TabIndex = 0
        Me.lbl_UserMat3.Text = "_Werkstoff-Behandlungszustand:"
        Me.lbl_UserMat3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_UserMat2
        '
        Me.Panel_UserMat2.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_UserMat2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_UserMat2.Controls.Add(Me.txt_UserMat2)
        Me.Panel_UserMat2.Controls.Add(Me.lbl_UserMat2)
        Me.Panel_UserMat2.Location = New System.Drawing.Point(6, 53)
        Me.Panel_UserMat2.Name = "Panel_UserMat2"
        Me.Panel_UserMat2.Size = New System.Drawing.Size(305, 22)
        Me.Panel_UserMat2.TabIndex = 21
        '
        'txt_UserMat2
        '
        Me.txt_UserMat2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_UserMat2.ForeColor = System.Drawing.Color.Black
        Me.txt_UserMat2.Location = New System.Drawing.Point(200, 1)
        Me.txt_UserMat2.MaxLength = 50
        Me.txt_UserMat2.Name = "txt_UserMat2"
        Me.txt_UserMat2.Size = New System.Drawing.Size(99, 20)
        Me.txt_UserMat2.TabIndex = 1
        Me.txt_UserMat2.Text = "-"
        Me.txt_UserMat2.WordWrap = False
        '
        'lbl_UserMat2
        '
        Me.lbl_UserMat2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_UserMat2.ForeColor = System.Drawing.Color.Black
        Me.lbl_UserMat2.Location = New System.Drawing.Point(5, 2)
        Me.lbl_UserMat2.Name = "lbl_UserMat2"
        Me.lbl_UserMat2.Size = New System.Drawing.Size(198, 18)
        Me.lbl_UserMat2.TabIndex = 0
        Me.lbl_UserMat2.Text = "_Werkstoff-Nr.:"
        Me.lbl_UserMat2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_UserMat1
        '
        Me.Panel_UserMat1.BackgroundImage = My.Resources.Resources.input_604x22
        Me.Panel_UserMat1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_UserMat1.Controls.Add(Me.txt_UserMat1)
        Me.Panel_UserMat1.Controls.Add(Me.lbl_UserMat1)
        Me.Panel_UserMat1.Location = New System.Drawing.Point(6, 30)
        Me.Panel_UserMat1.Name = "Panel_UserMat1"
        Me.Panel_UserMat1.Size = New System.Drawing.Size(604, 22)
        Me.Panel_UserMat1.TabIndex = 20
        '
        'txt_UserMat1
        '
        Me.txt_UserMat1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_UserMat1.ForeColor = System.Drawing.Color.Black
        Me.txt_UserMat1.Location = New System.Drawing.Point(200, 1)
        Me.txt_UserMat1.MaxLength = 255
        Me.txt_UserMat1.Name = "txt_UserMat1"
        Me.txt_UserMat1.Size = New System.Drawing.Size(398, 20)
        Me.txt_UserMat1.TabIndex = 1
        Me.txt_UserMat1.Text = "-"
        Me.txt_UserMat1.WordWrap = False
        '
        'lbl_UserMat1
        '
        Me.lbl_UserMat1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_UserMat1.ForeColor = System.Drawing.Color.Black
        Me.lbl_UserMat1.Location = New System.Drawing.Point(5, 2)
        Me.lbl_UserMat1.Name = "lbl_UserMat1"
        Me.lbl_UserMat1.Size = New System.Drawing.Size(198, 18)
        Me.lbl_UserMat1.TabIndex = 0
        Me.lbl_UserMat1.Text = "_Werkstoff-Bezeichnung:"
        Me.lbl_UserMat1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_AcceptUser
        '
        Me.btn_AcceptUser.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_AcceptUser.Image = My.Resources.Resources.accept_16
        Me.btn_AcceptUser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_AcceptUser.Location = New System.Drawing.Point(495, 168)
        Me.btn_AcceptUser.Name = "btn_AcceptUser"
        Me.btn_AcceptUser.Size = New System.Drawing.Size(116, 26)
        Me.btn_AcceptUser.TabIndex = 19
        Me.btn_AcceptUser.Text = "_Übernehmen"
        Me.btn_AcceptUser.UseVisualStyleBackColor = True
        '
        'btn_ExitUser
        '
        Me.btn_ExitUser.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_ExitUser.Image = My.Resources.Resources.cancel_16
        Me.btn_ExitUser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_ExitUser.Location = New System.Drawing.Point(378, 168)
        Me.btn_ExitUser.Name = "btn_ExitUser"
        Me.btn_ExitUser.Size = New System.Drawing.Size(116, 26)
        Me.btn_ExitUser.TabIndex = 18
        Me.btn_ExitUser.Text = "_Abbrechen"
        Me.btn_ExitUser.UseVisualStyleBackColor = True
        '
        'Panel_UserMat_pzul
        '
        Me.Panel_UserMat_pzul.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_UserMat_pzul.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_UserMat_pzul.Controls.Add(Me.Ulbl_UserMat_pzul)
        Me.Panel_UserMat_pzul.Controls.Add(Me.Label_Mat_pzul_User)
        Me.Panel_UserMat_pzul.Controls.Add(Me.lbl_UserMat_pzul)
        Me.Panel_UserMat_pzul.Location = New System.Drawing.Point(378, 132)
        Me.Panel_UserMat_pzul.Name = "Panel_UserMat_pzul"
        Me.Panel_UserMat_pzul.Size = New System.Drawing.Size(233, 22)
        Me.Panel_UserMat_pzul.TabIndex = 17
        '
        'Ulbl_UserMat_pzul
        '
        Me.Ulbl_UserMat_pzul.BackColor = System.Drawing.Color.Transparent
        Me.Ulbl_UserMat_pzul.ForeColor = System.Drawing.Color.Black
        Me.Ulbl_UserMat_pzul.Location = New System.Drawing.Point(193, 2)
        Me.Ulbl_UserMat_pzul.Name = "Ulbl_UserMat_pzul"
        Me.Ulbl_UserMat_pzul.Size = New System.Drawing.Size(45, 18)
        Me.Ulbl_UserMat_pzul.TabIndex = 8
        Me.Ulbl_UserMat_pzul.Text = "N/mm²"
        Me.Ulbl_UserMat_pzul.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Mat_pzul_User
        '
        Me.Label_Mat_pzul_User.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Mat_pzul_User.ForeColor = System.Drawing.Color.Black
        Me.Label_Mat_pzul_User.Location = New System.Drawing.Point(145, 2)
        Me.Label_Mat_pzul_User.Name = "Label_Mat_pzul_User"
        Me.Label_Mat_pzul_User.Size = New System.Drawing.Size(47, 18)
        Me.Label_Mat_pzul_User.TabIndex = 7
        Me.Label_Mat_pzul_User.Text = "1888,88"
        Me.Label_Mat_pzul_User.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_UserMat_pzul
        '
        Me.lbl_UserMat_pzul.BackColor = System.Drawing.Color.Transparent
        Me.lbl_UserMat_pzul.ForeColor = System.Drawing.Color.Black
        Me.lbl_UserMat_pzul.Location = New System.Drawing.Point(6, 2)
        Me.lbl_UserMat_pzul.Name = "lbl_UserMat_pzul"
        Me.lbl_UserMat_pzul.Size = New System.Drawing.Size(140, 18)
        Me.lbl_UserMat_pzul.TabIndex = 0
        Me.lbl_UserMat_pzul.Text = "_zul. Flächenpressung pzul:"
        Me.lbl_UserMat_pzul.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadWUser
        '
        Me.Label_HeadWUser.BackColor = System.Drawing.Color.Black
        Me.Label_HeadWUser.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HeadWUser.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label_HeadWUser.Image = My.Resources.Resources.headbar_small_1200x22
        Me.Label_HeadWUser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_HeadWUser.Location = New System.Drawing.Point(-3, 0)
        Me.Label_HeadWUser.Name = "Label_HeadWUser"
        Me.Label_HeadWUser.Size = New System.Drawing.Size(1009, 22)
        Me.Label_HeadWUser.TabIndex = 3
        Me.Label_HeadWUser.Text = "_  Benutzerdefinierter Werkstoff für Welle"
        Me.Label_HeadWUser.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_HeadWUser2
        '
        Me.Label_HeadWUser2.BackColor = System.Drawing.Color.Black
        Me.Label_HeadWUser2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HeadWUser2.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label_HeadWUser2.Image = My.Resources.Resources.headbar_small_1200x22
        Me.Label_HeadWUser2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_HeadWUser2.Location = New System.Drawing.Point(401, 0)
        Me.Label_HeadWUser2.MaximumSize = New System.Drawing.Size(1195, 22)
        Me.Label_HeadWUser2.MinimumSize = New System.Drawing.Size(1195, 22)
        Me.Label_HeadWUser2.Name = "Label_HeadWUser2"
        Me.Label_HeadWUser2.Size = New System.Drawing.Size(1195, 22)
        Me.Label_HeadWUser2.TabIndex = 11
        Me.Label_HeadWUser2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.toolbar_34x34
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.ts_Exit, Me.ToolStripSeparator2, Me.ts_Accept, Me.ToolStripSeparator3, Me.ts_MatShowDB, Me.ts_MatShowUser, Me.ToolStripSeparator7, Me.ts_FavShow, Me.ToolStripSeparator4, Me.ts_FavAdd, Me.ToolStripSeparator6, Me.ts_ShowHelpFile, Me.ToolStripSeparator5, Me.ts_TextBox_Find, Me.ts_Find})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1033, 34)
        Me.ToolStrip1.TabIndex = 9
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
        Me.ts_Exit.Image = My.Resources.Resources.cancel_16_tb
        Me.ts_Exit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_Exit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Exit.Name = "ts_Exit"
        Me.ts_Exit.Size = New System.Drawing.Size(26, 26)
        Me.ts_Exit.Text = "_Werkstoffauswahl abbrechen"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AutoSize = False
        Me.ToolStripSeparator2.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.ToolStripSeparator2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(2, 34)
        '
        'ts_Accept
        '
        Me.ts_Accept.AutoSize = False
        Me.ts_Accept.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_Accept.Image = My.Resources.Resources.accept_16
        Me.ts_Accept.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_Accept.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Accept.Name = "ts_Accept"
        Me.ts_Accept.Size = New System.Drawing.Size(26, 26)
        Me.ts_Accept.Text = "_Werkstoff übernehmen"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AutoSize = False
        Me.ToolStripSeparator3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(2, 34)
        '
        'ts_MatShowDB
        '
        Me.ts_MatShowDB.AutoSize = False
        Me.ts_MatShowDB.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_MatShowDB.Image = My.Resources.Resources.table_16
        Me.ts_MatShowDB.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_MatShowDB.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_MatShowDB.Name = "ts_MatShowDB"
        Me.ts_MatShowDB.Size = New System.Drawing.Size(26, 26)
        Me.ts_MatShowDB.Text = "_Werkstoff aus Datenbank"
        '
        'ts_MatShowUser
        '
        Me.ts_MatShowUser.AutoSize = False
        Me.ts_MatShowUser.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_MatShowUser.Image = My.Resources.Resources.user_16
        Me.ts_MatShowUser.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_MatShowUser.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_MatShowUser.Name = "ts_MatShowUser"
        Me.ts_MatShowUser.Size = New System.Drawing.Size(26, 26)
        Me.ts_MatShowUser.Text = "_Benutzerdefinierter Werkstoff"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.AutoSize = False
        Me.ToolStripSeparator7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(2, 34)
        '
        'ts_FavShow
        '
        Me.ts_FavShow.AutoSize = False
        Me.ts_FavShow.Checked = True
        Me.ts_FavShow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ts_FavShow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_FavShow.Image = My.Resources.Resources.fav_16_tb
        Me.ts_FavShow.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_FavShow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_FavShow.Name = "ts_FavShow"
        Me.ts_FavShow.Size = New System.Drawing.Size(26, 26)
        Me.ts_FavShow.Text = "_Nur Favoriten anzeigen - Ein / Aus"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.AutoSize = False
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Padding = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(2, 34)
        '
        'ts_FavAdd
        '
        Me.ts_FavAdd.AutoSize = False
        Me.ts_FavAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_FavAdd.Image = My.Resources.Resources.favadd_16_tb
        Me.ts_FavAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_FavAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_FavAdd.Name = "ts_FavAdd"
        Me.ts_FavAdd.Size = New System.Drawing.Size(26, 26)
        Me.ts_FavAdd.Text = "_Dezimalstelle hinzufügen"
        Me.ts_FavAdd.ToolTipText = "_Favoritenkennung hinzufügen / entfernen"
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
        'ts_TextBox_Find
        '
        Me.ts_TextBox_Find.Name = "ts_TextBox_Find"
        Me.ts_TextBox_Find.Size = New System.Drawing.Size(100, 34)
        '
        'ts_Find
        '
        Me.ts_Find.AutoSize = False
        Me.ts_Find.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_Find.Image = My.Resources.Resources.find_16
        Me.ts_Find.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ts_Find.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Find.Name = "ts_Find"
        Me.ts_Find.Size = New System.Drawing.Size(26, 26)
        Me.ts_Find.Text = "_Suche starten"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.menubar_24x24
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ms_Choice, Me.ms_View, Me.ms_Edit, Me.ms_Help})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1033, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ms_Choice
        '
        Me.ms_Choice.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ms_Choice_Accept, Me.ToolStripSeparator8, Me.ms_Choice_Cancel})
        Me.ms_Choice.Name = "ms_Choice"
        Me.ms_Choice.Size = New System.Drawing.Size(69, 20)
        Me.ms_Choice.Text = "_Auswahl"
        '
        'ms_Choice_Accept
        '
        Me.ms_Choice_Accept.Image = My.Resources.Resources.accept_16
        Me.ms_Choice_Accept.Name = "ms_Choice_Accept"
        Me.ms_Choice_Accept.Size = New System.Drawing.Size(279, 22)
        Me.ms_Choice_Accept.Text = "_Ausgewählten Werkstoff übernehmen"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(276, 6)
        '
        'ms_Choice_Cancel
        '
        Me.ms_Choice_Cancel.Image = My.Resources.Resources.cancel_16
        Me.ms_Choice_Cancel.Name = "ms_Choice_Cancel"
        Me.ms_Choice_Cancel.Size = New System.Drawing.Size(279, 22)
        Me.ms_Choice_Cancel.Text = "_Werkstoffauswahl abbrechen"
        '
        'ms_View
        '
        Me.ms_View.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ms_MatShowDB, Me.ms_MatShowUser, Me.ToolStripSeparator9, Me.ms_View_Favs})
        Me.ms_View.Name = "ms_View"
        Me.ms_View.Size = New System.Drawing.Size(64, 20)
        Me.ms_View.Text = "_Ansicht"
        '
        'ms_MatShowDB
        '
        Me.ms_MatShowDB.Image = My.Resources.Resources.table_16
        Me.ms_MatShowDB.Name = "ms_MatShowDB"
        Me.ms_MatShowDB.Size = New System.Drawing.Size(253, 22)
        Me.ms_MatShowDB.Text = "_Werkstoff aus Datenbank"
        '
        'ms_MatShowUser
        '
        Me.ms_MatShowUser.Image = My.Resources.Resources.user_16
        Me.ms_MatShowUser.Name = "ms_MatShowUser"
        Me.ms_MatShowUser.Size = New System.Drawing.Size(253, 22)
        Me.ms_MatShowUser.Text = "_Benutzerdefinierter Werkstoff"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(250, 6)
        '
        'ms_View_Favs
        '
        Me.ms_View_Favs.Image = My.Resources.Resources.fav_16
        Me.ms_View_Favs.Name = "ms_View_Favs"
        Me.ms_View_Favs.Size = New System.Drawing.Size(253, 22)
        Me.ms_View_Favs.Text = "_Nur Favoriten anzeigen - Ein/Aus"
        '
        'ms_Edit
        '
        Me.ms_Edit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ms_Edit_Fav})
        Me.ms_Edit.Name = "ms_Edit"
        Me.ms_Edit.Size = New System.Drawing.Size(80, 20)
        Me.ms_Edit.Text = "_Bearbeiten"
        '
        'ms_Edit_Fav
        '
        Me.ms_Edit_Fav.Image = My.Resources.Resources.favadd_16_tb
        Me.ms_Edit_Fav.Name = "ms_Edit_Fav"
        Me.ms_Edit_Fav.Size = New System.Drawing.Size(300, 22)
        Me.ms_Edit_Fav.Text = "_Favoritenkennung hinzufügen / entfernen"
        '
        'ms_Help
        '
        Me.ms_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ms_Help_ShowHelpfile})
        Me.ms_Help.Name = "ms_Help"
        Me.ms_Help.Size = New System.Drawing.Size(49, 20)
        Me.ms_Help.Text = "_Hilfe"
        '
        'ms_Help_ShowHelpfile
        '
        Me.ms_Help_ShowHelpfile.Image = My.Resources.Resources.helpfile_16
        Me.ms_Help_ShowHelpfile.Name = "ms_Help_ShowHelpfile"
        Me.ms_Help_ShowHelpfile.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ms_Help_ShowHelpfile.Size = New System.Drawing.Size(204, 22)
        Me.ms_Help_ShowHelpfile.Text = "_Handbuch anzeigen"
        '
        'frm_pkc_materials
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.CancelButton = Me.btn_Exit
        Me.ClientSize = New System.Drawing.Size(1033, 765)
        Me.Controls.Add(Me.Panel_UserMat)
        Me.Controls.Add(Me.Panel_WSelected)
        Me.Controls.Add(Me.Panel_Mat)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Button_Find)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "frm_pkc_materials"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_pkc_materials"
        Me.Panel_Mat.ResumeLayout(False)
        CType(Me.DataGridView_Mat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFav, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEmpty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_WSelected.ResumeLayout(False)
        Me.Panel_Mat_pzul.ResumeLayout(False)
        Me.Panel_S.ResumeLayout(False)
        Me.Panel_S.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel_UserMat.ResumeLayout(False)
        Me.Panel_UserMat4.ResumeLayout(False)
        Me.Panel_UserMat4.PerformLayout()
        Me.Panel_UserMatS.ResumeLayout(False)
        Me.Panel_UserMatS.PerformLayout()
        Me.Panel_UserMat3.ResumeLayout(False)
        Me.Panel_UserMat3.PerformLayout()
        Me.Panel_UserMat2.ResumeLayout(False)
        Me.Panel_UserMat2.PerformLayout()
        Me.Panel_UserMat1.ResumeLayout(False)
        Me.Panel_UserMat1.PerformLayout()
        Me.Panel_UserMat_pzul.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ms_Choice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_Choice_Accept As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ms_Choice_Cancel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_View As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_View_Favs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_Help_ShowHelpfile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ts_Exit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ts_Accept As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ts_FavShow As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ts_FavAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ts_ShowHelpFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel_Mat As System.Windows.Forms.Panel
    Friend WithEvents DataGridView_Mat As System.Windows.Forms.DataGridView
    Friend WithEvents Label_HeadMat As System.Windows.Forms.Label
    Friend WithEvents picFav As System.Windows.Forms.PictureBox
    Friend WithEvents picEmpty As System.Windows.Forms.PictureBox
    Friend WithEvents Label_HeadMat2 As System.Windows.Forms.Label
    Friend WithEvents Panel_WSelected As System.Windows.Forms.Panel
    Friend WithEvents Label_HeadW As System.Windows.Forms.Label
    Friend WithEvents ts_TextBox_Find As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ts_Find As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label_HeadW2 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label_Mat_Basisdicke As System.Windows.Forms.Label
    Friend WithEvents ULabel_Mat1 As System.Windows.Forms.Label
    Friend WithEvents Label_Mat1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label_Mat_ReRm As System.Windows.Forms.Label
    Friend WithEvents ULabel_Mat2 As System.Windows.Forms.Label
    Friend WithEvents Label_Mat2 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label_WZustand As System.Windows.Forms.Label
    Friend WithEvents Label_WNr As System.Windows.Forms.Label
    Friend WithEvents Label_WBez As System.Windows.Forms.Label
    Friend WithEvents Panel_S As System.Windows.Forms.Panel
    Friend WithEvents TextBox_WS As System.Windows.Forms.TextBox
    Friend WithEvents Label_WS As System.Windows.Forms.Label
    Friend WithEvents Label_WBez2 As System.Windows.Forms.Label
    Friend WithEvents btn_Info_Mat As System.Windows.Forms.Button
    Friend WithEvents Panel_Mat_pzul As System.Windows.Forms.Panel
    Friend WithEvents ULabel_Mat3 As System.Windows.Forms.Label
    Friend WithEvents Label_Mat_pzul As System.Windows.Forms.Label
    Friend WithEvents Label_Mat3 As System.Windows.Forms.Label
    Friend WithEvents Button_Find As System.Windows.Forms.Button
    Friend WithEvents btn_Accept As System.Windows.Forms.Button
    Friend WithEvents btn_Exit As System.Windows.Forms.Button
    Friend WithEvents ms_Edit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_Edit_Fav As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip_Info As System.Windows.Forms.ToolTip
    Friend WithEvents Panel_UserMat As System.Windows.Forms.Panel
    Friend WithEvents btn_AcceptUser As System.Windows.Forms.Button
    Friend WithEvents btn_ExitUser As System.Windows.Forms.Button
    Friend WithEvents Panel_UserMat_pzul As System.Windows.Forms.Panel
    Friend WithEvents Ulbl_UserMat_pzul As System.Windows.Forms.Label
    Friend WithEvents Label_Mat_pzul_User As System.Windows.Forms.Label
    Friend WithEvents lbl_UserMat_pzul As System.Windows.Forms.Label
    Friend WithEvents Panel_UserMatS As System.Windows.Forms.Panel
    Friend WithEvents btn_Info_Mat2 As System.Windows.Forms.Button
    Friend WithEvents txt_UserMatS As System.Windows.Forms.TextBox
    Friend WithEvents lbl_UserMatWS As System.Windows.Forms.Label
    Friend WithEvents Label_HeadWUser As System.Windows.Forms.Label
    Friend WithEvents Label_HeadWUser2 As System.Windows.Forms.Label
    Friend WithEvents Panel_UserMat1 As System.Windows.Forms.Panel
    Friend WithEvents txt_UserMat1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_UserMat1 As System.Windows.Forms.Label
    Friend WithEvents Panel_UserMat3 As System.Windows.Forms.Panel
    Friend WithEvents txt_UserMat3 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_UserMat3 As System.Windows.Forms.Label
    Friend WithEvents Panel_UserMat2 As System.Windows.Forms.Panel
    Friend WithEvents txt_UserMat2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_UserMat2 As System.Windows.Forms.Label
    Friend WithEvents Panel_UserMat4 As System.Windows.Forms.Panel
    Friend WithEvents txt_UserMat4 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_UserMat4 As System.Windows.Forms.Label
    Friend WithEvents Ulbl_UserMat4 As System.Windows.Forms.Label
    Friend WithEvents ts_MatShowDB As System.Windows.Forms.ToolStripButton
    Friend WithEvents ts_MatShowUser As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ms_MatShowDB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms_MatShowUser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
End Class
