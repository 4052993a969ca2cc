Public Class InputCheckTests

    ' The captions of the message boxes the action raises, each with the error number at the time.
    Private Function Messages(action As Action) As String()
        Dim seen As New List(Of String)
        WithDialogs(action, Sub(frm) seen.Add(frm.Text & "/" & iPKC_ErrNr))
        Return seen.ToArray()
    End Function

    ' Types the value into the field and clicks Calculate. The focus waits on the button first, so
    ' that no other field's Leave check runs in between (the field left must hold a valid value).
    Private Function Check(box As TextBox, value As String) As String()
        WithDialogs(Sub() Main.btn_Calc.Focus())
        box.Text = value
        Return Messages(Sub() Main.btn_Calc.PerformClick())
    End Function

    <Fact>
    Public Sub TorqueDiameterAndFactorErrorsShowTheirMessage()
        Dim f = StartMain()
        Assert.Equal({sLX_MSG(71, 1) & "/1"}, Check(f.TextBox_Input1, "0"))
        f.TextBox_Input1.Text = "250"
        ' While dW is typed (edit mode) a too small value is silent; leaving the field reports it.
        WithDialogs(Sub() f.TextBox_Input2.Focus())
        Assert.True(bdW_EditMode)
        f.TextBox_Input2.Text = "5"
        Assert.Empty(Messages(Sub() f.btn_Calc.PerformClick()))
        Assert.Equal(2, iPKC_ErrNr)
        Assert.Equal({sLX_MSG(72, 1) & "/2"}, Messages(Sub() f.btn_Calc.Focus()))
        Assert.Equal("5", f.TextBox_Input2.Text)
        ' Above the table: the largest diameter of sheet 1 is written back.
        f.TextBox_Input2.Text = "40"
        Assert.Equal({sLX_MSG(73, 1) & "/3"}, Check(f.TextBox_Input2, "600"))
        Assert.Equal("500", f.TextBox_Input2.Text)
        f.TextBox_Input2.Text = "40"
        Assert.Equal({sLX_MSG(74, 1) & "/4"}, Check(f.TextBox_Input3, "0.5"))
        Assert.Equal("1", f.TextBox_Input3.Text)
        Assert.Empty(Check(f.TextBox_Input1, "250"))
        Assert.Equal(0, iPKC_ErrNr)
    End Sub

    <Fact>
    Public Sub LengthSafetyAndL2ErrorsShowTheirMessageAndWriteBack()
        Dim f = StartMain()
        ' Free length for form A must be at least 2b (b 12 at dW 40).
        f.RadioButton_PFL_frei.Checked = True
        Assert.Equal({sLX_MSG(75, 1) & "/5"}, Check(f.TextBox_Input4, "20"))
        Assert.Equal("24", f.TextBox_Input4.Text)
        f.RadioButton_PFB.Checked = True
        Assert.Equal({sLX_MSG(76, 1) & "/6"}, Check(f.TextBox_Input4, "0"))
        f.TextBox_Input4.Text = "50"
        ' Safety factors below 1 are set to 1 and the allowable pressures follow (the key's is the zones' minimum).
        Assert.Equal({sLX_MSG(77, 1) & "/7"}, Check(f.TextBox_Input6, "0.5"))
        Assert.Equal({sLX_MSG(78, 1) & "/8"}, Check(f.TextBox_Input7, "0.8"))
        Assert.Equal({sLX_MSG(79, 1) & "/9"}, Check(f.TextBox_Input8, "0.9"))
        Assert.Equal({"1", "1", "1"}, {f.TextBox_Input6.Text, f.TextBox_Input7.Text, f.TextBox_Input8.Text})
        Assert.Equal({370D, 355D, 335D}, {dPKC_Pzul_Welle, dPKC_Pzul_Nabe, dPKC_Pzul_PF})
        Assert.Equal({"335", "335"}, GridRow(1))
        ' A typed l2 of 0.
        f.CheckBox_L2_free.Checked = False
        Assert.Equal({sLX_MSG(80, 1) & "/10"}, Check(f.TextBox_Input5, "0"))
    End Sub

End Class
