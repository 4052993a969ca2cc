<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_basic_infocenter
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_basic_infocenter))
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.Panel_ButtonbarTopbar = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackColor = System.Drawing.Color.Black
        Me.Panel_Buttonbar.Controls.Add(Me.btn_OK)
        Me.Panel_Buttonbar.Controls.Add(Me.Panel_ButtonbarTopbar)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 177)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(800, 50)
        Me.Panel_Buttonbar.TabIndex = 10
        '
        'btn_OK
        '
        Me.btn_OK.Image = My.Resources.Resources.accept_16
        Me.btn_OK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_OK.Location = New System.Drawing.Point(674, 10)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(116, 26)
        Me.btn_OK.TabIndex = 7
        Me.btn_OK.Text = "_OK"
        Me.btn_OK.UseVisualStyleBackColor = True
        '
        'Panel_ButtonbarTopbar
        '
        Me.Panel_ButtonbarTopbar.BackgroundImage = My.Resources.Resources.buttonbar_woodbar_8
        Me.Panel_ButtonbarTopbar.Location = New System.Drawing.Point(0, 0)
        Me.Panel_ButtonbarTopbar.Name = "Panel_ButtonbarTopbar"
        Me.Panel_ButtonbarTopbar.Size = New System.Drawing.Size(800, 8)
        Me.Panel_ButtonbarTopbar.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Location = New System.Drawing.Point(6, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 128)
        Me.Panel1.TabIndex = 11
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridView1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.GridColor = System.Drawing.Color.White
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.Height = 17
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.ShowCellToolTips = False
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.ShowRowErrors = False
        Me.DataGridView1.Size = New System.Drawing.Size(778, 122)
        Me.DataGridView1.TabIndex = 5
        Me.DataGridView1.TabStop = False
        '
        'Panel_Head
        '
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.woodbar3_80x37
        Me.Panel_Head.Controls.Add(Me.lbl_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, -1)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(800, 37)
        Me.Panel_Head.TabIndex = 9
        '
        'lbl_Head
        '
        Me.lbl_Head.AutoSize = True
        Me.lbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Head.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.lbl_Head.Location = New System.Drawing.Point(48, 10)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(51, 23)
        Me.lbl_Head.TabIndex = 1
        Me.lbl_Head.Text = "_Info"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.infobubble_16
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(12, 8)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(24, 24)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'frm_basic_infocenter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(794, 218)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_basic_infocenter"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_basic_infocenter"
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_Head.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents Panel_ButtonbarTopbar As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
