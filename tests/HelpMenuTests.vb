' Intro, help file and licence text, material update, version check, closing.
Public Class HelpMenuTests

    <Fact>
    Public Sub HelpMenuShowsIntroAndReportsViewersItCannotStart()
        Dim f = StartMain()
        Dim sIntro As String = Nothing
        WithDialogs(Sub() f.ms_Help_Intro.PerformClick(), Answer(Of frm_pkc_intro)(Sub(i) sIntro = i.lbl_Shareware.Text))
        Assert.Equal(sLX_Main_ToolBar(3), sIntro)
        ' Mono hands no document to a viewer, so the program's own failure messages appear.
        Assert.Equal({sLX_MSG(105, 1)}, WithDialogs(Sub() f.ms_Help_ShowHelpfile.PerformClick()))
        Assert.Equal({sLX_MSG(105, 1)}, WithDialogs(Sub() f.ts_ShowHelpFile.PerformClick()))
        Assert.Equal({sLX_MSG(106, 1)}, WithDialogs(Sub() f.ms_Help_License.PerformClick()))
        Assert.False(f.ms_Help_MatUpdate.Enabled)
        ' The WebBrowser is inert under Mono: the check starts, no answer comes, nothing throws.
        Assert.Empty(WithDialogs(Sub() f.ms_Help_CheckVersion.PerformClick()))
        Assert.True(bUpdateCheck_manuell AndAlso bUpdateCheck_ShowMessage)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowSavesPkcIni()
        Dim f = StartMain()
        f.ts_DecPlus.PerformClick()
        Assert.Equal(3, iDec)
        WithDialogs(Sub() f.Close())
        Dim sIni = sAppDataFolder & "\PKCalc\pkc.ini"
        Assert.Equal("3", IniValue(sIni, "dec:"))
        Assert.Equal("1", IniValue(sIni, "runs:"))
        StartMain(True)
        Assert.Equal(3, iDec)
        Assert.Equal(2, lRuns)
    End Sub

End Class
