' Settings dialog: live language switch, Cancel, Apply into pkc.ini and back at restart.
Public Class SettingsTests

    ''' <summary>
    ''' Caption of the Apply button read right after the language is chosen, before Apply or Exit,
    ''' showing that the dialog relabels itself live.
    ''' </summary>
    Private Shared sLive As String

    ''' <summary>
    ''' Answers the settings dialog: picks the language, ticks the update-check and load-last boxes,
    ''' then applies or cancels.
    ''' </summary>
    Private Shared Function Settings(sLang As String, bApply As Boolean) As Action(Of Form)
        Return Answer(Of frm_pkc_settings)(
            Sub(s)
                s.ComboBox_Language.SelectedItem = sLang
                sLive = s.btn_Apply.Text
                s.CheckBox_VCheck.Checked = True
                s.CheckBox_LoadLast.Checked = True
                If bApply Then s.btn_Apply.PerformClick() Else s.btn_Exit.PerformClick()
            End Sub)
    End Function

    <Fact>
    Public Sub LanguageSwitchesLiveCancelRestoresApplySavesForTheNextStart()
        Dim f = StartMain()
        ' Cancel discards everything: the language stays eng, the menus stay English and the
        ' update check stays off.
        WithDialogs(Sub() f.ms_Settings_Settings.PerformClick(), Settings("deutsch", False))
        Assert.Equal("Übernehmen", sLive)
        Assert.Equal("eng", sLanguage)
        Assert.Equal("File", f.ms_File.Text)
        Assert.Equal("File", sLX_Main_MenuBar(1))
        Assert.False(bSetAutoUpdateCheck)
        WithDialogs(Sub() f.ms_Settings_Settings.PerformClick(), Settings("deutsch", True))
        Assert.Equal("Datei", f.ms_File.Text)
        Dim sIni = sAppDataFolder & "\PKCalc\pkc.ini"
        Assert.Equal("ger", IniValue(sIni, "language:"))
        Assert.Equal("1", IniValue(sIni, "updatecheck:"))
        Assert.Equal("1", IniValue(sIni, "loadlast:"))
        ' Restarting with the same settings folder reads the applied values back.
        f = StartMain(True)
        Assert.Equal("Datei", f.ms_File.Text)
        Assert.True(bSetAutoUpdateCheck)
        Assert.True(bLoadLast)
    End Sub

End Class
