#Region " frm_pkc_intro "

' ===============================================================================================
'
'   File:   FRM_PKC_INTRO.VB
'   Descr:  Introscreen
'
' ===============================================================================================


Public Class frm_pkc_intro

#Region "Private Methods - General Settings"

    ' -----------------------------------------------------------------------------------------------
    '   FORM_LOAD
    ' -----------------------------------------------------------------------------------------------
    Private Sub frm_pkc_intro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Make background transparent
        TransparencyKey = Color.FromArgb(237, 28, 36)
        ' - Set Language
        Language_Set()


        ' Check if shareware or Startercase
        If bShareware = False Then

            If bLic_STE_Expired = True Then

                ' lbl_Shareware and lbl_Kunde overlap on the form, so each branch shows only one
                ' of them.
                lbl_Shareware.Visible = True
                ' This overwrites the text Language_Set put here, so Language_Set must run before
                ' this block.
                lbl_Shareware.Text = sLX_General(19) & sLicenseDate2
                lbl_Kunde.Visible = False
                lbl_RegInfo.Visible = False

            Else

                lbl_Shareware.Visible = False
                lbl_Kunde.Text = sKdName
                lbl_Kunde.Visible = True
                lbl_RegInfo.Visible = True

            End If

        Else

            ' This keeps the shareware text that Language_Set set.
            lbl_Shareware.Visible = True
            lbl_Kunde.Visible = False
            lbl_RegInfo.Visible = False

        End If

        ' - Close automatically
        Timer1.Interval = 3500
        ' The form closes after 3500 ms unless a click closes it first. The timer of an earlier
        ' showing may still run, so it is stopped first and each showing counts from its start.
        Timer1.Stop()
        Timer1.Start()

    End Sub

    ' -----------------------------------------------------------------------------------------------
    '   FORM_CLICK
    ' -----------------------------------------------------------------------------------------------
    Private Sub frm_pkc_intro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click

        Me.Close()

    End Sub

    ' -----------------------------------------------------------------------------------------------
    '   TIMER1_TICK
    ' -----------------------------------------------------------------------------------------------
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Me.Close()

    End Sub

    ' - Language Setup
    Private Sub Language_Set()

        lbl_RegInfo.Text = sLX_General(5)
        lbl_Shareware.Text = sLX_Main_ToolBar(3)
        lbl_Copyright.Text = sLX_General(3)
        ' This replaces the designer's "3.0"; the version number is fixed here.
        lbl_Version.Text = sLX_General(2) & "3.1"

    End Sub

#End Region

End Class
#End Region
