Public Class frm_pkc_register

#Region " Freischaltung "

    Private Sub frm_pkc_register_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        bRegSuccess = False

        Me.txt_Name.Text = ""
        Me.txt_CustomerNr.Text = ""
        Me.txt_LicenseKey.Text = ""

        Call Language_Set()

    End Sub

#End Region

#Region " Button Abbrechen "
    Private Sub btn_Exit_Click(sender As System.Object, e As System.EventArgs) Handles btn_Exit.Click
        ' bRegSuccess stays False, so the main form keeps the trial items.
        Me.Close()
    End Sub
#End Region

#Region " Button Freischalten "
    Private Sub btn_Activate_Click(sender As System.Object, e As System.EventArgs) Handles btn_Activate.Click

        sKdName = Me.txt_Name.Text
        sKdNr = Me.txt_CustomerNr.Text
        sLicenseKey = Me.txt_LicenseKey.Text

        ' SW_Register saves the order data with this name and number: load the rest of it first.
        Call Order_Load()

        ' SW_Register stores the entries; with a key shorter than 15 characters it stops with an
        ' exception after pkcreg.ini is written. The check below decides either way.
        Try
            Call SW_Register()
        Catch ex As System.Exception
        End Try

        ' Check_Version reads the stored entries back and sets bShareware False only for a
        ' matching key.
        Call Check_Version()

        bRegSuccess = Not bShareware

        If bRegSuccess = True Then
            MsgBox(sLX_MSG(115, 2), MsgBoxStyle.Information, sLX_MSG(115, 1))
        Else
            MsgBox(sLX_MSG(116, 2), MsgBoxStyle.Exclamation, sLX_MSG(116, 1))
        End If

        Me.Close()

    End Sub
#End Region

#Region "/ Sprachenspezifische Oberfläche /"

    Private Sub Language_Set()

        Me.Text = sLX_General(1)
        Me.lbl_Head.Text = sLX_Register_Header_Label_Buttons(1)
        Me.lbl_Name.Text = sLX_Register_Header_Label_Buttons(2)
        Me.lbl_CustomerNr.Text = sLX_Register_Header_Label_Buttons(3)
        Me.lbl_LicenseKey.Text = sLX_Register_Header_Label_Buttons(4)

        Me.btn_Activate.Text = sLX_Register_Header_Label_Buttons(5)
        Me.btn_Exit.Text = sLX_Register_Header_Label_Buttons(6)

    End Sub

#End Region

End Class
