' Gathers the current calculation into outputs and reacts to two buttons on the main form. Copying
' builds a tab-separated text of the project description, inputs, geometry, the three materials
' and a ten-row result grid, then puts it on the clipboard. Printing and preview both go through
' PrintDocument1. Shared form-level fields carry state: bShareware and bExpired gate features, and
' the materials dialog receives its settings through fields set beforehand. It reports back
' through bMatChanged, after which materials are refreshed and the calculation is run again.
Imports System.Math

Partial Public Class frm_pkc_main
    Inherits System.Windows.Forms.Form

    Private Sub btn_MatPF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_MatPF.Click

        ' In the shareware build the materials dialog never opens; a localized message is shown
        ' and the handler returns.
        If bShareware Then
            MsgBox(sLX_MSG(99, 2), MsgBoxStyle.Exclamation, sLX_MSG(99, 1)) 'Funktion nicht verfügbar
            Exit Sub
        End If

        ' The dialog takes its context from shared fields, not parameters, so these must be
        ' assigned before ShowDialog: the base thickness from dPKC_h, destination 3, and bUserMat.
        dMat_Basisdicke = dPKC_h
        iMat_Destination = 3
        bUserMat = False
        ' bUserMat is reset to False on each click and becomes True only when the current index
        ' for this material is 0.
        If iMat_Index_PF = 0 Then bUserMat = True

        frm_pkc_materials.ShowDialog()

        ' Nothing is recalculated unless the dialog set bMatChanged; otherwise the earlier results
        ' stay on screen.
        If bMatChanged Then
            Mat_Actualize()
            btn_Calc.Focus()
            Berechnung()
        End If
    End Sub
    Private Sub btn_Info_cB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Info_cB.Click
        ' iInfoScreen is set before the modal info center opens, and the value 1 is the one this
        ' button passes.
        iInfoScreen = 1
        frm_basic_infocenter.ShowDialog()
    End Sub
    Private Sub PKC_Copy()

        ' When bExpired is set, the method returns before the clipboard is touched and no message
        ' is shown.
        If bExpired Then Exit Sub

        Dim sCombine As String = ""

        sCombine = sLX_PrintProject(1) & vbNewLine & vbNewLine
        sCombine = sCombine & sLX_PDescr(1) & vbNewLine

        ' Blank entries are written back into sPDescr as "-", so the array itself changes. The
        ' sixth entry (index 5) also has its line feed characters removed.
        For i = 0 To 5
            If sPDescr(i) = "" Then sPDescr(i) = "-"
            If i = 5 Then sPDescr(i) = Replace(sPDescr(i), vbLf, "")
            sCombine = sCombine & sLX_PDescr(i + 2) & vbTab & Trim(sPDescr(i)) & vbNewLine
        Next
        sCombine = sCombine & vbNewLine
        sCombine = sCombine & Trim(Label_HeadInput.Text) & vbNewLine
        ' Decimal points become commas in the copied text only, e.g. "12.5" is copied as "12,5";
        ' the text box keeps its own text.
        sCombine = sCombine & Trim(Label_Input1.Text) & vbTab & Replace(Trim(TextBox_Input1.Text), ".", ",") & vbTab & "Nm" & vbNewLine
        sCombine = sCombine & Trim(Label_Input2.Text) & vbTab & Replace(Trim(TextBox_Input2.Text), ".", ",") & vbTab & "mm" & vbNewLine
        sCombine = sCombine & Trim(Label_Input3.Text) & vbTab & Replace(Trim(TextBox_Input3.Text), ".", ",") & vbNewLine
        ' Each label is chosen by offsetting the index with the radio-button state, e.g. iRB_PFAnz
        ' = 1 picks sLX_InputLabel(4).
        sCombine = sCombine & sLX_InputLabel(3 + iRB_PFAnz) & vbNewLine
        sCombine = sCombine & sLX_InputLabel(5 + iRB_PFForm) & vbNewLine
        sCombine = sCombine & sLX_InputLabel(7 + iRB_PFDINBl) & vbNewLine

        sCombine = sCombine & vbNewLine
        sCombine = sCombine & sLX_PrintProject(7) & vbNewLine
        sCombine = sCombine & sLX_PrintProject(8) & vbTab & Trim(ToolStripStatusLabel_PF.Text) & vbNewLine
        sCombine = sCombine & Label_Geo1.Text & vbTab & Label_Geo_PFB.Text & vbTab & "mm" & vbNewLine
        sCombine = sCombine & Label_Geo2.Text & vbTab & Label_Geo_PFH.Text & vbTab & "mm" & vbNewLine
        ' This length comes from dPKC_PFL.ToString, not from a label, so it follows the current
        ' culture's number format.
        sCombine = sCombine & Label_Geo4.Text & vbTab & dPKC_PFL.ToString & vbTab & "mm" & vbNewLine
        sCombine = sCombine & Label_Geo3.Text & vbTab & Label_Geo_PFR1.Text & vbTab & "mm" & vbNewLine
        sCombine = sCombine & Label_Geo5.Text & vbTab & Label_Geo_WT1.Text & vbTab & "mm (" & Label_Geo_WT1_Tol.Text & " mm)" & vbNewLine
        sCombine = sCombine & Label_Geo6.Text & vbTab & Label_Geo_WL1.Text & vbTab & "mm (" & Label_Geo_WL1_Tol.Text & " mm )" & vbNewLine
        sCombine = sCombine & Label_Geo7.Text & vbTab & Label_Geo_NT2.Text & vbTab & "mm (" & Label_Geo_NT2_Tol.Text & " mm)" & vbNewLine
        sCombine = sCombine & Label_Geo8.Text & vbTab & TextBox_Input5.Text & vbTab & "mm" & vbNewLine

        sCombine = sCombine & vbNewLine
        sCombine = sCombine & Trim(Label_HeadMat.Text) & vbNewLine

        sCombine = sCombine & sLX_PrintProject(9) & vbNewLine
        sCombine = sCombine & sLX_PrintProject(12) & vbTab & Label_MatWelle1.Text & vbTab & Label_MatWelle2.Text & vbNewLine
        sCombine = sCombine & sLX_PrintProject(13) & vbTab & Label_MatWelle3.Text & vbNewLine
        sCombine = sCombine & sLX_Mat_Header_Label(6) & vbTab & TextBox_Input6.Text & vbNewLine
        sCombine = sCombine & sLX_PrintProject(14) & vbTab & Label_MatWelle_pzul.Text & vbTab & "N/mm²" & vbNewLine

        sCombine = sCombine & sLX_PrintProject(10) & vbNewLine
        sCombine = sCombine & sLX_PrintProject(12) & vbTab & Label_MatNabe1.Text & vbTab & Label_MatNabe2.Text & vbNewLine
        sCombine = sCombine & sLX_PrintProject(13) & vbTab & Label_MatNabe3.Text & vbNewLine
        sCombine = sCombine & sLX_Mat_Header_Label(6) & vbTab & TextBox_Input7.Text & vbNewLine
        sCombine = sCombine & sLX_PrintProject(14) & vbTab & Label_MatNabe_pzul.Text & vbTab & "N/mm²" & vbNewLine

        sCombine = sCombine & sLX_PrintProject(11) & vbNewLine
        sCombine = sCombine & sLX_PrintProject(12) & vbTab & Label_MatPF1.Text & vbTab & Label_MatPF2.Text & vbNewLine
        sCombine = sCombine & sLX_PrintProject(13) & vbTab & Label_MatPF3.Text & vbNewLine
        sCombine = sCombine & sLX_Mat_Header_Label(6) & vbTab & TextBox_Input8.Text & vbNewLine
        sCombine = sCombine & sLX_PrintProject(14) & vbTab & Label_MatPF_pzul.Text & vbTab & "N/mm²" & vbNewLine

        sCombine = sCombine & vbNewLine
        sCombine = sCombine & Trim(Label_HeadResults.Text) & vbTab & sLX_Results(2) & vbTab & vbTab & sLX_Results(3) & vbNewLine

        ' Reads rows 0 to 9 and cells 0 to 4, so the grid must hold at least ten rows with five
        ' cells each.
        For i = 0 To 9
            sCombine = sCombine & DataGridView1.Rows(i).Cells(0).Value & ":" & vbTab & DataGridView1.Rows(i).Cells(1).Value & vbTab & DataGridView1.Rows(i).Cells(2).Value & vbTab
            sCombine = sCombine & DataGridView1.Rows(i).Cells(3).Value & vbTab & DataGridView1.Rows(i).Cells(4).Value & vbNewLine
        Next
        sCombine = sCombine & vbNewLine

        ' The old clipboard content is cleared, then the summary is placed on it as plain text
        ' only.
        Clipboard.Clear()
        Clipboard.SetData(DataFormats.Text, sCombine)

        MsgBox(sLX_MSG(53, 2), MsgBoxStyle.Information, sLX_MSG(53, 1)) 'Daten wurden in die Zwischenablage kopiert. Eine Übernahme in andere Programme kann über das Clipboard erfolgen.

    End Sub

    Private Sub PKC_Print()

        ' Like copying, printing does nothing once bExpired is set.
        If bExpired Then Exit Sub

        With PrintDialog1
            ' With page ranges, print-to-file, selection and current page disabled, the dialog
            ' offers only printer choice and whole-document printing.
            .AllowSomePages = False
            .AllowPrintToFile = False
            .AllowSelection = False
            .AllowCurrentPage = False
            If .ShowDialog = DialogResult.OK Then
                ' PrintDocument1 is attached only after the user confirms; cancelling prints
                ' nothing.
                .Document = PrintDocument1
                ' Mono's print preview leaves its own controller on the document: print to the printer.
                PrintDocument1.PrintController = New Printing.StandardPrintController
                PrintDocument1.Print()
            End If
        End With

    End Sub
    'Vorschau des Ausdrucks anzeigen
    Private Sub PKC_PrintPreview()
        ' The preview renders the same PrintDocument1 that PKC_Print sends to the printer, so both
        ' show the same output.
        With PrintPreviewDialog1
            .AutoSizeMode = Windows.Forms.AutoSizeMode.GrowOnly
            .Document = PrintDocument1
            ' The dialog's result is ignored, so closing the preview has no further effect.
            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
            End If
        End With
    End Sub

End Class
