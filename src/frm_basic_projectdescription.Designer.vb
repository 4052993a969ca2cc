<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_basic_projectdescription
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
        Me.lbl_PDescr0 = New System.Windows.Forms.Label()
        Me.txt_PDescr0 = New System.Windows.Forms.TextBox()
        Me.lbl_PDescr1 = New System.Windows.Forms.Label()
        Me.txt_PDescr1 = New System.Windows.Forms.TextBox()
        Me.lbl_PDescr2 = New System.Windows.Forms.Label()
        Me.txt_PDescr2 = New System.Windows.Forms.TextBox()
        Me.lbl_PDescr3 = New System.Windows.Forms.Label()
        Me.txt_PDescr3 = New System.Windows.Forms.TextBox()
        Me.lbl_PDescr4 = New System.Windows.Forms.Label()
        Me.txt_PDescr4 = New System.Windows.Forms.TextBox()
        Me.lbl_PDescr5 = New System.Windows.Forms.Label()
        Me.txt_PDescr5 = New System.Windows.Forms.TextBox()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.btn_Exit = New System.Windows.Forms.Button()
        Me.btn_Apply = New System.Windows.Forms.Button()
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
        Me.Panel_Head.Size = New System.Drawing.Size(524, 37)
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
        Me.Panel_Input.Controls.Add(Me.lbl_PDescr0)
        Me.Panel_Input.Controls.Add(Me.txt_PDescr0)
        Me.Panel_Input.Controls.Add(Me.lbl_PDescr1)
        Me.Panel_Input.Controls.Add(Me.txt_PDescr1)
        Me.Panel_Input.Controls.Add(Me.lbl_PDescr2)
        Me.Panel_Input.Controls.Add(Me.txt_PDescr2)
        Me.Panel_Input.Controls.Add(Me.lbl_PDescr3)
        Me.Panel_Input.Controls.Add(Me.txt_PDescr3)
        Me.Panel_Input.Controls.Add(Me.lbl_PDescr4)
        Me.Panel_Input.Controls.Add(Me.txt_PDescr4)
        Me.Panel_Input.Controls.Add(Me.lbl_PDescr5)
        Me.Panel_Input.Controls.Add(Me.txt_PDescr5)
        Me.Panel_Input.Location = New System.Drawing.Point(0, 37)
        Me.Panel_Input.Name = "Panel_Input"
        Me.Panel_Input.Size = New System.Drawing.Size(524, 243)
        Me.Panel_Input.TabIndex = 1
        '
        'lbl_PDescr0
        '
        Me.lbl_PDescr0.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PDescr0.ForeColor = System.Drawing.Color.Black
        Me.lbl_PDescr0.Location = New System.Drawing.Point(12, 12)
        Me.lbl_PDescr0.Name = "lbl_PDescr0"
        Me.lbl_PDescr0.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PDescr0.TabIndex = 0
        Me.lbl_PDescr0.Text = "_lbl_PDescr0"
        Me.lbl_PDescr0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_PDescr0
        '
        Me.txt_PDescr0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_PDescr0.ForeColor = System.Drawing.Color.Black
        Me.txt_PDescr0.Location = New System.Drawing.Point(170, 12)
        Me.txt_PDescr0.Name = "txt_PDescr0"
        Me.txt_PDescr0.Size = New System.Drawing.Size(340, 20)
        Me.txt_PDescr0.TabIndex = 1
        '
        'lbl_PDescr1
        '
        Me.lbl_PDescr1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PDescr1.ForeColor = System.Drawing.Color.Black
        Me.lbl_PDescr1.Location = New System.Drawing.Point(12, 38)
        Me.lbl_PDescr1.Name = "lbl_PDescr1"
        Me.lbl_PDescr1.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PDescr1.TabIndex = 2
        Me.lbl_PDescr1.Text = "_lbl_PDescr1"
        Me.lbl_PDescr1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_PDescr1
        '
        Me.txt_PDescr1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_PDescr1.ForeColor = System.Drawing.Color.Black
        Me.txt_PDescr1.Location = New System.Drawing.Point(170, 38)
        Me.txt_PDescr1.Name = "txt_PDescr1"
        Me.txt_PDescr1.Size = New System.Drawing.Size(340, 20)
        Me.txt_PDescr1.TabIndex = 3
        '
        'lbl_PDescr2
        '
        Me.lbl_PDescr2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PDescr2.ForeColor = System.Drawing.Color.Black
        Me.lbl_PDescr2.Location = New System.Drawing.Point(12, 64)
        Me.lbl_PDescr2.Name = "lbl_PDescr2"
        Me.lbl_PDescr2.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PDescr2.TabIndex = 4
        Me.lbl_PDescr2.Text = "_lbl_PDescr2"
        Me.lbl_PDescr2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_PDescr2
        '
        Me.txt_PDescr2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_PDescr2.ForeColor = System.Drawing.Color.Black
        Me.txt_PDescr2.Location = New System.Drawing.Point(170, 64)
        Me.txt_PDescr2.Name = "txt_PDescr2"
        Me.txt_PDescr2.Size = New System.Drawing.Size(340, 20)
        Me.txt_PDescr2.TabIndex = 5
        '
        'lbl_PDescr3
        '
        Me.lbl_PDescr3.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PDescr3.ForeColor = System.Drawing.Color.Black
        Me.lbl_PDescr3.Location = New System.Drawing.Point(12, 90)
        Me.lbl_PDescr3.Name = "lbl_PDescr3"
        Me.lbl_PDescr3.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PDescr3.TabIndex = 6
        Me.lbl_PDescr3.Text = "_lbl_PDescr3"
        Me.lbl_PDescr3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_PDescr3
        '
        Me.txt_PDescr3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_PDescr3.ForeColor = System.Drawing.Color.Black
        Me.txt_PDescr3.Location = New System.Drawing.Point(170, 90)
        Me.txt_PDescr3.Name = "txt_PDescr3"
        Me.txt_PDescr3.Size = New System.Drawing.Size(340, 20)
        Me.txt_PDescr3.TabIndex = 7
        '
        'lbl_PDescr4
        '
        Me.lbl_PDescr4.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PDescr4.ForeColor = System.Drawing.Color.Black
        Me.lbl_PDescr4.Location = New System.Drawing.Point(12, 116)
        Me.lbl_PDescr4.Name = "lbl_PDescr4"
        Me.lbl_PDescr4.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PDescr4.TabIndex = 8
        Me.lbl_PDescr4.Text = "_lbl_PDescr4"
        Me.lbl_PDescr4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_PDescr4
        '
        Me.txt_PDescr4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_PDescr4.ForeColor = System.Drawing.Color.Black
        Me.txt_PDescr4.Location = New System.Drawing.Point(170, 116)
        Me.txt_PDescr4.Name = "txt_PDescr4"
        Me.txt_PDescr4.Size = New System.Drawing.Size(340, 20)
        Me.txt_PDescr4.TabIndex = 9
        '
        'lbl_PDescr5
        '
        Me.lbl_PDescr5.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PDescr5.ForeColor = System.Drawing.Color.Black
        Me.lbl_PDescr5.Location = New System.Drawing.Point(12, 142)
        Me.lbl_PDescr5.Name = "lbl_PDescr5"
        Me.lbl_PDescr5.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PDescr5.TabIndex = 10
        Me.lbl_PDescr5.Text = "_lbl_PDescr5"
        Me.lbl_PDescr5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_PDescr5
        '
        Me.txt_PDescr5.AcceptsReturn = True
        Me.txt_PDescr5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_PDescr5.ForeColor = System.Drawing.Color.Black
        Me.txt_PDescr5.Location = New System.Drawing.Point(170, 142)
        Me.txt_PDescr5.Multiline = True
        Me.txt_PDescr5.Name = "txt_PDescr5"
        Me.txt_PDescr5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_PDescr5.Size = New System.Drawing.Size(340, 100)
        Me.txt_PDescr5.TabIndex = 11
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Exit)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Apply)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 280)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(524, 50)
        Me.Panel_Buttonbar.TabIndex = 2
        '
        'btn_Exit
        '
        Me.btn_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Exit.Location = New System.Drawing.Point(279, 12)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.Size = New System.Drawing.Size(116, 26)
        Me.btn_Exit.TabIndex = 0
        Me.btn_Exit.Text = "_btn_Exit"
        Me.btn_Exit.UseVisualStyleBackColor = True
        '
        'btn_Apply
        '
        Me.btn_Apply.Location = New System.Drawing.Point(399, 12)
        Me.btn_Apply.Name = "btn_Apply"
        Me.btn_Apply.Size = New System.Drawing.Size(116, 26)
        Me.btn_Apply.TabIndex = 1
        Me.btn_Apply.Text = "_btn_Apply"
        Me.btn_Apply.UseVisualStyleBackColor = True
        '
        'frm_basic_projectdescription
        '
        Me.AcceptButton = Me.btn_Apply
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_Exit
        Me.ClientSize = New System.Drawing.Size(524, 330)
        Me.Controls.Add(Me.Panel_Head)
        Me.Controls.Add(Me.Panel_Input)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_basic_projectdescription"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frm_basic_projectdescription"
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
    Friend WithEvents lbl_PDescr0 As System.Windows.Forms.Label
    Friend WithEvents txt_PDescr0 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PDescr1 As System.Windows.Forms.Label
    Friend WithEvents txt_PDescr1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PDescr2 As System.Windows.Forms.Label
    Friend WithEvents txt_PDescr2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PDescr3 As System.Windows.Forms.Label
    Friend WithEvents txt_PDescr3 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PDescr4 As System.Windows.Forms.Label
    Friend WithEvents txt_PDescr4 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PDescr5 As System.Windows.Forms.Label
    Friend WithEvents txt_PDescr5 As System.Windows.Forms.TextBox
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_Exit As System.Windows.Forms.Button
    Friend WithEvents btn_Apply As System.Windows.Forms.Button
End Class
