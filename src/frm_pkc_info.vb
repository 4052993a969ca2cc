''' <summary>
''' Shows an about window whose texts Language_Set fills from the language arrays on load; the
''' registration label shows the licensee name or, while bShareware is True, a toolbar text, and OK
''' only closes it.
''' </summary>
Public Class frm_pkc_info

    Private Sub frm_pkc_info_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call Language_Set()
    End Sub

    Private Sub btn_OK_Click(sender As System.Object, e As System.EventArgs) Handles btn_OK.Click
        Me.Close()
    End Sub

#Region "/ Sprachenspezifische Oberfläche /"

    Private Sub Language_Set()

        Me.Text = sLX_General(1)
        Me.lbl_ProgName.Text = sLX_General(1)
        ' The prefix and the product version are joined with no separator added.
        Me.lbl_Version.Text = sLX_General(2) & Application.ProductVersion
        Me.lbl_Copyright.Text = sLX_General(3)

        ' Registriert: Name des Lizenznehmers, sonst der Hinweis auf die Testversion.
        If bShareware = False Then
            Me.lbl_RegState.Text = sKdName
        Else
            Me.lbl_RegState.Text = sLX_Main_ToolBar(3)
        End If

        Me.btn_OK.Text = sLX_General(10)

    End Sub

#End Region

End Class
