Imports System.Math


Partial Public Class frm_pkc_main
    Inherits System.Windows.Forms.Form

    Private Sub Input_Show()

        ' --------------------------------------------------------------
        ' Werte der Input-Variablen in die Eingabefelder übernehmen
        ' --------------------------------------------------------------
        TextBox_Input1.Text = sInput(1)
        TextBox_Input2.Text = sInput(2)
        TextBox_Input3.Text = sInput(3)

        ' Values other than 1 and 2 leave the radio buttons as they were.
        iRB_PFAnz = Val(sInput(4))
        Select Case iRB_PFAnz
            Case 1
                RadioButton_PF1x.Checked = True
            Case 2
                RadioButton_PF2x.Checked = True
        End Select

        iRB_PFForm = Val(sInput(5))
        Select Case iRB_PFForm
            Case 1
                RadioButton_PFA.Checked = True
            Case 2
                RadioButton_PFB.Checked = True
        End Select

        iRB_PFDINBl = Val(sInput(6))
        Select Case iRB_PFDINBl
            Case 1
                RadioButton_PFB1.Checked = True
            Case 2
                RadioButton_PFB2.Checked = True
            Case 3
                RadioButton_PFB3.Checked = True
        End Select

        ' Alte Passfederlänge vor der Ermittlung der nächsten Passfederlänge
        dPFL_Old = Val(sInput(8))

        ' Must run after dPFL_Old and iRB_PFDINBl are restored above. It looks up the table row
        ' for dW and reselects the saved length if that length is still in the row's range.
        Fill_ComboBox_Geo_PFL()

        ' RadionButton PFL-AUTO otione PFL-FREI 
        iRB_PFL = Val(sInput(7))
        Select Case iRB_PFL
            Case 1
                RadioButton_PFL_DIN.Checked = True
            Case 2
                RadioButton_PFL_frei.Checked = True
        End Select
        ' PFL für freie Eingabe
        TextBox_Input4.Text = sInput(9)

        ' l2 
        CheckBox_L2_free.Checked = bSet_L2_Auto
        ' In automatic mode the l2 field is locked and PF_GeoShow fills it, so sInput(10) is
        ' ignored.
        Select Case bSet_L2_Auto
            Case False
                TextBox_Input5.Enabled = True
                TextBox_Input5.BackColor = Color.WhiteSmoke
                TextBox_Input5.Text = sInput(10)
            Case True
                TextBox_Input5.Enabled = False
                TextBox_Input5.BackColor = Color.FromArgb(224, 224, 224)
                bSet_L2_Auto = True
                PF_GeoShow()
        End Select

        '---------------------------
        ' Materialdaten aufbereiten
        '---------------------------
        Mat_Actualize()

    End Sub


    Private Sub Mat_Actualize()

        ' --------------
        ' Materialdaten
        ' --------------

        ' Zugriff mit array sMat

        ' ++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        ' ++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        ' Materialdaten Welle
        If iMat_Index_Welle = 0 Then
            ' Eingabefeld für den User zur Eingabe frei geben
            Label_MatWelle1.Text = sUserMat_Welle(1)
            Label_MatWelle2.Text = sUserMat_Welle(2)
            Label_MatWelle3.Text = sUserMat_Welle(3)

        Else
            ' Werte aus array bestücken
            Label_MatWelle1.Text = sMat(iMat_Index_Welle, 2)
            Label_MatWelle2.Text = sMat(iMat_Index_Welle, 3)
            Label_MatWelle3.Text = sMat(iMat_Index_Welle, 4)

        End If

        ' Mindestsicherheit
        TextBox_Input6.Text = Replace(dMat_S_Welle.ToString, ",", ".")
        ' The text above swaps ',' for '.' because Val reads only '.' as a decimal point;
        ' Input_Check parses the field back with Val. Example: Re/Rm 355 and S 1.5 give 236.67
        ' after rounding.
        dPKC_Pzul_Welle = dMat_Re_Rm_Welle / dMat_S_Welle
        Label_MatWelle_pzul.Text = Round(dPKC_Pzul_Welle, 2).ToString


        ' ++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        ' ++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        ' Materialdaten Nabe
        If iMat_Index_Nabe = 0 Then
            ' Eingabefeld für den User zur Eingabe freigeben
            Label_MatNabe1.Text = sUserMat_Nabe(1)
            Label_MatNabe2.Text = sUserMat_Nabe(2)
            Label_MatNabe3.Text = sUserMat_Nabe(3)

        Else
            ' Werte aus array bestücken
            Label_MatNabe1.Text = sMat(iMat_Index_Nabe, 2)
            Label_MatNabe2.Text = sMat(iMat_Index_Nabe, 3)
            Label_MatNabe3.Text = sMat(iMat_Index_Nabe, 4)

        End If

        ' Mindestsicherheit
        TextBox_Input7.Text = Replace(dMat_S_Nabe.ToString, ",", ".")
        dPKC_Pzul_Nabe = dMat_Re_Rm_Nabe / dMat_S_Nabe
        Label_MatNabe_pzul.Text = Round(dPKC_Pzul_Nabe, 2).ToString


        ' ++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        ' ++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        ' Materialdaten Passfeder
        If iMat_Index_PF = 0 Then
            ' Eingabefeld für den User zur Eingabe freigeben
            Label_MatPF1.Text = sUserMat_PF(1)
            Label_MatPF2.Text = sUserMat_PF(2)
            Label_MatPF3.Text = sUserMat_PF(3)

        Else
            ' Werte aus array bestücken
            Label_MatPF1.Text = sMat(iMat_Index_PF, 2)
            Label_MatPF2.Text = sMat(iMat_Index_PF, 3)
            Label_MatPF3.Text = sMat(iMat_Index_PF, 4)

        End If

        ' Mindestsicherheit
        TextBox_Input8.Text = Replace(dMat_S_PF.ToString, ",", ".")

        dPKC_Pzul_PF = dMat_Re_Rm_PF / dMat_S_PF
        ' Every material refresh ends with a full recalculation, so callers need not call
        ' Berechnung afterwards.
        Label_MatPF_pzul.Text = Round(dPKC_Pzul_PF, 2).ToString


        ' -------------------------------------------------------
        ' dann gleich rechnen
        '--------------------------------------------------------
        Berechnung()

    End Sub


    ''' <summary>
    ''' The slot numbers must match those read in Input_Show: 1 to 10 are joint data, 11 to 16
    ''' shaft, 17 to 22 hub, and 23 to 28 key material.
    ''' </summary>
    Private Sub Input_Save()

        ' --------------------------------------------------------------
        ' die aktuellen Eingabewerte sichern (in Inputvariablen kopieren)
        ' ---------------------------------------------------------------
        sInput(1) = TextBox_Input1.Text
        sInput(2) = TextBox_Input2.Text
        sInput(3) = TextBox_Input3.Text
        sInput(4) = iRB_PFAnz.ToString
        sInput(5) = iRB_PFForm.ToString
        sInput(6) = iRB_PFDINBl.ToString
        sInput(7) = iRB_PFL.ToString
        ' The displayed length is saved so that Input_Show can restore it as dPFL_Old and reselect
        ' it in the list.
        sInput(8) = Label_Geo_PFL.Text
        sInput(9) = TextBox_Input4.Text
        sInput(10) = TextBox_Input5.Text

        ' Material
        ' Welle
        sInput(11) = iMat_Index_Welle.ToString
        sInput(12) = Label_MatWelle1.Text
        sInput(13) = Label_MatWelle2.Text
        sInput(14) = Label_MatWelle3.Text
        sInput(15) = dMat_Re_Rm_Welle.ToString
        sInput(16) = TextBox_Input6.Text

        ' Nabe
        sInput(17) = iMat_Index_Nabe.ToString
        sInput(18) = Label_MatNabe1.Text
        sInput(19) = Label_MatNabe2.Text
        sInput(20) = Label_MatNabe3.Text
        sInput(21) = dMat_Re_Rm_Nabe.ToString
        sInput(22) = TextBox_Input7.Text

        ' Passfeder
        sInput(23) = iMat_Index_PF.ToString
        sInput(24) = Label_MatPF1.Text
        sInput(25) = Label_MatPF2.Text
        sInput(26) = Label_MatPF3.Text
        sInput(27) = dMat_Re_Rm_PF.ToString
        sInput(28) = TextBox_Input8.Text

    End Sub


    ''' <summary>
    ''' Sets iPF_DimIndex to the table row of the selected block that holds the current shaft
    ''' diameter.
    ''' </summary>
    Public Sub Check_dW()

        ' --------------------------------------------------------------------------------
        dPKC_dW = Val(Replace(TextBox_Input2.Text, ",", "."))

        ' Bestimmung des Passfeldesatzes nach Wellendurchmesser
        ' wegen PF-Dimensionen: dPF_Dim(,)
        iPF_DimIndex = 0
        Select Case iRB_PFDINBl
            Case 1  'DIN-Block I
                ' When dW is at or below the lower diameter of the first row, the geometry is
                ' zeroed and iPF_DimIndex stays 0, the unfilled row of zeros.
                If dPKC_dW <= dPF_Dim1(1, 1) Then
                    Geo_Clear()  'Passfederdimensionen löschen, da Durchmesser dw kleiner als befugter Durchmesser
                    Exit Sub
                End If

            Case 2 'DIN-Block II
                If dPKC_dW <= dPF_Dim2(1, 1) Then
                    Geo_Clear()
                    Exit Sub
                End If

            Case 3 'DIN-Block III
                If dPKC_dW <= dPF_Dim3(1, 1) Then
                    Geo_Clear()
                    Exit Sub
                End If

        End Select


        '+++++++++++++++++++++++++++++++++++++++++
        ' Suche nach Wellendurchmesser im PFD-Feld
        '+++++++++++++++++++++++++++++++++++++++++

        iPF_DimIndex = 1
        ' Picks the first row whose upper diameter (column 2) is at or above dW, so each range
        ' includes its upper bound. With upper bounds 10, 12 and 17, dW = 12 gives row 2 and dW =
        ' 12.5 gives row 3. If dW is above every row, the index ends at the last row, whose
        ' diameter Input_Check writes back with error 3.
        Select Case iRB_PFDINBl
            Case 1  'DIN-Block I
                Do While iPF_DimIndex < iPF_Dim1_Anz
                    If dPKC_dW <= dPF_Dim1(iPF_DimIndex, 2) Then
                        Exit Do
                    End If
                    iPF_DimIndex = iPF_DimIndex + 1
                Loop

            Case 2 'DIN-Block II
                Do While iPF_DimIndex < iPF_Dim2_Anz
                    If dPKC_dW <= dPF_Dim2(iPF_DimIndex, 2) Then
                        Exit Do
                    End If
                    iPF_DimIndex = iPF_DimIndex + 1
                Loop

            Case 3 'DIN-Block III
                Do While iPF_DimIndex < iPF_Dim3_Anz
                    If dPKC_dW <= dPF_Dim3(iPF_DimIndex, 2) Then
                        Exit Do
                    End If
                    iPF_DimIndex = iPF_DimIndex + 1
                Loop

        End Select


    End Sub


    ''' <summary>
    ''' Zeros are what Input_Check reads back from these labels. A zero length label triggers a
    ''' refill of the list in DIN mode.
    ''' </summary>
    Private Sub Geo_Clear()

        ' ------------------------
        ' Bemaßungen kennzeichnen
        ' ------------------------

        'b
        Label_Geo_PFB.Text = "0"

        'h
        Label_Geo_PFH.Text = "0"

        'r1
        Label_Geo_PFR1.Text = "0"

        'alle PFLängen aus der ComboBox löschen
        ComboBox_Geo_PFL.Items.Clear()

        'PFL
        Label_Geo_PFL.Text = "0"

        't1
        Label_Geo_WT1.Text = "0"
        Label_Geo_WT1_Tol.Text = "0"

        'l1
        Label_Geo_WL1.Text = "0"
        Label_Geo_WL1_Tol.Text = "0"

    End Sub


    ''' <summary>
    ''' Fills the length list with only the lengths of the matching table row, so adjacent rows do
    ''' not list the same length twice.
    ''' </summary>
    Private Sub Fill_ComboBox_Geo_PFL()
        ' --------------------------------------------------------------------------------
        ' Label_Geo_PFL mit Werten aus PFD-array befüllen
        ' Combobox mit allen PFL befüllen für Geofenster und mit Auswahl der bestmöglichen PFL aus array dPFL_Field
        ' --------------------------------------------------------------------------------

        Dim iPFL_Old As Integer         ' Startzeiger für dPFL-FIELD alte PF-Länge
        Dim iPFL_New As Integer         ' Startzeiger für dPFL-Field

        Dim iPoint As Integer           ' Zeiger

        Dim dPFL_Start As Decimal       ' kleinste PF-Länge des Bereichs
        Dim dPFL_End As Decimal         ' größte PF-Länge des Bereichs

        ' --------------------------------------------------------------------------------
        ' Bestimmung der nächsten zulässigen Passfederlänge aus den PFD-Daten
        ' Band enthält die zulässigen Passfederlänge für den ersten Datensatz, in dem dw zutrifft.
        ' --------------------------------------------------------------------------------

        ' Check der vorkommenden dW-Werte
        Check_dW()
        ' Below the table Check_dW cleared the list, and it stays empty.
        If iPF_DimIndex = 0 Then Exit Sub

        ' Check_dW has already run. With 0 it matched no block and left iPF_DimIndex at 1.
        If iRB_PFDINBl = 0 Then iRB_PFDINBl = 1

        ' Geonfenster
        ' nur bis zur nächsthöheren Bereichstufe anbieten  --> vermeidung der Mehrfachnennung einer PFL

        Select Case iRB_PFDINBl
            Case 1
                dPFL_Start = dPF_Dim1(iPF_DimIndex, 10)
                dPFL_End = dPF_Dim1(iPF_DimIndex, 11)
            Case 2
                dPFL_Start = dPF_Dim2(iPF_DimIndex, 10)
                dPFL_End = dPF_Dim2(iPF_DimIndex, 11)
            Case 3
                dPFL_Start = dPF_Dim3(iPF_DimIndex, 10)
                dPFL_End = dPF_Dim3(iPF_DimIndex, 11)
        End Select

        ' Ermittlung des Startzeiger aus dPFL_FIELD
        For iPoint = 0 To iPFL_Field_Anz
            If dPFL_Start = dPFL_Field(iPoint, 1) Then Exit For
        Next iPoint
        iPFL_Old = iPoint

        ' Ermittlung des Endzeigers aus dPFL_FIELD ausgehend vom Startzeiger
        For iPoint = iPFL_Old To iPFL_Field_Anz
            If dPFL_End = dPFL_Field(iPoint, 1) Then Exit For
        Next iPoint
        iPFL_New = iPoint

        ' -----------------------------
        ' ComboBoxBefüllung
        ' -----------------------------
        bPFL_Old = False
        With ComboBox_Geo_PFL
            .Items.Clear()
            ' nur bis zur nächsthöheren Bereichstufe anbieten  --> vermeidung der Mehrfachnennung einer PFL
            For iPoint = iPFL_Old To iPFL_New
                .Items.Add(dPFL_Field(iPoint, 1))
                ' Records whether the previous length lies inside the new range. If it does, a
                ' change of diameter keeps the user's length; otherwise the shortest length of the
                ' range is selected.
                If dPFL_Old = dPFL_Field(iPoint, 1) Then bPFL_Old = True
            Next iPoint

            ' alte PFL ist in der Liste enthalten
            If bPFL_Old = True Then
                ' A change of selection raises SelectedIndexChanged, which copies the length to
                ' Label_Geo_PFL and dPFL_Old and runs Berechnung.
                .SelectedItem = dPFL_Old
            Else
                .SelectedItem = dPFL_Field(iPFL_Old, 1)
            End If
            .Refresh()
        End With

        ' Geometriebemaßungen
        '--------------------
        Call PF_GeoShow()

    End Sub


    ''' <summary>
    ''' The label text is read as the key length in DIN mode and saved in sInput(8).
    ''' </summary>
    Private Sub ComboBox_Geo_PFL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Geo_PFL.SelectedIndexChanged

        Label_Geo_PFL.Text = ComboBox_Geo_PFL.SelectedItem
        dPFL_Old = Val(ComboBox_Geo_PFL.SelectedItem)

        ' ComboBox Änderungen ausgeben
        PF_GeoShow()

        Call Berechnung()

    End Sub


    Private Sub btn_Calc_Click(sender As Object, e As EventArgs) Handles btn_Calc.Click
        Berechnung()
    End Sub


    Private Sub Input_Check()
        Dim sVar As String

        ' Events raised while the form is still loading must not raise message boxes, so the check
        ' does nothing until loading has finished.
        If bStartLoadFinished = False Then Exit Sub


        '-----------------------------------------------------
        'Unzulässige Randbedingungen, Wertebereiche, ...
        '-----------------------------------------------------
        iPKC_ErrNr = 0

        ' Wert Mt kann nicht 0 sein
        dPKC_Mt = Val(Trim(Replace(TextBox_Input1.Text, ",", ".")))

        ' Val stops at the first character it cannot read, so a comma would end the number ("22,5"
        ' would give 22); like Mt and the label values, each field swaps the comma first.
        dPKC_dW = Val(Trim(Replace(TextBox_Input2.Text, ",", ".")))

        dPKC_cB = Val(Trim(Replace(TextBox_Input3.Text, ",", ".")))

        dPKC_l2 = Val(Trim(Replace(TextBox_Input5.Text, ",", ".")))

        dMat_S_Welle = Val(Trim(Replace(TextBox_Input6.Text, ",", ".")))

        dMat_S_Nabe = Val(Trim(Replace(TextBox_Input7.Text, ",", ".")))

        dMat_S_PF = Val(Trim(Replace(TextBox_Input8.Text, ",", ".")))

        dPKC_b = Val(Trim(Replace(Label_Geo_PFB.Text, ",", ".")))

        dPKC_h = Val(Trim(Replace(Label_Geo_PFH.Text, ",", ".")))

        dPKC_r1 = Val(Trim(Replace(Label_Geo_PFR1.Text, ",", ".")))

        dPKC_WT1 = Val(Trim(Replace(Label_Geo_WT1.Text, ",", ".")))

        dPKC_WL1 = Val(Trim(Replace(Label_Geo_WL1.Text, ",", ".")))

        dPKC_NT2 = Val(Trim(Replace(Label_Geo_NT2.Text, ",", ".")))

        'Aktuelle Auswahl der aktuellen PF-Dimensionen aus dem array
        '------------------------------------------------------------

        ' Mt
        If dPKC_Mt = 0 Then iPKC_ErrNr = 1 : GoTo check_exit

        ' if mit Abbruch bei Auswahlfehler
        Select Case iRB_PFDINBl
            Case 1  'DIN-Block I
                ' Same bounds as in Check_dW, plus the upper limit of the last row of the selected
                ' block.
                If dPKC_dW <= dPF_Dim1(1, 1) Then
                    iPKC_ErrNr = 2
                    GoTo check_exit
                End If
                If dPKC_dW > dPF_Dim1(iPF_Dim1_Anz, 2) Then
                    iPKC_ErrNr = 3
                    GoTo check_exit
                End If
            Case 2 'DIN-Block II
                If dPKC_dW <= dPF_Dim2(1, 1) Then
                    iPKC_ErrNr = 2
                    GoTo check_exit
                End If
                If dPKC_dW > dPF_Dim2(iPF_Dim2_Anz, 2) Then
                    iPKC_ErrNr = 3
                    GoTo check_exit
                End If
            Case 3  'DIN-Block III
                If dPKC_dW <= dPF_Dim3(1, 1) Then
                    iPKC_ErrNr = 2
                    GoTo check_exit
                End If
                If dPKC_dW > dPF_Dim3(iPF_Dim3_Anz, 2) Then
                    iPKC_ErrNr = 3
                    GoTo check_exit
                End If
        End Select
        If dPKC_cB < 1 Then iPKC_ErrNr = 4 : GoTo check_exit


        ' P-Felder
        If iRB_PFL = 1 And Val(Replace(Label_Geo_PFL.Text, ",", ".")) = 0 Then
            ' In DIN length mode a zero length means the list was cleared by Geo_Clear or never
            ' filled, so it is rebuilt from the current dW.
            Fill_ComboBox_Geo_PFL()
        End If

        ' Anzahl Passfeder
        If iRB_PFAnz = 0 Then iRB_PFAnz = 1
        ' iRB_PFAnz RB Anzahl Pf    1 => ---  ,  2 => ---
        If iRB_PFAnz = 1 Then
            ' Two keys are counted with a load-sharing factor of 0.75 instead of 1.
            dPKC_AnzahlPF = 1
            dPKC_Tragfaktor = 1
        Else
            dPKC_AnzahlPF = 2
            dPKC_Tragfaktor = 0.75D
        End If


        ' Passfederlänge PFL
        Select Case iRB_PFL                      ' RB PFL  1 => DIN ; 2 => Eigengabe
            Case 1
                dPKC_PFL = Val(Trim(Replace(Label_Geo_PFL.Text, ",", ".")))

            Case 2
                dPKC_PFL = Val(Trim(Replace(TextBox_Input4.Text, ",", ".")))

                ' Bereichsprüfung der Eingabe von PFL
                Select Case iRB_PFForm                  ' RB Pform    1 => DIN A   ,  2 => DIN B
                    Case 1
                        ' Form A needs at least twice the key width. For example, b = 8 requires
                        ' PFL ≥ 16.
                        If dPKC_PFL < dPKC_b + dPKC_b Then iPKC_ErrNr = 5 : GoTo check_exit
                    Case 2
                        If dPKC_PFL = 0 Then iPKC_ErrNr = 6 : GoTo check_exit

                End Select

        End Select

        ' Form der Passfeder
        If iRB_PFForm = 0 Then iRB_PFForm = 1
        ' iRB_PFForm  RB Pform    1 => DIN A   ,  2 => DIN B
        Select Case iRB_PFForm   ' RB Pform    1 => DIN A   ,  2 => DIN B
            Case 1
                ' For form A the hub value is shorter by one width: PFL 40 and b = 8 give 40 and
                ' 32. Form B uses the full length for both.
                dPKC_ltW = dPKC_PFL
                dPKC_ltN = dPKC_PFL - dPKC_b
            Case 2
                dPKC_ltW = dPKC_PFL
                dPKC_ltN = dPKC_PFL
        End Select


        ' l2, wenn Aktion input-Werte
        ' --------------------------
        If Not (bSet_L2_Auto) Then
            ' A manual l2 of 0 is rejected; the automatic mode computes l2 in PF_GeoShow.
            If dPKC_l2 = 0 Then
                iPKC_ErrNr = 10
                GoTo check_exit
            End If
        End If

        ' Werkstoff
        ' ---------
        ' Sicherheit Welle
        If dMat_S_Welle < 1 Then iPKC_ErrNr = 7 : GoTo check_exit

        ' Sicherheit Nabe
        If dMat_S_Nabe < 1 Then iPKC_ErrNr = 8 : GoTo check_exit

        ' Sicherheit PF
        If dMat_S_PF < 1 Then iPKC_ErrNr = 9 : GoTo check_exit

check_exit:
        sVar = " "
        Select Case iPKC_ErrNr

            Case 1
                TextBox_Input1.SelectAll()
                TextBox_Input1.Focus()
                MsgBox(sLX_MSG(71, 2), MsgBoxStyle.Critical, sLX_MSG(71, 1))

            Case 2  ' "Fehler: Werkstückdurchmesser dW darf d0 = " & dun " nicht unterschreiten ! "
                ' Nur einmal runter Geometriebilder aktualisieren; nicht nochmal im Eingabebild 2
                If (bdW_EditMode) Then
                Else
                    ' Reached only when bdW_EditMode is False. In edit mode error 2 is recorded
                    ' but shows no message and does not move focus.
                    Select Case iRB_PFDINBl
                        Case 1  'DIN-Block I
                            sVar = dPF_Dim1(1, 1).ToString
                        Case 2 'DIN-Block II
                            sVar = dPF_Dim2(1, 1).ToString
                        Case 3 'DIN-Block III
                            sVar = dPF_Dim3(1, 1).ToString
                    End Select

                    TextBox_Input2.SelectAll()
                    TextBox_Input2.Focus()
                    MsgBox(sLX_MSG(72, 2) & sVar & sLX_MSG(72, 3), MsgBoxStyle.Critical, sLX_MSG(72, 1))
                End If
            Case 3  ' Case iPKC_Err = 3  'Fehler: Werkstückdurchmesser dW darf d1 = " & dun & " nicht überschreiten ! 
                Select Case iRB_PFDINBl
                    Case 1  'DIN-Block I
                        sVar = dPF_Dim1(iPF_Dim1_Anz, 2).ToString
                    Case 2 'DIN-Block II
                        sVar = dPF_Dim2(iPF_Dim2_Anz, 2).ToString
                    Case 3 'DIN-Block III
                        sVar = dPF_Dim3(iPF_Dim3_Anz, 2).ToString
                End Select
                TextBox_Input2.SelectAll()
                TextBox_Input2.Focus()
                ' The diameter field is overwritten with the largest diameter in the table before
                ' the message is shown.
                TextBox_Input2.Text = sVar
                MsgBox(sLX_MSG(73, 2) & sVar & sLX_MSG(73, 3), MsgBoxStyle.Critical, sLX_MSG(73, 1))

            Case 4  ' Case iPKC_ErrNr = 4 'Betriebsfaktor cb darf nicht kleiner 1 sein
                ' Errors 4, 5 and 7 to 9 write the smallest allowed value back into the field.
                ' Errors 1, 2, 3, 6 and 10 leave the user's text as entered, except that error 3
                ' replaces dW.
                TextBox_Input3.Text = "1"
                TextBox_Input3.SelectAll()
                TextBox_Input3.Focus()
                MsgBox(sLX_MSG(74, 2), MsgBoxStyle.Critical, sLX_MSG(74, 1))

            Case 5 'Passfederlänge bei der Bauform A darf nicht kleiner als " & 2 * dPKC_b & " sein ! "
                sVar = (2 * dPKC_b).ToString
                TextBox_Input4.Text = sVar
                TextBox_Input4.SelectAll()
                TextBox_Input4.Focus()
                MsgBox(sLX_MSG(75, 2) & sVar & sLX_MSG(75, 3), MsgBoxStyle.Critical, sLX_MSG(75, 1))

            Case 6 'Bei der Ausführung B muss eine Passfederlänge angegeben werden! 
                TextBox_Input4.SelectAll()
                TextBox_Input4.Focus()
                MsgBox(sLX_MSG(76, 2), MsgBoxStyle.Critical, sLX_MSG(76, 1))


            Case 7
                TextBox_Input6.Text = "1"
                TextBox_Input6.SelectAll()
                TextBox_Input6.Focus()
                MsgBox(sLX_MSG(77, 2), MsgBoxStyle.Critical, sLX_MSG(77, 1))
                ' Mat_Actualize rewrites the safety field from this variable, recomputes the
                ' permissible pressure and runs Berechnung again.
                dMat_S_Welle = 1
                Mat_Actualize()

            Case 8
                TextBox_Input7.Text = "1"
                TextBox_Input7.SelectAll()
                TextBox_Input7.Focus()
                MsgBox(sLX_MSG(78, 2), MsgBoxStyle.Critical, sLX_MSG(78, 1))
                dMat_S_Nabe = 1
                Mat_Actualize()

            Case 9
                TextBox_Input8.Text = "1"
                TextBox_Input8.SelectAll()
                TextBox_Input8.Focus()
                MsgBox(sLX_MSG(79, 2), MsgBoxStyle.Critical, sLX_MSG(79, 1))
                dMat_S_PF = 1
                Mat_Actualize()

            Case 10 'Erreichbares Fugenmaß kann nicht berechnet werden, da die erforderliche Einschraubtiefe l2 unbekannt ist.
                TextBox_Input5.SelectAll()
                TextBox_Input5.Focus()
                MsgBox(sLX_MSG(80, 2), MsgBoxStyle.Critical, sLX_MSG(80, 1))

        End Select

    End Sub


End Class
