''' <summary>
''' Edits the six shared project description entries in sPDescr. On load it sets the captions and
''' then copies each entry into its text box. Apply writes all six boxes back and closes the form,
''' while Cancel closes it without writing anything.
''' </summary>
Public Class frm_basic_projectdescription

#Region " Projektbeschreibung "

    Private Sub frm_basic_projectdescription_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Call Language_Set()

        ' Die Felder zeigen die aktuelle Projektbeschreibung:
        Me.txt_PDescr0.Text = sPDescr(0)
        Me.txt_PDescr1.Text = sPDescr(1)
        Me.txt_PDescr2.Text = sPDescr(2)
        Me.txt_PDescr3.Text = sPDescr(3)
        Me.txt_PDescr4.Text = sPDescr(4)
        Me.txt_PDescr5.Text = sPDescr(5)

    End Sub

#End Region

#Region " Button Abbrechen "
    Private Sub btn_Exit_Click(sender As System.Object, e As System.EventArgs) Handles btn_Exit.Click
        ' Nothing is written back, so sPDescr keeps its values.
        Me.Close()
    End Sub
#End Region

#Region " Button Übernehmen "
    Private Sub btn_Apply_Click(sender As System.Object, e As System.EventArgs) Handles btn_Apply.Click

        ' Entries are stored as typed, untrimmed. PKC_Copy later turns empty ones into a dash.
        sPDescr(0) = Me.txt_PDescr0.Text
        sPDescr(1) = Me.txt_PDescr1.Text
        sPDescr(2) = Me.txt_PDescr2.Text
        sPDescr(3) = Me.txt_PDescr3.Text
        sPDescr(4) = Me.txt_PDescr4.Text
        sPDescr(5) = Me.txt_PDescr5.Text

        Me.Close()

    End Sub
#End Region

#Region "/ Sprachenspezifische Oberfläche /"

    Private Sub Language_Set()

        Me.Text = sLX_General(1)
        Me.lbl_Head.Text = sLX_PDescr(1)
        ' Each label k takes sLX_PDescr(k + 2), the same pairing PKC_Copy uses.
        Me.lbl_PDescr0.Text = sLX_PDescr(2)
        Me.lbl_PDescr1.Text = sLX_PDescr(3)
        Me.lbl_PDescr2.Text = sLX_PDescr(4)
        Me.lbl_PDescr3.Text = sLX_PDescr(5)
        Me.lbl_PDescr4.Text = sLX_PDescr(6)
        Me.lbl_PDescr5.Text = sLX_PDescr(7)

        Me.btn_Exit.Text = sLX_General(11)
        Me.btn_Apply.Text = sLX_General(12)

    End Sub

#End Region

End Class
