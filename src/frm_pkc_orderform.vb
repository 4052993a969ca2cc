''' <summary>
''' Lets the user view and edit the order address. On load it sets the captions from the language
''' tables and has Order_Load fill the shared sOA_ values. It then copies those values into the text
''' boxes and shows the sVC_ prices as read-only labels. OK copies the boxes back into the shared
''' values and calls Order_Save before closing. The cancel button only closes, so nothing typed is
''' written. The order-document button hands off to BASIC_ShowOrderForm.
''' </summary>
Public Class frm_pkc_orderform

#Region " Bestellformular "

    Private Sub frm_pkc_orderform_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Call Language_Set()

        ' Order_Load runs before the boxes are filled so they show the stored order data. The
        ' tests clear the shared sOA_ values first and still see the stored data come back.
        Call Order_Load()

        Me.txt_Company.Text = sOA_Company
        Me.txt_Anrede.Text = sOA_Anrede
        Me.txt_Vorname.Text = sOA_Vorname
        Me.txt_Name.Text = sOA_Name
        Me.txt_Street.Text = sOA_Street
        Me.txt_ZIP.Text = sOA_ZIP
        Me.txt_City.Text = sOA_City
        Me.txt_Country.Text = sOA_Country
        Me.txt_Email.Text = sOA_Email
        Me.txt_Register.Text = sOA_Register

        ' Preise (nur Anzeige):
        Me.lbl_Price.Text = sVC_Price
        Me.lbl_UPrice.Text = sVC_UPrice
        Me.lbl_NN.Text = sVC_NN
        Me.lbl_Post.Text = sVC_Post

    End Sub

#End Region

#Region " Button Abbrechen "
    Private Sub btn_Exit_Click(sender As System.Object, e As System.EventArgs) Handles btn_Exit.Click
        Me.Close()
    End Sub
#End Region

#Region " Button Bestellformular öffnen "
    Private Sub btn_OrderDoc_Click(sender As System.Object, e As System.EventArgs) Handles btn_OrderDoc.Click
        Call BASIC_ShowOrderForm()
    End Sub
#End Region

#Region " Button OK "
    Private Sub btn_OK_Click(sender As System.Object, e As System.EventArgs) Handles btn_OK.Click

        ' Every box is copied back, empty ones too, so an emptied box replaces the shared value
        ' before Order_Save writes it.
        sOA_Company = Me.txt_Company.Text
        sOA_Anrede = Me.txt_Anrede.Text
        sOA_Vorname = Me.txt_Vorname.Text
        sOA_Name = Me.txt_Name.Text
        sOA_Street = Me.txt_Street.Text
        sOA_ZIP = Me.txt_ZIP.Text
        sOA_City = Me.txt_City.Text
        sOA_Country = Me.txt_Country.Text
        sOA_Email = Me.txt_Email.Text
        sOA_Register = Me.txt_Register.Text

        ' Saving comes before Close. The saved data is what the next Order_Load reads, including
        ' the one run during activation.
        Call Order_Save()

        Me.Close()

    End Sub
#End Region

#Region "/ Sprachenspezifische Oberfläche /"

    Private Sub Language_Set()

        ' Slots 1 to 18 of sLX_OrderAssistant map one to one onto these controls in this order.
        ' The window title comes from the general table instead.
        Me.Text = sLX_General(1)
        Me.lbl_Head.Text = sLX_OrderAssistant(1)
        Me.lbl_Company.Text = sLX_OrderAssistant(2)
        Me.lbl_Anrede.Text = sLX_OrderAssistant(3)
        Me.lbl_Vorname.Text = sLX_OrderAssistant(4)
        Me.lbl_Name.Text = sLX_OrderAssistant(5)
        Me.lbl_Street.Text = sLX_OrderAssistant(6)
        Me.lbl_ZIP.Text = sLX_OrderAssistant(7)
        Me.lbl_City.Text = sLX_OrderAssistant(8)
        Me.lbl_Country.Text = sLX_OrderAssistant(9)
        Me.lbl_Email.Text = sLX_OrderAssistant(10)
        Me.lbl_Register.Text = sLX_OrderAssistant(11)
        Me.lbl_PriceText.Text = sLX_OrderAssistant(12)
        Me.lbl_UPriceText.Text = sLX_OrderAssistant(13)
        Me.lbl_NNText.Text = sLX_OrderAssistant(14)
        Me.lbl_PostText.Text = sLX_OrderAssistant(15)

        Me.btn_OrderDoc.Text = sLX_OrderAssistant(16)
        Me.btn_OK.Text = sLX_OrderAssistant(17)
        Me.btn_Exit.Text = sLX_OrderAssistant(18)

    End Sub

#End Region

End Class
