<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_pkc_orderform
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
        Me.lbl_Company = New System.Windows.Forms.Label()
        Me.txt_Company = New System.Windows.Forms.TextBox()
        Me.lbl_Anrede = New System.Windows.Forms.Label()
        Me.txt_Anrede = New System.Windows.Forms.TextBox()
        Me.lbl_Vorname = New System.Windows.Forms.Label()
        Me.txt_Vorname = New System.Windows.Forms.TextBox()
        Me.lbl_Name = New System.Windows.Forms.Label()
        Me.txt_Name = New System.Windows.Forms.TextBox()
        Me.lbl_Street = New System.Windows.Forms.Label()
        Me.txt_Street = New System.Windows.Forms.TextBox()
        Me.lbl_ZIP = New System.Windows.Forms.Label()
        Me.txt_ZIP = New System.Windows.Forms.TextBox()
        Me.lbl_City = New System.Windows.Forms.Label()
        Me.txt_City = New System.Windows.Forms.TextBox()
        Me.lbl_Country = New System.Windows.Forms.Label()
        Me.txt_Country = New System.Windows.Forms.TextBox()
        Me.lbl_Email = New System.Windows.Forms.Label()
        Me.txt_Email = New System.Windows.Forms.TextBox()
        Me.lbl_Register = New System.Windows.Forms.Label()
        Me.txt_Register = New System.Windows.Forms.TextBox()
        Me.lbl_PriceText = New System.Windows.Forms.Label()
        Me.lbl_Price = New System.Windows.Forms.Label()
        Me.lbl_UPriceText = New System.Windows.Forms.Label()
        Me.lbl_UPrice = New System.Windows.Forms.Label()
        Me.lbl_NNText = New System.Windows.Forms.Label()
        Me.lbl_NN = New System.Windows.Forms.Label()
        Me.lbl_PostText = New System.Windows.Forms.Label()
        Me.lbl_Post = New System.Windows.Forms.Label()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.btn_OrderDoc = New System.Windows.Forms.Button()
        Me.btn_Exit = New System.Windows.Forms.Button()
        Me.btn_OK = New System.Windows.Forms.Button()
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
        Me.Panel_Input.Controls.Add(Me.lbl_Company)
        Me.Panel_Input.Controls.Add(Me.txt_Company)
        Me.Panel_Input.Controls.Add(Me.lbl_Anrede)
        Me.Panel_Input.Controls.Add(Me.txt_Anrede)
        Me.Panel_Input.Controls.Add(Me.lbl_Vorname)
        Me.Panel_Input.Controls.Add(Me.txt_Vorname)
        Me.Panel_Input.Controls.Add(Me.lbl_Name)
        Me.Panel_Input.Controls.Add(Me.txt_Name)
        Me.Panel_Input.Controls.Add(Me.lbl_Street)
        Me.Panel_Input.Controls.Add(Me.txt_Street)
        Me.Panel_Input.Controls.Add(Me.lbl_ZIP)
        Me.Panel_Input.Controls.Add(Me.txt_ZIP)
        Me.Panel_Input.Controls.Add(Me.lbl_City)
        Me.Panel_Input.Controls.Add(Me.txt_City)
        Me.Panel_Input.Controls.Add(Me.lbl_Country)
        Me.Panel_Input.Controls.Add(Me.txt_Country)
        Me.Panel_Input.Controls.Add(Me.lbl_Email)
        Me.Panel_Input.Controls.Add(Me.txt_Email)
        Me.Panel_Input.Controls.Add(Me.lbl_Register)
        Me.Panel_Input.Controls.Add(Me.txt_Register)
        Me.Panel_Input.Controls.Add(Me.lbl_PriceText)
        Me.Panel_Input.Controls.Add(Me.lbl_Price)
        Me.Panel_Input.Controls.Add(Me.lbl_UPriceText)
        Me.Panel_Input.Controls.Add(Me.lbl_UPrice)
        Me.Panel_Input.Controls.Add(Me.lbl_NNText)
        Me.Panel_Input.Controls.Add(Me.lbl_NN)
        Me.Panel_Input.Controls.Add(Me.lbl_PostText)
        Me.Panel_Input.Controls.Add(Me.lbl_Post)
        Me.Panel_Input.Location = New System.Drawing.Point(0, 37)
        Me.Panel_Input.Name = "Panel_Input"
        Me.Panel_Input.Size = New System.Drawing.Size(524, 383)
        Me.Panel_Input.TabIndex = 1
        '
        'lbl_Company
        '
        Me.lbl_Company.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Company.ForeColor = System.Drawing.Color.Black
        Me.lbl_Company.Location = New System.Drawing.Point(12, 12)
        Me.lbl_Company.Name = "lbl_Company"
        Me.lbl_Company.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Company.TabIndex = 0
        Me.lbl_Company.Text = "_lbl_Company"
        Me.lbl_Company.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Company
        '
        Me.txt_Company.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Company.ForeColor = System.Drawing.Color.Black
        Me.txt_Company.Location = New System.Drawing.Point(170, 12)
        Me.txt_Company.Name = "txt_Company"
        Me.txt_Company.Size = New System.Drawing.Size(340, 20)
        Me.txt_Company.TabIndex = 1
        '
        'lbl_Anrede
        '
        Me.lbl_Anrede.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Anrede.ForeColor = System.Drawing.Color.Black
        Me.lbl_Anrede.Location = New System.Drawing.Point(12, 38)
        Me.lbl_Anrede.Name = "lbl_Anrede"
        Me.lbl_Anrede.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Anrede.TabIndex = 2
        Me.lbl_Anrede.Text = "_lbl_Anrede"
        Me.lbl_Anrede.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Anrede
        '
        Me.txt_Anrede.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Anrede.ForeColor = System.Drawing.Color.Black
        Me.txt_Anrede.Location = New System.Drawing.Point(170, 38)
        Me.txt_Anrede.Name = "txt_Anrede"
        Me.txt_Anrede.Size = New System.Drawing.Size(340, 20)
        Me.txt_Anrede.TabIndex = 3
        '
        'lbl_Vorname
        '
        Me.lbl_Vorname.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Vorname.ForeColor = System.Drawing.Color.Black
        Me.lbl_Vorname.Location = New System.Drawing.Point(12, 64)
        Me.lbl_Vorname.Name = "lbl_Vorname"
        Me.lbl_Vorname.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Vorname.TabIndex = 4
        Me.lbl_Vorname.Text = "_lbl_Vorname"
        Me.lbl_Vorname.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Vorname
        '
        Me.txt_Vorname.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Vorname.ForeColor = System.Drawing.Color.Black
        Me.txt_Vorname.Location = New System.Drawing.Point(170, 64)
        Me.txt_Vorname.Name = "txt_Vorname"
        Me.txt_Vorname.Size = New System.Drawing.Size(340, 20)
        Me.txt_Vorname.TabIndex = 5
        '
        'lbl_Name
        '
        Me.lbl_Name.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Name.ForeColor = System.Drawing.Color.Black
        Me.lbl_Name.Location = New System.Drawing.Point(12, 90)
        Me.lbl_Name.Name = "lbl_Name"
        Me.lbl_Name.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Name.TabIndex = 6
        Me.lbl_Name.Text = "_lbl_Name"
        Me.lbl_Name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Name
        '
        Me.txt_Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Name.ForeColor = System.Drawing.Color.Black
        Me.txt_Name.Location = New System.Drawing.Point(170, 90)
        Me.txt_Name.Name = "txt_Name"
        Me.txt_Name.Size = New System.Drawing.Size(340, 20)
        Me.txt_Name.TabIndex = 7
        '
        'lbl_Street
        '
        Me.lbl_Street.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Street.ForeColor = System.Drawing.Color.Black
        Me.lbl_Street.Location = New System.Drawing.Point(12, 116)
        Me.lbl_Street.Name = "lbl_Street"
        Me.lbl_Street.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Street.TabIndex = 8
        Me.lbl_Street.Text = "_lbl_Street"
        Me.lbl_Street.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Street
        '
        Me.txt_Street.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Street.ForeColor = System.Drawing.Color.Black
        Me.txt_Street.Location = New System.Drawing.Point(170, 116)
        Me.txt_Street.Name = "txt_Street"
        Me.txt_Street.Size = New System.Drawing.Size(340, 20)
        Me.txt_Street.TabIndex = 9
        '
        'lbl_ZIP
        '
        Me.lbl_ZIP.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ZIP.ForeColor = System.Drawing.Color.Black
        Me.lbl_ZIP.Location = New System.Drawing.Point(12, 142)
        Me.lbl_ZIP.Name = "lbl_ZIP"
        Me.lbl_ZIP.Size = New System.Drawing.Size(150, 20)
        Me.lbl_ZIP.TabIndex = 10
        Me.lbl_ZIP.Text = "_lbl_ZIP"
        Me.lbl_ZIP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_ZIP
        '
        Me.txt_ZIP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_ZIP.ForeColor = System.Drawing.Color.Black
        Me.txt_ZIP.Location = New System.Drawing.Point(170, 142)
        Me.txt_ZIP.Name = "txt_ZIP"
        Me.txt_ZIP.Size = New System.Drawing.Size(340, 20)
        Me.txt_ZIP.TabIndex = 11
        '
        'lbl_City
        '
        Me.lbl_City.BackColor = System.Drawing.Color.Transparent
        Me.lbl_City.ForeColor = System.Drawing.Color.Black
        Me.lbl_City.Location = New System.Drawing.Point(12, 168)
        Me.lbl_City.Name = "lbl_City"
        Me.lbl_City.Size = New System.Drawing.Size(150, 20)
        Me.lbl_City.TabIndex = 12
        Me.lbl_City.Text = "_lbl_City"
        Me.lbl_City.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_City
        '
        Me.txt_City.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_City.ForeColor = System.Drawing.Color.Black
        Me.txt_City.Location = New System.Drawing.Point(170, 168)
        Me.txt_City.Name = "txt_City"
        Me.txt_City.Size = New System.Drawing.Size(340, 20)
        Me.txt_City.TabIndex = 13
        '
        'lbl_Country
        '
        Me.lbl_Country.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Country.ForeColor = System.Drawing.Color.Black
        Me.lbl_Country.Location = New System.Drawing.Point(12, 194)
        Me.lbl_Country.Name = "lbl_Country"
        Me.lbl_Country.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Country.TabIndex = 14
        Me.lbl_Country.Text = "_lbl_Country"
        Me.lbl_Country.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Country
        '
        Me.txt_Country.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Country.ForeColor = System.Drawing.Color.Black
        Me.txt_Country.Location = New System.Drawing.Point(170, 194)
        Me.txt_Country.Name = "txt_Country"
        Me.txt_Country.Size = New System.Drawing.Size(340, 20)
        Me.txt_Country.TabIndex = 15
        '
        'lbl_Email
        '
        Me.lbl_Email.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Email.ForeColor = System.Drawing.Color.Black
        Me.lbl_Email.Location = New System.Drawing.Point(12, 220)
        Me.lbl_Email.Name = "lbl_Email"
        Me.lbl_Email.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Email.TabIndex = 16
        Me.lbl_Email.Text = "_lbl_Email"
        Me.lbl_Email.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Email
        '
        Me.txt_Email.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Email.ForeColor = System.Drawing.Color.Black
        Me.txt_Email.Location = New System.Drawing.Point(170, 220)
        Me.txt_Email.Name = "txt_Email"
        Me.txt_Email.Size = New System.Drawing.Size(340, 20)
        Me.txt_Email.TabIndex = 17
        '
        'lbl_Register
        '
        Me.lbl_Register.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Register.ForeColor = System.Drawing.Color.Black
        Me.lbl_Register.Location = New System.Drawing.Point(12, 246)
        Me.lbl_Register.Name = "lbl_Register"
        Me.lbl_Register.Size = New System.Drawing.Size(150, 20)
        Me.lbl_Register.TabIndex = 18
        Me.lbl_Register.Text = "_lbl_Register"
        Me.lbl_Register.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Register
        '
        Me.txt_Register.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Register.ForeColor = System.Drawing.Color.Black
        Me.txt_Register.Location = New System.Drawing.Point(170, 246)
        Me.txt_Register.Name = "txt_Register"
        Me.txt_Register.Size = New System.Drawing.Size(340, 20)
        Me.txt_Register.TabIndex = 19
        '
        'lbl_PriceText
        '
        Me.lbl_PriceText.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PriceText.ForeColor = System.Drawing.Color.Black
        Me.lbl_PriceText.Location = New System.Drawing.Point(12, 280)
        Me.lbl_PriceText.Name = "lbl_PriceText"
        Me.lbl_PriceText.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PriceText.TabIndex = 20
        Me.lbl_PriceText.Text = "_lbl_PriceText"
        Me.lbl_PriceText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Price
        '
        Me.lbl_Price.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_Price.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Price.ForeColor = System.Drawing.Color.Black
        Me.lbl_Price.Location = New System.Drawing.Point(170, 280)
        Me.lbl_Price.Name = "lbl_Price"
        Me.lbl_Price.Size = New System.Drawing.Size(120, 20)
        Me.lbl_Price.TabIndex = 21
        Me.lbl_Price.Text = "_lbl_Price"
        Me.lbl_Price.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_UPriceText
        '
        Me.lbl_UPriceText.BackColor = System.Drawing.Color.Transparent
        Me.lbl_UPriceText.ForeColor = System.Drawing.Color.Black
        Me.lbl_UPriceText.Location = New System.Drawing.Point(12, 304)
        Me.lbl_UPriceText.Name = "lbl_UPriceText"
        Me.lbl_UPriceText.Size = New System.Drawing.Size(150, 20)
        Me.lbl_UPriceText.TabIndex = 22
        Me.lbl_UPriceText.Text = "_lbl_UPriceText"
        Me.lbl_UPriceText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_UPrice
        '
        Me.lbl_UPrice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_UPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_UPrice.ForeColor = System.Drawing.Color.Black
        Me.lbl_UPrice.Location = New System.Drawing.Point(170, 304)
        Me.lbl_UPrice.Name = "lbl_UPrice"
        Me.lbl_UPrice.Size = New System.Drawing.Size(120, 20)
        Me.lbl_UPrice.TabIndex = 23
        Me.lbl_UPrice.Text = "_lbl_UPrice"
        Me.lbl_UPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_NNText
        '
        Me.lbl_NNText.BackColor = System.Drawing.Color.Transparent
        Me.lbl_NNText.ForeColor = System.Drawing.Color.Black
        Me.lbl_NNText.Location = New System.Drawing.Point(12, 328)
        Me.lbl_NNText.Name = "lbl_NNText"
        Me.lbl_NNText.Size = New System.Drawing.Size(150, 20)
        Me.lbl_NNText.TabIndex = 24
        Me.lbl_NNText.Text = "_lbl_NNText"
        Me.lbl_NNText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_NN
        '
        Me.lbl_NN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_NN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_NN.ForeColor = System.Drawing.Color.Black
        Me.lbl_NN.Location = New System.Drawing.Point(170, 328)
        Me.lbl_NN.Name = "lbl_NN"
        Me.lbl_NN.Size = New System.Drawing.Size(120, 20)
        Me.lbl_NN.TabIndex = 25
        Me.lbl_NN.Text = "_lbl_NN"
        Me.lbl_NN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_PostText
        '
        Me.lbl_PostText.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PostText.ForeColor = System.Drawing.Color.Black
        Me.lbl_PostText.Location = New System.Drawing.Point(12, 352)
        Me.lbl_PostText.Name = "lbl_PostText"
        Me.lbl_PostText.Size = New System.Drawing.Size(150, 20)
        Me.lbl_PostText.TabIndex = 26
        Me.lbl_PostText.Text = "_lbl_PostText"
        Me.lbl_PostText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Post
        '
        Me.lbl_Post.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_Post.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Post.ForeColor = System.Drawing.Color.Black
        Me.lbl_Post.Location = New System.Drawing.Point(170, 352)
        Me.lbl_Post.Name = "lbl_Post"
        Me.lbl_Post.Size = New System.Drawing.Size(120, 20)
        Me.lbl_Post.TabIndex = 27
        Me.lbl_Post.Text = "_lbl_Post"
        Me.lbl_Post.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.Controls.Add(Me.btn_OrderDoc)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Exit)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_OK)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 420)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(524, 50)
        Me.Panel_Buttonbar.TabIndex = 2
        '
        'btn_OrderDoc
        '
        Me.btn_OrderDoc.Location = New System.Drawing.Point(12, 12)
        Me.btn_OrderDoc.Name = "btn_OrderDoc"
        Me.btn_OrderDoc.Size = New System.Drawing.Size(180, 26)
        Me.btn_OrderDoc.TabIndex = 0
        Me.btn_OrderDoc.Text = "_btn_OrderDoc"
        Me.btn_OrderDoc.UseVisualStyleBackColor = True
        '
        'btn_Exit
        '
        Me.btn_Exit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Exit.Location = New System.Drawing.Point(279, 12)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.Size = New System.Drawing.Size(116, 26)
        Me.btn_Exit.TabIndex = 1
        Me.btn_Exit.Text = "_btn_Exit"
        Me.btn_Exit.UseVisualStyleBackColor = True
        '
        'btn_OK
        '
        Me.btn_OK.Location = New System.Drawing.Point(399, 12)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(116, 26)
        Me.btn_OK.TabIndex = 2
        Me.btn_OK.Text = "_btn_OK"
        Me.btn_OK.UseVisualStyleBackColor = True
        '
        'frm_pkc_orderform
        '
        Me.AcceptButton = Me.btn_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_Exit
        Me.ClientSize = New System.Drawing.Size(524, 470)
        Me.Controls.Add(Me.Panel_Head)
        Me.Controls.Add(Me.Panel_Input)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_pkc_orderform"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frm_pkc_orderform"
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
    Friend WithEvents lbl_Company As System.Windows.Forms.Label
    Friend WithEvents txt_Company As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Anrede As System.Windows.Forms.Label
    Friend WithEvents txt_Anrede As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Vorname As System.Windows.Forms.Label
    Friend WithEvents txt_Vorname As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Name As System.Windows.Forms.Label
    Friend WithEvents txt_Name As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Street As System.Windows.Forms.Label
    Friend WithEvents txt_Street As System.Windows.Forms.TextBox
    Friend WithEvents lbl_ZIP As System.Windows.Forms.Label
    Friend WithEvents txt_ZIP As System.Windows.Forms.TextBox
    Friend WithEvents lbl_City As System.Windows.Forms.Label
    Friend WithEvents txt_City As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Country As System.Windows.Forms.Label
    Friend WithEvents txt_Country As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Email As System.Windows.Forms.Label
    Friend WithEvents txt_Email As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Register As System.Windows.Forms.Label
    Friend WithEvents txt_Register As System.Windows.Forms.TextBox
    Friend WithEvents lbl_PriceText As System.Windows.Forms.Label
    Friend WithEvents lbl_Price As System.Windows.Forms.Label
    Friend WithEvents lbl_UPriceText As System.Windows.Forms.Label
    Friend WithEvents lbl_UPrice As System.Windows.Forms.Label
    Friend WithEvents lbl_NNText As System.Windows.Forms.Label
    Friend WithEvents lbl_NN As System.Windows.Forms.Label
    Friend WithEvents lbl_PostText As System.Windows.Forms.Label
    Friend WithEvents lbl_Post As System.Windows.Forms.Label
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_OrderDoc As System.Windows.Forms.Button
    Friend WithEvents btn_Exit As System.Windows.Forms.Button
    Friend WithEvents btn_OK As System.Windows.Forms.Button
End Class
