Public Class ReportTests

    <Fact>
    Public Sub CopyPutsInputsDescriptionAndResultsOnTheClipboard()
        Dim f = StartMain()
        TypeIn(f.TextBox_Input1, "312.5")
        f.RadioButton_PFB.Checked = True
        Calc()
        Clipboard.Clear()
        Assert.Equal({sLX_MSG(53, 1)}, WithDialogs(Sub() f.ms_File_Copy.PerformClick()))
        Dim lines = Clipboard.GetText().Split({vbNewLine}, StringSplitOptions.None)
        Assert.Contains(sLX_PDescr(2) & vbTab & "Example project", lines)
        Assert.Contains(sLX_PDescr(4) & vbTab & "-", lines)
        Assert.Contains(sLX_InputLabel(1) & vbTab & "312,5" & vbTab & "Nm", lines)
        Assert.Contains(sLX_InputLabel(4), lines)
        Assert.Contains(sLX_PrintProject(8) & vbTab & f.ToolStripStatusLabel_PF.Text, lines)
        ' Form B: the key length l is the key's 56; the shaft groove l1 is l + b.
        Assert.Contains(sLX_GeoLabel(4) & vbTab & "56" & vbTab & "mm", lines)
        For i = 0 To 9
            Dim r = f.DataGridView1.Rows(i)
            Assert.Contains(String.Join(vbTab, r.Cells(0).Value & ":", r.Cells(1).Value, r.Cells(2).Value, r.Cells(3).Value, r.Cells(4).Value), lines)
        Next
    End Sub

    <Fact>
    Public Sub PrintPrintPreviewAndPageDrawTheReportOnOnePage()
        Dim f = StartMain()
        Dim pages As New List(Of Boolean)
        AddHandler f.PrintDocument1.PrintPage, Sub(s, e) pages.Add(e.HasMorePages)
        ' The preview renders the page.
        Assert.Single(WithDialogs(Sub() f.ms_File_PrintPreview.PerformClick()))
        Assert.Equal({False}, pages)
        ' Print from the menu afterwards, confirmed in the print dialog: one job on the default printer.
        Dim jobs = PrinterJobs()
        Assert.Single(WithDialogs(Sub() f.ms_File_Print.PerformClick(), Sub(frm) frm.AcceptButton.PerformClick()))
        Assert.Equal({False, False}, pages)
        Assert.Equal(jobs + 1, PrinterJobs())
        ' The page itself, drawn to a bitmap: text and lines, not blank.
        Dim preview As New Printing.PreviewPrintController
        f.PrintDocument1.PrintController = preview
        f.PrintDocument1.Print()
        Dim page = New Bitmap(preview.GetPreviewPageInfo().Single().Image)
        Dim dark = 0
        For x = 0 To page.Width - 1 Step 4
            For y = 0 To page.Height - 1 Step 4
                If page.GetPixel(x, y).GetBrightness() < 0.5 Then dark += 1
            Next
        Next
        Assert.InRange(dark, 200, page.Width * page.Height \ 64)
    End Sub

    ' The jobs, pending or done, that CUPS lists.
    Private Function PrinterJobs() As Integer
        Dim p = Process.Start(New ProcessStartInfo("lpstat", "-W all -o") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim n = p.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
        p.WaitForExit()
        Return n
    End Function

End Class
