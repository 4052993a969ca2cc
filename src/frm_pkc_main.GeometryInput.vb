' Loads dimension tables from tab-separated .rdb files, shows the selected table row's geometry
' together with the length and its tolerance, and filters and normalizes numbers typed into the
' form's input boxes. DimLoad_PF fills dPF_Dim1 to dPF_Dim3 and dPFL_Field, which PF_GeoShow and
' L2_Show later index with iPF_DimIndex and the radio-button selectors. PF_GeoShow sets dPKC_WL1
' and must run before L2_Show, which derives dPKC_l2 from it. Each numeric box pairs a KeyPress
' filter with a Leave handler that tidies the text and then calls Input_Check or PF_GeoShow. The
' three factor boxes also recompute an allowable value on KeyUp.
Option Explicit On

Partial Public Class frm_pkc_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DIN PF Breite rdb laden
    ''' </summary>
    Private Sub DimLoad_PF()
        ' Each file is read with a tab separator into sDB_Field. Row 0 holds the row count in
        ' column 0 and the column count in column 1. Table row i is read from sheet row i+1, so
        ' sheet row 1 is never read and the arrays are filled from index 1 upward.
        sFName = Application.StartupPath & "\data\dim1.rdb"
        DB_Load(sFName, Chr(9))
        iPF_Dim1_Anz = Val(sDB_Field(0, 0))
        Dim iDimC As Integer = Val(sDB_Field(0, 1))
        Dim i, j As Integer
        For i = 1 To iPF_Dim1_Anz
            For j = 0 To iDimC - 1
                ' Val stops at the first character it cannot parse, so a cell with text or a comma
                ' decimal yields 0 or only its integer part.
                dPF_Dim1(i, j) = Val(Trim(sDB_Field(i + 1, j)))
            Next
        Next

        ' Same layout as the first table. iDimC is re-read because each file carries its own
        ' column count.
        sFName = Application.StartupPath & "\data\dim2.rdb"
        DB_Load(sFName, Chr(9))
        iPF_Dim2_Anz = Val(sDB_Field(0, 0))
        iDimC = Val(sDB_Field(0, 1))
        For i = 1 To iPF_Dim2_Anz
            For j = 0 To iDimC - 1
                dPF_Dim2(i, j) = Val(Trim(sDB_Field(i + 1, j)))
            Next
        Next

        sFName = Application.StartupPath & "\data\dim3.rdb"
        DB_Load(sFName, Chr(9))
        iPF_Dim3_Anz = Val(sDB_Field(0, 0))
        iDimC = Val(sDB_Field(0, 1))
        For i = 1 To iPF_Dim3_Anz
            For j = 0 To iDimC - 1
                dPF_Dim3(i, j) = Val(Trim(sDB_Field(i + 1, j)))
            Next
        Next

        ' Only columns 0 to 2 are copied, whatever iDimC says. PF_GeoShow compares column 1 with
        ' the entered length and shows column 2 as its tolerance.
        sFName = Application.StartupPath & "\data\dimlength.rdb"
        DB_Load(sFName, Chr(9))
        iPFL_Field_Anz = Val(sDB_Field(0, 0))
        iDimC = Val(sDB_Field(0, 1))
        For i = 1 To iPFL_Field_Anz
            dPFL_Field(i, 0) = Val(Trim(sDB_Field(i + 1, 0)))
            dPFL_Field(i, 1) = Val(Trim(sDB_Field(i + 1, 1)))
            dPFL_Field(i, 2) = Val(Trim(sDB_Field(i + 1, 2)))
        Next
    End Sub

    ''' <summary>
    ''' Show/Update PF Geometrie
    ''' </summary>
    Private Sub PF_GeoShow()
        Check_dW()
        ' iRB_PFDINBl picks one of the three tables, and columns 3 to 9 of row iPF_DimIndex fill
        ' the labels. A value other than 1 to 3 leaves every label with its previous text.
        Select Case iRB_PFDINBl
            Case 1
                Label_Geo_PFB.Text = dPF_Dim1(iPF_DimIndex, 3).ToString
                Label_Geo_PFH.Text = dPF_Dim1(iPF_DimIndex, 4).ToString
                Label_Geo_PFR1.Text = dPF_Dim1(iPF_DimIndex, 5).ToString
                Label_Geo_WT1.Text = dPF_Dim1(iPF_DimIndex, 6).ToString
                ' ToString follows the current culture, so these labels may show a comma decimal.
                ' That is why later reads of the labels replace commas with periods before calling
                ' Val.
                Label_Geo_WT1_Tol.Text = "+" & dPF_Dim1(iPF_DimIndex, 7).ToString
                Label_Geo_NT2.Text = dPF_Dim1(iPF_DimIndex, 8).ToString
                Label_Geo_NT2_Tol.Text = "+" & dPF_Dim1(iPF_DimIndex, 9).ToString
            Case 2
                Label_Geo_PFB.Text = dPF_Dim2(iPF_DimIndex, 3).ToString
                Label_Geo_PFH.Text = dPF_Dim2(iPF_DimIndex, 4).ToString
                Label_Geo_PFR1.Text = dPF_Dim2(iPF_DimIndex, 5).ToString
                Label_Geo_WT1.Text = dPF_Dim2(iPF_DimIndex, 6).ToString
                Label_Geo_WT1_Tol.Text = "+" & dPF_Dim2(iPF_DimIndex, 7).ToString
                Label_Geo_NT2.Text = dPF_Dim2(iPF_DimIndex, 8).ToString
                Label_Geo_NT2_Tol.Text = "+" & dPF_Dim2(iPF_DimIndex, 9).ToString
            Case 3
                Label_Geo_PFB.Text = dPF_Dim3(iPF_DimIndex, 3).ToString
                Label_Geo_PFH.Text = dPF_Dim3(iPF_DimIndex, 4).ToString
                Label_Geo_PFR1.Text = dPF_Dim3(iPF_DimIndex, 5).ToString
                Label_Geo_WT1.Text = dPF_Dim3(iPF_DimIndex, 6).ToString
                Label_Geo_WT1_Tol.Text = "+" & dPF_Dim3(iPF_DimIndex, 7).ToString
                Label_Geo_NT2.Text = dPF_Dim3(iPF_DimIndex, 8).ToString
                Label_Geo_NT2_Tol.Text = "+" & dPF_Dim3(iPF_DimIndex, 9).ToString
        End Select

        Select Case iRB_PFL
            Case 1
                ' Mode 1 takes the length from the combo list, so it can only be one of the listed
                ' lengths.
                Label_Geo_PFL.Text = ComboBox_Geo_PFL.SelectedItem
                Label_Geo_WL1.Text = Label_Geo_PFL.Text
                ' Val only accepts a period as the decimal point. After the Replace, "12,5" reads
                ' as 12.5; without it, Val would return 12.
                dPKC_WL1 = Val(Trim(Replace(Label_Geo_WL1.Text, ",", ".")))
                Dim j As Integer
                ' Exact match on column 1. The loop does not stop, so the last equal row wins, and
                ' if no row matches the tolerance label keeps its previous text.
                For j = 1 To iPFL_Field_Anz
                    If dPKC_WL1 = dPFL_Field(j, 1) Then
                        Label_Geo_WL1_Tol.Text = "+" & dPFL_Field(j, 2).ToString
                    End If
                Next
            Case 2
                Label_Geo_WL1.Text = TextBox_Input4.Text
                dPKC_WL1 = Val(Trim(Replace(Label_Geo_WL1.Text, ",", ".")))
                Dim j As Integer
                ' This fallback text is shown when the entered length is greater than every
                ' column-1 value in the table.
                Dim dTolPFL As String = "0,5"
                ' Takes the first row whose column-1 length is at least the input. With rows 10,
                ' 12 and 14, an input of 11 gets row 12's tolerance and an input of 14 gets row
                ' 14's. This gives the next length up only when the rows are in ascending order.
                For j = 1 To iPFL_Field_Anz
                    If dPKC_WL1 <= dPFL_Field(j, 1) Then
                        dTolPFL = dPFL_Field(j, 2).ToString
                        Exit For
                    End If
                Next
                Label_Geo_WL1_Tol.Text = "+" & dTolPFL
        End Select

        ' The width is added after the tolerance lookup, so the tolerance is keyed on the
        ' unadjusted length. For example, L1 40 with width 8 shows 48.
        If iRB_PFForm = 2 Then
            dPKC_b = Val(Trim(Replace(Label_Geo_PFB.Text, ",", ".")))
            dPKC_WL1 = dPKC_WL1 + dPKC_b
        End If
        ' The label is rewritten from the double, so it shows the adjusted sum in culture format
        ' rather than the text that was typed.
        Label_Geo_WL1.Text = dPKC_WL1.ToString
        ' L2_Show must run after dPKC_WL1 is final, because it subtracts the width from it.
        If bSet_L2_Auto = True Then L2_Show()
        GFX_Show()
        SB_Manager()
    End Sub

    ''' <summary>
    ''' Show L2 from L1
    ''' </summary>
    Private Sub L2_Show()
        ' Column 3 is the same column shown as Label_Geo_PFB. An unmatched iRB_PFDINBl leaves
        ' dPKC_b at whatever value it last held.
        Select Case iRB_PFDINBl
            Case 1
                dPKC_b = dPF_Dim1(iPF_DimIndex, 3)
            Case 2
                dPKC_b = dPF_Dim2(iPF_DimIndex, 3)
            Case 3
                dPKC_b = dPF_Dim3(iPF_DimIndex, 3)
        End Select

        ' With form 2, an L1 of 40 and a width of 8, dPKC_WL1 is 48, so l2 is 40. With other forms
        ' it is 40 - 8 = 32.
        dPKC_l2 = dPKC_WL1 - dPKC_b
        TextBox_Input5.Text = dPKC_l2.ToString
    End Sub

#Region "Input"
    ''' <summary>
    ''' input b1
    ''' </summary>
    Private Sub TextBox_Input2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Input2.KeyPress
        Dim tb1 As System.Windows.Forms.TextBox = TextBox_Input2 'must set a reference
        ' 44 is a comma, 46 a period, 48 to 57 the digits 0 to 9, and 8 is backspace.
        Dim asciicode As Integer = Asc(e.KeyChar)
        Dim tbstring As String
        Select Case asciicode
            ' A comma or period is always written as a period at the end of the text via
            ' AppendText, whatever the caret position, and the original key is suppressed. An
            ' empty box becomes "0.", and a box that already holds a period takes no second one.
            Case 44, 46
                tbstring = tb1.Text
                If tbstring.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If tbstring.Length = 0 Then
                        tb1.AppendText("0.")
                        e.Handled = True
                    Else
                        tb1.AppendText(".")
                        e.Handled = True
                    End If
                End If
            Case 48
                tbstring = tb1.Text
                ' A 0 is blocked only when the text is exactly "0", which prevents "00" from being
                ' typed at the end.
                If tbstring.IndexOf("0") = 0 And tbstring.Length = 1 Then
                    e.Handled = True
                End If
            ' Digits and backspace pass unchanged. Every other key, including minus, is swallowed,
            ' so negative values cannot be typed.
            Case 49 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select
        tb1 = Nothing
    End Sub
    Private Sub TextBox_Input2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Input2.Leave
        Dim tb1 As System.Windows.Forms.TextBox = TextBox_Input2 'must set a reference
        Dim dWert1 As Decimal
        'Plausicheck
        If Len(tb1.Text) = 0 Or Val(tb1.Text) = 0 Then
            tb1.Text = "0"
        ElseIf Mid(tb1.Text, 1, 1) = "." Then
            tb1.Text = "0" & tb1.Text
        ElseIf Len(tb1.Text) > 1 Then
            If Mid(tb1.Text, Len(tb1.Text), 1) = "." Then
                tb1.Text = Mid(tb1.Text, 1, Len(tb1.Text) - 1)
            End If
        End If
        ' The round trip through Decimal normalizes the text, so "007.50" becomes "7.5". The
        ' Replace undoes a comma that a culture-specific ToString may produce.
        dWert1 = Val(Replace(tb1.Text, ",", "."))
        tb1.Text = Replace(dWert1.ToString, ",", ".")
        tb1 = Nothing
        ' The edit flag is cleared before Input_Check runs, so that check sees the box as no
        ' longer being edited.
        bdW_EditMode = False
        Input_Check()
    End Sub

    Private Sub TextBox_Input2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Input2.KeyUp
        ' Every key release marks the value as changed, refills the length combo and then redraws
        ' the geometry, in that order, so PF_GeoShow reads the refilled list.
        bdW_changed = True
        Fill_ComboBox_Geo_PFL()
        PF_GeoShow()
    End Sub

    ''' <summary>
    ''' input b2
    ''' </summary>
    Private Sub TextBox_Input3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Input3.KeyPress
        ' Same key filter as the b1 box.
        Dim tb1 As System.Windows.Forms.TextBox = TextBox_Input3 'must set a reference
        Dim asciicode As Integer = Asc(e.KeyChar)
        Dim tbstring As String
        Select Case asciicode
            Case 44, 46
                tbstring = tb1.Text
                If tbstring.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If tbstring.Length = 0 Then
                        tb1.AppendText("0.")
                        e.Handled = True
                    Else
                        tb1.AppendText(".")
                        e.Handled = True
                    End If
                End If
            Case 48
                tbstring = tb1.Text
                If tbstring.IndexOf("0") = 0 And tbstring.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select
        tb1 = Nothing
    End Sub
    Private Sub TextBox_Input3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Input3.Leave
        Dim tb1 As System.Windows.Forms.TextBox = TextBox_Input3 'must set a reference
        'Plausicheck
        If Len(tb1.Text) = 0 Or Val(tb1.Text) = 0 Then
            tb1.Text = "0"
        ElseIf Mid(tb1.Text, 1, 1) = "." Then
            tb1.Text = "0" & tb1.Text
        ElseIf Len(tb1.Text) > 1 Then
            If Mid(tb1.Text, Len(tb1.Text), 1) = "." Then
                tb1.Text = Mid(tb1.Text, 1, Len(tb1.Text) - 1)
            End If
        End If
        tb1 = Nothing
        Input_Check()
    End Sub

    ''' <summary>
    ''' input L1
    ''' </summary>
    Private Sub TextBox_Input4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Input4.KeyPress
        ' Same key filter as the b1 box.
        Dim tb1 As System.Windows.Forms.TextBox = TextBox_Input4 'must set a reference
        Dim asciicode As Integer = Asc(e.KeyChar)
        Dim tbstring As String
        Select Case asciicode
            Case 44, 46
                tbstring = tb1.Text
                If tbstring.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If tbstring.Length = 0 Then
                        tb1.AppendText("0.")
                        e.Handled = True
                    Else
                        tb1.AppendText(".")
                        e.Handled = True
                    End If
                End If
            Case 48
                tbstring = tb1.Text
                If tbstring.IndexOf("0") = 0 And tbstring.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select
        tb1 = Nothing
    End Sub
    Private Sub TextBox_Input4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Input4.Leave
        Dim tb1 As System.Windows.Forms.TextBox = TextBox_Input4 'must set a reference
        Dim dWert1 As Decimal
        'Plausicheck
        If Len(tb1.Text) = 0 Or Val(tb1.Text) = 0 Then
            tb1.Text = "0"
        ElseIf Mid(tb1.Text, 1, 1) = "." Then
            tb1.Text = "0" & tb1.Text
        ElseIf Len(tb1.Text) > 1 Then
            If Mid(tb1.Text, Len(tb1.Text), 1) = "." Then
                tb1.Text = Mid(tb1.Text, 1, Len(tb1.Text) - 1)
            End If
        End If
        ' Normalized the same way as b1. PF_GeoShow then runs instead of Input_Check, so the
        ' length and tolerance labels follow the new value.
        dWert1 = Val(Replace(tb1.Text, ",", "."))
        tb1.Text = Replace(dWert1.ToString, ",", ".")
        tb1 = Nothing
        PF_GeoShow()
    End Sub
    Private Sub TextBox_Input4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Input4.KeyUp
        ' PF_GeoShow reads this box in length mode 2, so refreshing on every key release keeps
        ' dPKC_WL1 and the labels in step with typing.
        PF_GeoShow()
    End Sub

    ''' <summary>
    ''' input L2
    ''' </summary>
    Private Sub TextBox_Input5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Input5.KeyPress
        ' Same key filter. This box is also written by L2_Show when automatic L2 is on.
        Dim tb1 As System.Windows.Forms.TextBox = TextBox_Input5 'must set a reference
        Dim asciicode As Integer = Asc(e.KeyChar)
        Dim tbstring As String
        Select Case asciicode
            Case 44, 46
                tbstring = tb1.Text
                If tbstring.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If tbstring.Length = 0 Then
                        tb1.AppendText("0.")
                        e.Handled = True
                    Else
                        tb1.AppendText(".")
                        e.Handled = True
                    End If
                End If
            Case 48
                tbstring = tb1.Text
                If tbstring.IndexOf("0") = 0 And tbstring.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select
        tb1 = Nothing
    End Sub
    Private Sub TextBox_Input5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Input5.Leave
        Dim tb1 As System.Windows.Forms.TextBox = TextBox_Input5 'must set a reference
        Dim dWert1 As Decimal
        'Plausicheck
        If Len(tb1.Text) = 0 Or Val(tb1.Text) = 0 Then
            tb1.Text = "0"
        ElseIf Mid(tb1.Text, 1, 1) = "." Then
            tb1.Text = "0" & tb1.Text

        ElseIf Len(tb1.Text) > 1 Then
            If Mid(tb1.Text, Len(tb1.Text), 1) = "." Then
                tb1.Text = Mid(tb1.Text, 1, Len(tb1.Text) - 1)
            End If
        End If
        ' Normalized like b1, then validated. dPKC_l2 is updated only on KeyUp and in L2_Show, not
        ' here.
        dWert1 = Val(Replace(tb1.Text, ",", "."))
        tb1.Text = Replace(dWert1.ToString, ",", ".")
        tb1 = Nothing
        Input_Check()
    End Sub
    Private Sub TextBox_Input5_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Input5.KeyUp
        ' KeyPress only ever types periods, but a pasted value may hold a comma.
        dPKC_l2 = Val(Replace(TextBox_Input5.Text, ",", "."))
    End Sub

#Region "Material"
    ''' <summary>
    ''' input S-Faktor Welle
    ''' </summary>
    Private Sub TextBox_Input6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Input6.KeyPress
        ' Same key filter as the b1 box.
        Dim tb1 As System.Windows.Forms.TextBox = TextBox_Input6 'must set a reference
        Dim asciicode As Integer = Asc(e.KeyChar)
        Dim tbstring As String
        Select Case asciicode
            Case 44, 46
                tbstring = tb1.Text
                If tbstring.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If tbstring.Length = 0 Then
                        tb1.AppendText("0.")
                        e.Handled = True
                    Else
                        tb1.AppendText(".")
                        e.Handled = True
                    End If
                End If
            Case 48
                tbstring = tb1.Text
                If tbstring.IndexOf("0") = 0 And tbstring.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select
        tb1 = Nothing
    End Sub
    Private Sub TextBox_Input6_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Input6.KeyUp
        ' An empty or zero factor exits before the division, which avoids dividing by zero and
        ' keeps the previous allowable value.
        If Val(Replace(TextBox_Input6.Text, ",", ".")) = 0 Then Exit Sub
        dMat_S_Welle = Val(Replace(TextBox_Input6.Text, ",", "."))
        ' The allowable value is the material value divided by the factor. For example, 300 / 1.5
        ' gives 200.
        dPKC_Pzul_Welle = dMat_Re_Rm_Welle / dMat_S_Welle
        ' Rounding to two places is for display only. The stored dPKC_Pzul_Welle keeps full
        ' precision.
        Label_MatWelle_pzul.Text = Math.Round(dPKC_Pzul_Welle, 2).ToString
    End Sub
    Private Sub TextBox_Input6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Input6.Leave
        Dim tb1 As System.Windows.Forms.TextBox = TextBox_Input6 'must set a reference
        Dim dWert1 As Decimal
        'Plausicheck
        If Len(tb1.Text) = 0 Or Val(tb1.Text) = 0 Then
            tb1.Text = "0"
        ElseIf Mid(tb1.Text, 1, 1) = "." Then
            tb1.Text = "0" & tb1.Text
        ElseIf Len(tb1.Text) > 1 Then
            If Mid(tb1.Text, Len(tb1.Text), 1) = "." Then
                tb1.Text = Mid(tb1.Text, 1, Len(tb1.Text) - 1)
            End If
        End If
        dWert1 = Val(Replace(tb1.Text, ",", "."))
        tb1.Text = Replace(dWert1.ToString, ",", ".")
        tb1 = Nothing
        Input_Check()
    End Sub

    ''' <summary>
    ''' input S-Faktor Nabe
    ''' </summary>
    Private Sub TextBox_Input7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Input7.KeyPress
        ' Same key filter as the b1 box.
        Dim tb1 As System.Windows.Forms.TextBox = TextBox_Input7 'must set a reference
        Dim asciicode As Integer = Asc(e.KeyChar)
        Dim tbstring As String
        Select Case asciicode
            Case 44, 46
                tbstring = tb1.Text
                If tbstring.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If tbstring.Length = 0 Then
                        tb1.AppendText("0.")
                        e.Handled = True
                    Else
                        tb1.AppendText(".")
                        e.Handled = True
                    End If
                End If
            Case 48
                tbstring = tb1.Text
                If tbstring.IndexOf("0") = 0 And tbstring.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select
        tb1 = Nothing
    End Sub
    Private Sub TextBox_Input7_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Input7.KeyUp
        ' Same zero guard and division as the shaft factor, using the hub material value.
        If Val(Replace(TextBox_Input7.Text, ",", ".")) = 0 Then Exit Sub
        dMat_S_Nabe = Val(Replace(TextBox_Input7.Text, ",", "."))
        dPKC_Pzul_Nabe = dMat_Re_Rm_Nabe / dMat_S_Nabe
        Label_MatNabe_pzul.Text = Math.Round(dPKC_Pzul_Nabe, 2).ToString
    End Sub
    Private Sub TextBox_Input7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Input7.Leave
        Dim tb1 As System.Windows.Forms.TextBox = TextBox_Input7 'must set a reference
        Dim dWert1 As Decimal
        'Plausicheck
        If Len(tb1.Text) = 0 Or Val(tb1.Text) = 0 Then
            tb1.Text = "0"
        ElseIf Mid(tb1.Text, 1, 1) = "." Then
            tb1.Text = "0" & tb1.Text
        ElseIf Len(tb1.Text) > 1 Then
            If Mid(tb1.Text, Len(tb1.Text), 1) = "." Then
                tb1.Text = Mid(tb1.Text, 1, Len(tb1.Text) - 1)
            End If
        End If
        dWert1 = Val(Replace(tb1.Text, ",", "."))
        tb1.Text = Replace(dWert1.ToString, ",", ".")
        tb1 = Nothing
        Input_Check()
    End Sub

    ''' <summary>
    ''' input S-Faktor PF
    ''' </summary>
    Private Sub TextBox_Input8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Input8.KeyPress
        ' Same key filter as the b1 box.
        Dim tb1 As System.Windows.Forms.TextBox = TextBox_Input8 'must set a reference
        Dim asciicode As Integer = Asc(e.KeyChar)
        Dim tbstring As String
        Select Case asciicode
            Case 44, 46
                tbstring = tb1.Text
                If tbstring.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If tbstring.Length = 0 Then
                        tb1.AppendText("0.")
                        e.Handled = True
                    Else
                        tb1.AppendText(".")
                        e.Handled = True
                    End If
                End If
            Case 48
                tbstring = tb1.Text
                If tbstring.IndexOf("0") = 0 And tbstring.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select
        tb1 = Nothing
    End Sub
    Private Sub TextBox_Input8_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_Input8.KeyUp
        ' Same zero guard and division, using the PF material value. Only the label is rounded.
        If Val(Replace(TextBox_Input8.Text, ",", ".")) = 0 Then Exit Sub
        dMat_S_PF = Val(Replace(TextBox_Input8.Text, ",", "."))
        dPKC_Pzul_PF = dMat_Re_Rm_PF / dMat_S_PF
        Label_MatPF_pzul.Text = Math.Round(dPKC_Pzul_PF, 2).ToString
    End Sub
    Private Sub TextBox_Input8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Input8.Leave
        Dim tb1 As System.Windows.Forms.TextBox = TextBox_Input8 'must set a reference
        Dim dWert1 As Decimal
        'Plausicheck
        If Len(tb1.Text) = 0 Or Val(tb1.Text) = 0 Then
            tb1.Text = "0"
        ElseIf Mid(tb1.Text, 1, 1) = "." Then
            tb1.Text = "0" & tb1.Text
        ElseIf Len(tb1.Text) > 1 Then
            If Mid(tb1.Text, Len(tb1.Text), 1) = "." Then
                tb1.Text = Mid(tb1.Text, 1, Len(tb1.Text) - 1)
            End If
        End If
        dWert1 = Val(Replace(tb1.Text, ",", "."))
        tb1.Text = Replace(dWert1.ToString, ",", ".")
        tb1 = Nothing
        Input_Check()
    End Sub
#End Region

#End Region
End Class
