<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_pkc_register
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
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.Panel_Input = New System.Windows.Forms.Panel()
        Me.lbl_Name = New System.Windows.Forms.Label()
        Me.txt_Name = New System.Windows.Forms.TextBox()
        Me.lbl_CustomerNr = New System.Windows.Forms.Label()
        Me.txt_CustomerNr = New System.Windows.Forms.TextBox()
        Me.lbl_LicenseKey = New System.Windows.Forms.Label()
        Me.txt_LicenseKey = New System.Windows.Forms.TextBox()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.btn_Exit = New System.Windows.Forms.Button()
        Me.btn_Activate = New System.Windows.Forms.Button()
        Me.Panel_Head.SuspendLayout()
        Me.Panel_Input.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Head
        '
        Me.Panel_Head.BackColor = System.Drawing.Color.Black
        Me.Panel_Head.Controls.Add(Me.lbl_Head)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(424, 37)
        Me.Panel_Head.TabIndex = 0
        '
        'lbl_Head
        '
        Me.lbl_Head.AutoSize = True
        Me.lbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Head.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.lbl_Head.Location = New System.Drawing.Point(12, 9)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.TabIndex = 0
        Me.lbl_Head.Text = "_lbl_Head"
        '
        'Panel_Input
        '
        Me.Panel_Input.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Input.Controls.Add(Me.lbl_Name)
        Me.Panel_Input.Controls.Add(Me.txt_Name)
        Me.Panel_Input.Controls.Add(Me.lbl_CustomerNr)
        Me.Panel_Input.Controls.Add(Me.txt_CustomerNr)
        Me.Panel_Input.Controls.Add(Me.lbl_LicenseKey)
        Me.Panel_Input.Controls.Add(Me.txt_LicenseKey)
        Me.Panel_Input.Location = New System.Drawing.Point(0, 37)
        Me.Panel_Input.Name = "Panel_Input"
        Me.Panel_Input.Size = New System.Drawing.Size(424, 103)
        Me.Panel_Input.TabIndex = 1
        '
        'lbl_Name
        '
        Me.lbl_Name.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Name.ForeColor = System.Drawing.Color.Black
        Me.lbl_Name.Location = New System.Drawing.Point(12, 15)
        Me.lbl_Name.Name = "lbl_Name"
        Me.lbl_Name.Size = New System.Drawing.Size(140, 20)
        Me.lbl_Name.TabIndex = 0
        Me.lbl_Name.Text = "_lbl_Name"
        Me.lbl_Name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Name
        '
        Me.txt_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Name.ForeColor = System.Drawing.Color.Black
        Me.txt_Name.Location = New System.Drawing.Point(160, 15)
        Me.txt_Name.Name = "txt_Name"
        Me.txt_Name.Size = New System.Drawing.Size(250, 20)
        Me.txt_Name.TabIndex = 1
        '
        'lbl_CustomerNr
        '
        Me.lbl_CustomerNr.BackColor = System.Drawing.Color.Transparent
        Me.lbl_CustomerNr.ForeColor = System.Drawing.Color.Black
        Me.lbl_CustomerNr.Location = New System.Drawing.Point(12, 43)
        Me.lbl_CustomerNr.Name = "lbl_CustomerNr"
        Me.lbl_CustomerNr.Size = New System.Drawing.Size(140, 20)
        Me.lbl_CustomerNr.TabIndex = 2
        Me.lbl_CustomerNr.Text = "_lbl_CustomerNr"
        Me.lbl_CustomerNr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_CustomerNr
        '
        Me.txt_CustomerNr.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_CustomerNr.ForeColor = System.Drawing.Color.Black
        Me.txt_CustomerNr.Location = New System.Drawing.Point(160, 43)
        Me.txt_CustomerNr.Name = "txt_CustomerNr"
        Me.txt_CustomerNr.Size = New System.Drawing.Size(250, 20)
        Me.txt_CustomerNr.TabIndex = 3
        '
        'lbl_LicenseKey
        '
        Me.lbl_LicenseKey.BackColor = System.Drawing.Color.Transparent
        Me.lbl_LicenseKey.ForeColor = System.Drawing.Color.Black
        Me.lbl_LicenseKey.Location = New System.Drawing.Point(12, 71)
        Me.lbl_LicenseKey.Name = "lbl_LicenseKey"
        Me.lbl_LicenseKey.Size = New System.Drawing.Size(140, 20)
        Me.lbl_LicenseKey.TabIndex = 4
        Me.lbl_LicenseKey.Text = "_lbl_LicenseKey"
        Me.lbl_LicenseKey.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_LicenseKey
        '
        Me.txt_LicenseKey.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_LicenseKey.ForeColor = System.Drawing.Color.Black
        Me.txt_LicenseKey.Location = New System.Drawing.Point(160, 71)
        Me.txt_LicenseKey.Name = "txt_LicenseKey"
        Me.txt_LicenseKey.Size = New System.Drawing.Size(250, 20)
        Me.txt_LicenseKey.TabIndex = 5
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Exit)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Activate)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 140)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(424, 50)
        Me.Panel_Buttonbar.TabIndex = 2
        '
        'btn_Exit
        '
        Me.btn_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Exit.Location = New System.Drawing.Point(179, 12)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.Size = New System.Drawing.Size(116, 26)
        Me.btn_Exit.TabIndex = 0
        Me.btn_Exit.Text = "_btn_Exit"
        Me.btn_Exit.UseVisualStyleBackColor = True
        '
        'btn_Activate
        '
        Me.btn_Activate.Location = New System.Drawing.Point(299, 12)
        Me.btn_Activate.Name = "btn_Activate"
        Me.btn_Activate.Size = New System.Drawing.Size(116, 26)
        Me.btn_Activate.TabIndex = 1
        Me.btn_Activate.Text = "_btn_Activate"
        Me.btn_Activate.UseVisualStyleBackColor = True
        '
        'frm_pkc_register
        '
        Me.AcceptButton = Me.btn_Activate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_Exit
        Me.ClientSize = New System.Drawing.Size(424, 190)
        Me.Controls.Add(Me.Panel_Head)
        Me.Controls.Add(Me.Panel_Input)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_pkc_register"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frm_pkc_register"
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_Head.PerformLayout()
        Me.Panel_Input.ResumeLayout(False)
        Me.Panel_Input.PerformLayout()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Buttonbar.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_Input As System.Windows.Forms.Panel
    Friend WithEvents lbl_Name As System.Windows.Forms.Label
    Friend WithEvents txt_Name As System.Windows.Forms.TextBox
    Friend WithEvents lbl_CustomerNr As System.Windows.Forms.Label
    Friend WithEvents txt_CustomerNr As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LicenseKey As System.Windows.Forms.Label
    Friend WithEvents txt_LicenseKey As System.Windows.Forms.TextBox
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_Exit As System.Windows.Forms.Button
    Friend WithEvents btn_Activate As System.Windows.Forms.Button
End Class
