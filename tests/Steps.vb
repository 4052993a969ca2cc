' What a user does: type into a field, click Calculate or a toolbar button; read the results grid.
Public Module Steps

    ' Goes into the field, types the value, releases the key, goes on to the Calculate button; no
    ' message may come up.
    Public Sub TypeIn(box As TextBox, value As String)
        Assert.Empty(TypeAndLeave(box, value, Main.btn_Calc))
    End Sub

    ' Goes into the field, types the value, releases the key (the form's KeyUp handler of the
    ' field, where it has one, runs) and goes on to the next control; returns the captions of the
    ' messages that came up.
    Public Function TypeAndLeave(box As TextBox, value As String, nextControl As Control) As List(Of String)
        Return WithDialogs(Sub()
                               Assert.True(box.Focus())
                               box.Text = value
                               Dim frm = box.FindForm()
                               Dim m = frm.GetType().GetMethod(box.Name & "_KeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                               If m IsNot Nothing Then m.Invoke(frm, {box, New KeyEventArgs(Keys.D0)})
                               nextControl.Focus()
                           End Sub)
    End Function

    ' Clicks Calculate; no message may come up.
    Public Sub Calc()
        Assert.Empty(WithDialogs(Sub() Main.btn_Calc.PerformClick()))
    End Sub

    ' A click on a toolbar button; a disabled one does not answer (Mono's PerformClick would).
    Public Sub Click(item As ToolStripItem)
        If item.Enabled Then item.PerformClick()
    End Sub

    ' The grid's shaft and hub values of a row.
    Public Function GridRow(i As Integer) As String()
        Dim r = Main.DataGridView1.Rows(i)
        Return {CStr(r.Cells(1).Value), CStr(r.Cells(3).Value)}
    End Function

End Module
