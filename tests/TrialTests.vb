' The 30-day trial: expiry, a stamp in the future, days left.
Public Class TrialTests

    ' Closes the program, writes the trial stamp (row "version:") and a later run, starts again.
    Private Shared Function RestartWithStamp(dStamp As Date) As frm_pkc_main
        ' Closing first lets the program write pkc.ini; the stamp and the run count are then
        ' overwritten by position, in the third and fourth lines, in the current culture's short
        ' date format.
        WithDialogs(Sub() Main.Close())
        Dim sIni = sAppDataFolder & "\PKCalc\pkc.ini"
        Dim sLines = IO.File.ReadAllLines(sIni)
        sLines(2) = "version:" & vbTab & dStamp.ToShortDateString
        sLines(3) = "runs:" & vbTab & "5"
        IO.File.WriteAllLines(sIni, sLines)
        Return StartMain(True)
    End Function

    ''' <summary>
    ''' The eight Enabled flags that expiry switches off; none(7) is an array of eight False.
    ''' </summary>
    Private Shared Function Usable(f As frm_pkc_main) As Boolean()
        Return {f.btn_Calc.Enabled, f.btn_MatWelle.Enabled, f.ms_File.Enabled, f.ms_Settings.Enabled,
                f.ts_NewProject.Enabled, f.ts_OpenFile.Enabled, f.ts_SaveFile.Enabled, f.ts_Print.Enabled}
    End Function

    <Fact>
    Public Sub ExpiredTrialDisablesCalculationAndFilesAndNothingReenablesThem()
        StartMain()
        ' The project is saved before the restart so that it can be loaded while expired.
        Dim sFile = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".pkc")
        Main.PKC_Save(sFile)
        Try
            ' A stamp 40 days old lies beyond the 30-day trial.
            Dim f = RestartWithStamp(Now.AddDays(-40))
            Dim none(7) As Boolean
            Assert.True(bExpired)
            Assert.Equal(none, Usable(f))
            Assert.Equal(sLX_Main_ToolBar(3) & sLX_Main_ToolBar(4), f.ts_SharewareLabel.Text)
            Dim cBefore = f.ts_SharewareLabel.ForeColor
            ' Timer1_Tick is reached only through its event, so it is invoked by reflection; the
            ' tick changes the label's colour.
            Raise("Timer1_Tick", f, EventArgs.Empty)
            Assert.NotEqual(cBefore, f.ts_SharewareLabel.ForeColor)
            Assert.Equal(0, f.DataGridView1.Rows.Count)
            ' A new project, loading the saved file and Calculate all leave the grid empty while
            ' expired.
            Assert.Empty(WithDialogs(Sub() f.PKC_NewProject()))
            f.PKC_Load(sFile)
            f.btn_Calc.PerformClick()
            Assert.Equal(0, f.DataGridView1.Rows.Count)
            Dim seen As New List(Of String)
            WithDialogs(Sub() f.ms_Help_Activate.PerformClick(), DialogTests.Register("Test User", "12345", "ABCDEFGHIJKLMNO", seen))
            Assert.Contains(sLX_MSG(116, 1), seen)
            Assert.Equal(none, Usable(f))
            Assert.True(bExpired)
        Finally
            ' bExpired is shared state, so it is reset even when an assertion fails, keeping later
            ' tests usable.
            bExpired = False
        End Try
    End Sub

    <Fact>
    Public Sub StampInTheFutureDeactivatesTenDaysOldLeavesTwenty()
        StartMain()
        Try
            ' A stamp in the future also counts as expired.
            Dim f = RestartWithStamp(Now.AddDays(5))
            Assert.True(bExpired)
            Assert.False(f.btn_Calc.Enabled)
            Assert.Equal(sLX_Main_ToolBar(3) & sLX_Main_ToolBar(4), f.ts_SharewareLabel.Text)
        Finally
            bExpired = False
        End Try
        ' Ten days used of thirty leaves 30 - 10 = 20, which the label shows.
        Dim g = RestartWithStamp(Now.AddDays(-10))
        Assert.False(bExpired)
        Assert.True(g.btn_Calc.Enabled AndAlso g.ms_File.Enabled)
        Assert.Equal(sLX_Main_ToolBar(3) & sLX_Main_ToolBar(6) & "20" & sLX_Main_ToolBar(7), g.ts_SharewareLabel.Text)
    End Sub

End Class
