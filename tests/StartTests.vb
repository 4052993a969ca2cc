''' <summary>
''' A fresh start in a new settings folder shows the default project calculated, ten result rows,
''' thirty trial days, and writes pkc.ini and mat.rdb.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsTheDefaultProjectCalculatedInTheTrial()
        Dim f = StartMain()
        Assert.True(f.Visible)
        Assert.Equal(10, f.DataGridView1.Rows.Count)
        Assert.Contains("30", f.ts_SharewareLabel.Text)
        Assert.True(IO.File.Exists(sAppDataFolder & "\PKCalc\pkc.ini"))
        Assert.True(IO.File.Exists(sAppDataFolder & "\mat.rdb"))
        Assert.True(f.btn_Calc.Enabled)
    End Sub

End Class
