' Computes the load capacity of a shaft-and-hub connection, shows the results in a grid and draws
' a dimensioned picture. Berechnung is the entry point: it checks guard flags and Input_Check's
' error number, then works through wall heights, radii, angles, forces, pressures, safety factors
' and maximum torques, storing each in form fields. Fill_DG reads those fields to rebuild the grid
' and then calls GFX_Show, which reads label texts for the drawing. The two material buttons open
' the material dialog with a destination code and rerun Berechnung only when the dialog reports a
' change.
Partial Public Class frm_pkc_main
    Inherits System.Windows.Forms.Form

#Region "Berechnung"
    Private Sub Berechnung()

        ' Until startup loading has finished, nothing is computed, so results are never built from
        ' fields that are still being filled.
        If bStartLoadFinished = False Then
            Return
        End If

        If bExpired Then
            Return
        End If

        ' Input_Check reports problems through iPKC_ErrNr; any positive number stops the run, so
        ' the grid and picture keep the previous results.
        Input_Check()

        If iPKC_ErrNr > 0 Then
            Return
        End If

        ' Unless bSet_L2_Auto is set, the hub length is cut down to l2 when l2 is not larger; for
        ' example l2 = 30 and ltN = 40 gives ltN = 30.
        If bSet_L2_Auto = False Then
            If dPKC_l2 <= dPKC_ltN Then
                dPKC_ltN = dPKC_l2
            End If
        End If

        ' A zero hub length would divide PvorhN by zero and make the hub results infinite, so the
        ' run stops here.
        If dPKC_ltN = 0 Then
            Return
        End If

        ' Badezinn der Wellen oder Nabenzone:
        dPKC_Pzul_Wellenzone = dPKC_Pzul_Welle
        dPKC_Pzul_Nabenzone = dPKC_Pzul_Nabe
        If dPKC_Pzul_PF < dPKC_Pzul_Welle Then
            dPKC_Pzul_Wellenzone = dPKC_Pzul_PF
        End If
        If dPKC_Pzul_PF < dPKC_Pzul_Nabe Then
            dPKC_Pzul_Nabenzone = dPKC_Pzul_PF
        End If


        ' Berechnung der verbleibenden Wandstärke:
        dPKC_tW = dPKC_WT1 - (dPKC_dW / 2) + Math.Sqrt((dPKC_dW / 2) ^ 2 - (dPKC_b / 2) ^ 2) - dPKC_r1
        ' The hub band is what remains of h after the shaft band and two radii; for h = 6 this
        ' gives 6 - 2.839 - 0.4 = 2.761.
        dPKC_tN = dPKC_h - dPKC_tW - (2 * dPKC_r1)

        ' Berechnung des übertragbaren Drehmoments für Wellen und Nabenzone:
        dPKC_rW = Math.Sqrt((dPKC_dW / 2 - dPKC_WT1 + dPKC_r1 + (dPKC_tW / 2)) ^ 2 + (dPKC_b / 2) ^ 2)
        dPKC_rN = Math.Sqrt((dPKC_dW / 2 - dPKC_WT1 + dPKC_r1 + dPKC_tW + dPKC_tN / 2) ^ 2 + (dPKC_b / 2) ^ 2)

        ' zur Berechnung des Winkels
        dZwErg = (dPKC_b / 2) / dPKC_rW
        dPKC_alphaW = Math.Atan(dZwErg / (Math.Sqrt(-dZwErg * dZwErg + 1))) * 180 / Math.PI

        dZwErg = (dPKC_b / 2) / dPKC_rN
        dPKC_alphaN = Math.Atan(dZwErg / (Math.Sqrt(-dZwErg * dZwErg + 1))) * 180 / Math.PI

        ' Umfangskraft am Wellen und Nabenumfang:
        dPKC_FuW = 1000 * dPKC_Mt / dPKC_rW
        dPKC_FuN = 1000 * dPKC_Mt / dPKC_rN

        ' Normalkräfte an Wellen und Nabe
        dPKC_FnW = dPKC_FuW * Math.Cos(dPKC_alphaW * Math.PI / 180)
        dPKC_FnN = dPKC_FuN * Math.Cos(dPKC_alphaN * Math.PI / 180)

        ' Berechnung der flächenber. Pressungen PvW, PvN:
        dPKC_PvorhW = dPKC_FnW * dPKC_cB / dPKC_tW / dPKC_ltW / dPKC_AnzahlPF / dPKC_Tragfaktor
        dPKC_PvorhN = dPKC_FnN * dPKC_cB / dPKC_tN / dPKC_ltN / dPKC_AnzahlPF / dPKC_Tragfaktor

        ' Berechnung der vorhandenen Sicherheit zur Streckgrezflächenpressung für Wellen- und Nabe
        dPKC_SW = dPKC_Pzul_Wellenzone / dPKC_PvorhW
        dPKC_SN = dPKC_Pzul_Nabenzone / dPKC_PvorhN

        ' zulässiges Drehmomnet für Welle und Nabe


        dPKC_MtWmax = dPKC_Pzul_Wellenzone * dPKC_rW * dPKC_tW * dPKC_ltW * dPKC_AnzahlPF * dPKC_Tragfaktor / dPKC_cB / Math.Cos(dPKC_alphaW * Math.PI / 180) / 1000
        dPKC_MtNmax = dPKC_Pzul_Nabenzone * dPKC_rN * dPKC_tN * dPKC_ltN * dPKC_AnzahlPF * dPKC_Tragfaktor / dPKC_cB / Math.Cos(dPKC_alphaN * Math.PI / 180) / 1000

        ' Fill_DG and SB_Manager read the fields just set, and Input_Save runs only when every
        ' guard above has passed.
        Fill_DG()
        SB_Manager()


        Input_Save()

    End Sub


    ''' <summary>
    ''' Rebuilds the whole result grid on every call, then refreshes the material labels and the
    ''' drawing.
    ''' </summary>
    Private Sub Fill_DG()


        ' The grey selection colour keeps the automatic selection from standing out; a click on
        ' the grid switches it to LightSteelBlue until the next rebuild.
        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.FromArgb(224, 224, 224)

        Dim styleRed As New DataGridViewCellStyle()
        styleRed.BackColor = Color.Red
        styleRed.SelectionBackColor = Color.Red

        Dim styleGold As New DataGridViewCellStyle()
        styleGold.BackColor = Color.Gold
        styleGold.SelectionBackColor = Color.Gold


        With DataGridView1
            ' Setting ColumnCount to 0 throws away the old columns and rows, so the columns below
            ' are added fresh each time.
            .RowCount = 1
            .ColumnCount = 0
            .Refresh()


            ' Column headers come from sLX_Results entries 1 to 4; entry 4 serves as the header
            ' for both unit columns.
            .Columns.Add("Desc", sLX_Results(1))
            .Columns.Item("Desc").Width = 200
            .Columns.Item("Desc").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("R_W", sLX_Results(2))
            .Columns.Item("R_W").Width = 102
            .Columns.Item("R_W").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            .Columns.Add("U_W", sLX_Results(4))
            .Columns.Item("U_W").Width = 52
            .Columns.Item("U_W").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("R_N", sLX_Results(3))
            .Columns.Item("R_N").Width = 102
            .Columns.Item("R_N").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            .Columns.Add("U_N", sLX_Results(4))
            .Columns.Item("U_N").Width = 52
            .Columns.Item("U_N").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            ' Each value is rounded to iDec digits only while iDec is below 7, otherwise it is
            ' shown at full precision; with iDec = 2, 20.2847 is shown as "20.28".
            If iDec < 7 Then
                sPKC_PvorhW = Math.Round(dPKC_PvorhW, iDec).ToString
            Else
                sPKC_PvorhW = dPKC_PvorhW.ToString
            End If

            If iDec < 7 Then
                sPKC_PvorhN = Math.Round(dPKC_PvorhN, iDec).ToString
            Else
                sPKC_PvorhN = dPKC_PvorhN.ToString
            End If

            If iDec < 7 Then
                sPKC_Pzul_Welle = Math.Round(dPKC_Pzul_Wellenzone, iDec).ToString
            Else
                sPKC_Pzul_Welle = dPKC_Pzul_Wellenzone.ToString
            End If

            If iDec < 7 Then
                sPKC_Pzul_Nabe = Math.Round(dPKC_Pzul_Nabenzone, iDec).ToString
            Else
                sPKC_Pzul_Nabe = dPKC_Pzul_Nabenzone.ToString
            End If


            If iDec < 7 Then
                sPKC_SW = Math.Round(dPKC_SW, iDec).ToString
            Else
                sPKC_SW = dPKC_SW.ToString
            End If

            If iDec < 7 Then
                sPKC_SN = Math.Round(dPKC_SN, iDec).ToString
            Else
                sPKC_SN = dPKC_SN.ToString
            End If

            If iDec < 7 Then
                sPKC_ltW = Math.Round(dPKC_ltW, iDec).ToString
            Else
                sPKC_ltW = dPKC_ltW.ToString
            End If

            If iDec < 7 Then
                sPKC_ltN = Math.Round(dPKC_ltN, iDec).ToString
            Else
                sPKC_ltN = dPKC_ltN.ToString
            End If

            If iDec < 7 Then
                sPKC_tW = Math.Round(dPKC_tW, iDec).ToString
            Else
                sPKC_tW = dPKC_tW.ToString
            End If

            If iDec < 7 Then
                sPKC_tN = Math.Round(dPKC_tN, iDec).ToString
            Else
                sPKC_tN = dPKC_tN.ToString
            End If

            If iDec < 7 Then
                sPKC_rW = Math.Round(dPKC_rW, iDec).ToString
            Else
                sPKC_rW = dPKC_rW.ToString
            End If

            If iDec < 7 Then
                sPKC_rN = Math.Round(dPKC_rN, iDec).ToString
            Else
                sPKC_rN = dPKC_rN.ToString
            End If


            If iDec < 7 Then
                sPKC_FuW = Math.Round(dPKC_FuW, iDec).ToString
            Else
                sPKC_FuW = dPKC_FuW.ToString
            End If

            If iDec < 7 Then
                sPKC_FuN = Math.Round(dPKC_FuN, iDec).ToString
            Else
                sPKC_FuN = dPKC_FuN.ToString
            End If

            If iDec < 7 Then
                sPKC_alphaW = Math.Round(dPKC_alphaW, iDec).ToString
            Else
                sPKC_alphaW = dPKC_alphaW.ToString
            End If

            If iDec < 7 Then
                sPKC_alphaN = Math.Round(dPKC_alphaN, iDec).ToString
            Else
                sPKC_alphaN = dPKC_alphaN.ToString
            End If


            If iDec < 7 Then
                sPKC_FnW = Math.Round(dPKC_FnW, iDec).ToString
            Else
                sPKC_FnW = dPKC_FnW.ToString
            End If

            If iDec < 7 Then
                sPKC_FnN = Math.Round(dPKC_FnN, iDec).ToString
            Else
                sPKC_FnN = dPKC_FnN.ToString
            End If

            If iDec < 7 Then
                sPKC_MtWmax = Math.Round(dPKC_MtWmax, iDec).ToString
            Else
                sPKC_MtWmax = dPKC_MtWmax.ToString
            End If

            If iDec < 7 Then
                sPKC_MtNmax = Math.Round(dPKC_MtNmax, iDec).ToString
            Else
                sPKC_MtNmax = dPKC_MtNmax.ToString
            End If


            ' Rows are added in a fixed order, so the safety row is index 2, which the colouring
            ' below depends on.
            .Rows.Add(sLX_Results(5), sPKC_PvorhW, "N/mm²", sPKC_PvorhN, "N/mm²")
            .Rows.Add(sLX_Results(6), sPKC_Pzul_Welle, "N/mm²", sPKC_Pzul_Nabe, "N/mm²")
            .Rows.Add(sLX_Results(7), sPKC_SW, " ", sPKC_SN, " ")
            .Rows.Add(sLX_Results(8), sPKC_ltW, "mm", sPKC_ltN, "mm")
            .Rows.Add(sLX_Results(9), sPKC_tW, "mm", sPKC_tN, "mm")
            .Rows.Add(sLX_Results(10), sPKC_rW, "mm", sPKC_rN, "mm")
            .Rows.Add(sLX_Results(11), sPKC_FuW, "N", sPKC_FuN, "N")
            .Rows.Add(sLX_Results(12), sPKC_alphaW, "°", sPKC_alphaN, "°")
            .Rows.Add(sLX_Results(13), sPKC_FnW, "N", sPKC_FnN, "N")
            .Rows.Add(sLX_Results(14), sPKC_MtWmax, "Nm", sPKC_MtNmax, "Nm")


            ' Cell (1, 2) holds the shaft safety factor: below 1 it turns red, from 1 up to below
            ' 1.1 gold, from 1.1 up it keeps the default look. For example SW = 1.05 gives gold.
            ' Selecting the cell makes its style's SelectionBackColor visible, which matches its
            ' BackColor.
            If dPKC_SW < 1 Then
                .Item(1, 2).Selected = True
                .Item(1, 2).Style = styleRed
            ElseIf dPKC_SW < 1.1 Then
                .Item(1, 2).Selected = True
                .Item(1, 2).Style = styleGold
            End If

            ' Same bands for the hub safety factor in column 3.
            If dPKC_SN < 1 Then
                .Item(3, 2).Selected = True
                .Item(3, 2).Style = styleRed
            ElseIf dPKC_SN < 1.1 Then
                .Item(3, 2).Selected = True
                .Item(3, 2).Style = styleGold
            End If

        End With

        ' These labels show the raw material values, not the zone values after the PF limit that
        ' appear in the grid.
        Label_MatWelle_pzul.Text = Math.Round(dPKC_Pzul_Welle, 2).ToString
        Label_MatNabe_pzul.Text = Math.Round(dPKC_Pzul_Nabe, 2).ToString
        Label_MatPF_pzul.Text = Math.Round(dPKC_Pzul_PF, 2).ToString

        ' Labels in PictureBox:

        GFX_Show()

    End Sub


    ' remove focus 
    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click

        ' Fill_DG sets this colour back to grey on the next calculation.
        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
    End Sub

#End Region

#Region "Graphikfunktionen"
    ''' <summary>
    ''' Each call builds a fresh bitmap the size of PictureBox_Dim, draws the background image from
    ''' the gfx folder, writes label texts at fixed pixel positions and then swaps the result into
    ''' the picture box.
    ''' </summary>
    Public Sub GFX_Show()
        Dim bmpMain As Bitmap
        Dim bmp As Bitmap
        Dim gMain As Graphics
        Dim myFormat As StringFormat = New StringFormat
        myFormat.FormatFlags = System.Drawing.StringFormatFlags.DirectionVertical
        Dim iPosY As Integer
        Dim iPosX As Integer
        Dim sZwText As String
        Dim iLenString As Integer
        Dim fntText As New Font("Microsoft Sans Serif", 8.25), fntDim As New Font("Arial", 9), fntTol As New Font("Arial", 7)

        bmpMain = New System.Drawing.Bitmap(PictureBox_Dim.Width, PictureBox_Dim.Height, Imaging.PixelFormat.Format32bppArgb) 'buildup output bitmap
        gMain = Graphics.FromImage(bmpMain)

        gMain.Clear(Color.WhiteSmoke)

        bmp = New System.Drawing.Bitmap(Application.StartupPath + "/gfx/pkc01.bmp")
        gMain.DrawImage(bmp, 0, 0)
        bmp.Dispose()


        ' 1. Text
        sZwText = sLX_Results(2)
        gMain.DrawString(sZwText, fntText, Brushes.Black, 4, 5)

        sZwText = sLX_Results(3)
        gMain.DrawString(sZwText, fntText, Brushes.Black, 4, 130)


        ' ###################################
        ' - oben links Welle Wellendurchmesser
        sZwText = Label_Geo_WL1.Text
        ' Text width is estimated at 7 pixels per character, used both to centre the value and to
        ' place the tolerance after it; "25" gives 14, so the value starts at x = 96 and its
        ' tolerance at x = 111.
        iLenString = Len(sZwText) * 7
        ' Positionierung:
        iPosX = 103 - Int(iLenString / 2)
        iPosY = 102
        gMain.DrawString(sZwText, fntDim, Brushes.Blue, iPosX, iPosY)

        ' ###################################
        ' - oben links Welle Tolleranz Wellendurchmesser
        sZwText = Label_Geo_WL1_Tol.Text
        ' The tolerance uses the smaller font and sits one pixel higher, just past the estimated
        ' end of the value.
        gMain.DrawString(sZwText, fntTol, Brushes.Blue, iPosX + iLenString + 1, iPosY - 1)

        ' ###################################
        ' - oben links Welle - Abstand Wellenmitte Nasenoberseite
        sZwText = Label_Geo_WT1.Text
        iLenString = Len(sZwText) * 7
        ' Positionierung:
        iPosX = 253
        iPosY = 102
        gMain.DrawString(sZwText, fntDim, Brushes.Blue, iPosX, iPosY)

        ' ###################################
        ' - oben links Welle Tolleranz Abstand Wellenmitte Nasenoberseite
        sZwText = Label_Geo_WT1_Tol.Text
        gMain.DrawString(sZwText, fntTol, Brushes.Blue, iPosX + iLenString + 1, iPosY - 1)

        ' ###################################
        ' - unten links Nabe Abstand Nabenmitte Nasenoberseite
        sZwText = (dPKC_dW + dPKC_NT2).ToString
        iLenString = Len(sZwText) * 7
        ' Positionierung:
        iPosX = 165
        iPosY = 226
        gMain.DrawString(sZwText, fntDim, Brushes.Blue, iPosX, iPosY)

        ' ###################################
        ' - unten links Nabe Tolleranz Nabendurchmesser
        sZwText = Label_Geo_NT2_Tol.Text
        gMain.DrawString(sZwText, fntTol, Brushes.Blue, iPosX + iLenString + 1, iPosY - 1)

        ' After moving the origin to the bottom-right corner and rotating by 180°, a point (x, y)
        ' lands at (width - x, height - y); combined with vertical text, the strings below run
        ' bottom to top.
        gMain.TranslateTransform(PictureBox_Dim.Width, PictureBox_Dim.Height)
        gMain.RotateTransform(180)


        ' ###################################
        ' - unten rechts Nabe Nasenlänge - PFB Stichmass
        sZwText = Label_Geo_PFB.Text
        iLenString = Len(sZwText) * 7
        'Positionierung
        iPosX = 198
        ' The variable named iPosX is used here as the y coordinate, so the text sits 26 px from
        ' the right edge and 198 px from the bottom.
        gMain.DrawString(sZwText, fntDim, Brushes.Blue, 26, iPosX, myFormat)

        ' ###################################
        ' - unten rechts Nabe  - PFB Index
        sZwText = "P9"
        ' The fixed "P9" index follows the value along the text direction, 2 px past its estimated
        ' length.
        gMain.DrawString(sZwText, fntTol, Brushes.Blue, 29, iPosX + iLenString + 2, myFormat)


        ' ######################
        ' - unten rechts Nabe Nasenlänge - PFB Stichmass
        sZwText = Label_Geo_PFB.Text
        iLenString = Len(sZwText) * 7
        'Positionierung
        iPosX = 83
        ' The same PFB value is drawn a second time, at 108 px from the right and 83 px from the
        ' bottom.
        gMain.DrawString(sZwText, fntDim, Brushes.Blue, 108, iPosX, myFormat)

        ' ###################################
        ' - unten rechts Nabe  - PFB Index
        sZwText = "P9"
        gMain.DrawString(sZwText, fntTol, Brushes.Blue, 111, iPosX + iLenString + 2, myFormat)

        gMain.Dispose()
        fntText.Dispose() : fntDim.Dispose() : fntTol.Dispose() : myFormat.Dispose()
        ' The drawing before this one is released as it is replaced.
        If PictureBox_Dim.Image IsNot Nothing Then PictureBox_Dim.Image.Dispose()
        PictureBox_Dim.Image = bmpMain

    End Sub

    ''' <summary>
    ''' Draws the forces background image and a title from sLX_Results(15) into PictureBox_Forces,
    ''' sized from PictureBox_Dim's dimensions, and disposes the image it replaces.
    ''' </summary>
    Public Sub GFX_Forces_Show()
        Dim bmpMain As Bitmap
        Dim bmp As Bitmap
        Dim gMain As Graphics

        bmpMain = New System.Drawing.Bitmap(PictureBox_Dim.Width, PictureBox_Dim.Height, Imaging.PixelFormat.Format32bppArgb) 'buildup output bitmap
        gMain = Graphics.FromImage(bmpMain)

        gMain.Clear(Color.WhiteSmoke)

        bmp = New System.Drawing.Bitmap(Application.StartupPath + "/gfx/pkc_forces.bmp")
        gMain.DrawImage(bmp, 0, 0)
        bmp.Dispose()

        ' 1. Text
        Dim sZwText As String
        sZwText = sLX_Results(15)
        Dim fntText As New Font("Microsoft Sans Serif", 8.25)
        gMain.DrawString(sZwText, fntText, Brushes.Black, 4, 5)
        gMain.Dispose()
        fntText.Dispose()

        If PictureBox_Forces.Image IsNot Nothing Then PictureBox_Forces.Image.Dispose()
        PictureBox_Forces.Image = bmpMain

    End Sub
#End Region

    Private Sub btn_MatWelle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_MatWelle.Click
        ' The material dialog receives the shaft diameter as its base thickness and destination 1;
        ' bUserMat is set when the shaft material index is 0.
        dMat_Basisdicke = dPKC_dW

        iMat_Destination = 1
        bUserMat = False
        If iMat_Index_Welle = 0 Then
            bUserMat = True
        End If
        frm_pkc_materials.ShowDialog()
        ' Mat_Actualize runs before Berechnung so the new calculation uses the material values
        ' just chosen; if nothing changed, the old results stay.
        If bMatChanged Then
            Mat_Actualize()
            btn_Calc.Focus()
            Berechnung()
        End If
    End Sub

    Private Sub btn_MatNabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_MatNabe.Click
        ' While bShareware is set, the hub material cannot be changed and only a message from
        ' sLX_MSG(99, …) is shown.
        If bShareware Then
            MsgBox(sLX_MSG(99, 2), MsgBoxStyle.Exclamation, sLX_MSG(99, 1))
            Return
        End If

        dMat_Basisdicke = dPKC_dW
        ' Destination 2 marks the hub; the rest follows the shaft button, including the shaft
        ' diameter used as base thickness.
        iMat_Destination = 2
        bUserMat = False
        If iMat_Index_Nabe = 0 Then
            bUserMat = True
        End If
        frm_pkc_materials.ShowDialog()
        If bMatChanged Then
            Mat_Actualize()
            btn_Calc.Focus()
            Berechnung()
        End If

    End Sub

End Class
