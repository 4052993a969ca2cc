<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_pkc_info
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
        Me.Panel_Input = New System.Windows.Forms.Panel()
        Me.lbl_ProgName = New System.Windows.Forms.Label()
        Me.lbl_Version = New System.Windows.Forms.Label()
        Me.lbl_Copyright = New System.Windows.Forms.Label()
        Me.lbl_RegState = New System.Windows.Forms.Label()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.Panel_Input.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Input
        '
        Me.Panel_Input.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.Panel_Input.Controls.Add(Me.lbl_ProgName)
        Me.Panel_Input.Controls.Add(Me.lbl_Version)
        Me.Panel_Input.Controls.Add(Me.lbl_Copyright)
        Me.Panel_Input.Controls.Add(Me.lbl_RegState)
        Me.Panel_Input.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Input.Name = "Panel_Input"
        Me.Panel_Input.Size = New System.Drawing.Size(424, 140)
        Me.Panel_Input.TabIndex = 1
        '
        'lbl_ProgName
        '
        Me.lbl_ProgName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ProgName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ProgName.ForeColor = System.Drawing.Color.Black
        Me.lbl_ProgName.Location = New System.Drawing.Point(12, 12)
        Me.lbl_ProgName.Name = "lbl_ProgName"
        Me.lbl_ProgName.Size = New System.Drawing.Size(400, 24)
        Me.lbl_ProgName.TabIndex = 0
        Me.lbl_ProgName.Text = "_lbl_ProgName"
        '
        'lbl_Version
        '
        Me.lbl_Version.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Version.ForeColor = System.Drawing.Color.Black
        Me.lbl_Version.Location = New System.Drawing.Point(12, 44)
        Me.lbl_Version.Name = "lbl_Version"
        Me.lbl_Version.Size = New System.Drawing.Size(400, 20)
        Me.lbl_Version.TabIndex = 1
        Me.lbl_Version.Text = "_lbl_Version"
        '
        'lbl_Copyright
        '
        Me.lbl_Copyright.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Copyright.ForeColor = System.Drawing.Color.Black
        Me.lbl_Copyright.Location = New System.Drawing.Point(12, 66)
        Me.lbl_Copyright.Name = "lbl_Copyright"
        Me.lbl_Copyright.Size = New System.Drawing.Size(400, 20)
        Me.lbl_Copyright.TabIndex = 2
        Me.lbl_Copyright.Text = "_lbl_Copyright"
        '
        'lbl_RegState
        '
        Me.lbl_RegState.BackColor = System.Drawing.Color.Transparent
        Me.lbl_RegState.ForeColor = System.Drawing.Color.Black
        Me.lbl_RegState.Location = New System.Drawing.Point(12, 96)
        Me.lbl_RegState.Name = "lbl_RegState"
        Me.lbl_RegState.Size = New System.Drawing.Size(400, 36)
        Me.lbl_RegState.TabIndex = 3
        Me.lbl_RegState.Text = "_lbl_RegState"
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.Controls.Add(Me.btn_OK)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 140)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(424, 50)
        Me.Panel_Buttonbar.TabIndex = 2
        '
        'btn_OK
        '
        Me.btn_OK.Location = New System.Drawing.Point(299, 12)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(116, 26)
        Me.btn_OK.TabIndex = 0
        Me.btn_OK.Text = "_btn_OK"
        Me.btn_OK.UseVisualStyleBackColor = True
        '
        'frm_pkc_info
        '
        Me.AcceptButton = Me.btn_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_OK
        Me.ClientSize = New System.Drawing.Size(424, 190)
        Me.Controls.Add(Me.Panel_Input)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_pkc_info"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frm_pkc_info"
        Me.Panel_Input.ResumeLayout(False)
        Me.Panel_Input.PerformLayout()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Buttonbar.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Input As System.Windows.Forms.Panel
    Friend WithEvents lbl_ProgName As System.Windows.Forms.Label
    Friend WithEvents lbl_Version As System.Windows.Forms.Label
    Friend WithEvents lbl_Copyright As System.Windows.Forms.Label
    Friend WithEvents lbl_RegState As System.Windows.Forms.Label
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_OK As System.Windows.Forms.Button
End Class
