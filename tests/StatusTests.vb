''' <summary>
''' Checks that the status bar's decimal buttons round the grid values and the status text within 0
''' to 7 and that the count survives a restart through pkc.ini, and that the key designation follows
''' the key form, count and length choices.
''' </summary>
Public Class StatusTests

    <Fact>
    Public Sub DecimalButtonsStopAtSevenAndZeroAndTheSettingIsKept()
        Dim f = StartMain()
        Dim label = sLX_Main_Header_Label_Buttons(11)
        ' Starting from 2 decimals, five clicks reach 7; the sixth is skipped by Click because
        ' Plus is then disabled.
        For i = 1 To 6
            Click(f.ts_DecPlus)
        Next
        ' 7 shows the unrounded values and "max."; Plus is off.
        Assert.Equal(7, iDec)
        Assert.False(f.ts_DecPlus.Enabled)
        Assert.Equal(label & sLX_Main_Header_Label_Buttons(12), f.ToolStripStatusLabel_DS.Text)
        ' and the status bar field is wide enough for it
        Dim ds = f.ToolStripStatusLabel_DS
        ' The measured text width must be positive and fit inside the label less its padding.
        Assert.InRange(TextRenderer.MeasureText(ds.Text, ds.Font, Size.Empty, TextFormatFlags.NoPadding).Width, 1, ds.Width - ds.Padding.Horizontal)
        Assert.Equal(dPKC_PvorhW.ToString, GridRow(0)(0))
        ' Seven clicks bring 7 down to 0; the eighth meets a disabled Minus.
        For i = 1 To 8
            Click(f.ts_DecMinus)
        Next
        Assert.Equal(0, iDec)
        Assert.False(f.ts_DecMinus.Enabled)
        Assert.True(f.ts_DecPlus.Enabled)
        Assert.Equal(label & "0", f.ToolStripStatusLabel_DS.Text)
        Assert.Equal(Math.Round(dPKC_PvorhW, 0).ToString, GridRow(0)(0))
        Click(f.ts_DecPlus)
        Click(f.ts_DecPlus)
        Click(f.ts_DecPlus)
        Assert.Equal(Math.Round(dPKC_PvorhW, 3).ToString, GridRow(0)(0))
        ' Closing the window writes pkc.ini; the next start reads 3 decimals.
        f = StartMain(True)
        Assert.Contains("dec:" & vbTab & "3", IO.File.ReadAllLines(sAppDataFolder & "\PKCalc\pkc.ini"))
        Assert.Equal(3, iDec)
        Assert.Equal(label & "3", f.ToolStripStatusLabel_DS.Text)
        Assert.Equal(Math.Round(dPKC_PvorhW, 3).ToString, GridRow(0)(0))
    End Sub

    <Fact>
    Public Sub KeyDesignationFollowsKeysFormAndLength()
        Dim f = StartMain()
        Dim key = sLX_Results(16)
        ' The default is one form-A key 12 x 8 x 56; two keys add the 2x prefix, form B changes
        ' the letter, free length shows 50 with a suffix, and PFB3 switches the name and the
        ' height to 6.
        Assert.Equal(key & " - A 12 x 8 x 56", f.ToolStripStatusLabel_PF.Text)
        f.RadioButton_PF2x.Checked = True
        Assert.Equal("2x " & key & " - A 12 x 8 x 56", f.ToolStripStatusLabel_PF.Text)
        f.RadioButton_PFB.Checked = True
        Assert.Equal("2x " & key & " - B 12 x 8 x 56", f.ToolStripStatusLabel_PF.Text)
        f.RadioButton_PFA.Checked = True
        f.RadioButton_PFL_frei.Checked = True
        Assert.Equal("2x " & key & " - A 12 x 8 x 50" & sLX_Results(19), f.ToolStripStatusLabel_PF.Text)
        f.RadioButton_PFB3.Checked = True
        Assert.Equal("2x " & sLX_Results(18) & " - A 12 x 6 x 50" & sLX_Results(19), f.ToolStripStatusLabel_PF.Text)
    End Sub

End Class
