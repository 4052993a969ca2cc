Option Strict Off
Option Explicit On

''' <summary>
''' Material dialog for shaft, hub or press-fit joint. It reads its starting state from variables
''' outside this class, such as iMat_Destination, sMat and bUserMat, and writes the chosen values
''' back there on accept.
''' </summary>
Public Class frm_pkc_materials
    Protected FavBitmap As System.Drawing.Bitmap 'DataGridView_Mat - Favoritensymbol
    Protected EmptyBitmap As System.Drawing.Bitmap 'DataGridView_Mat - Leersymbol

    ''' <summary>
    ''' Load order matters here. The grid must be filled before MatShowDB selects a row in it, and
    ''' Language_Set puts the last search string back into the search box.
    ''' </summary>
    Private Sub frm_pkc_materials_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Button-Löschfunktion
        Button_Find.Left = 20
        ' The button is moved so it lies behind Panel_Mat, which was added to the form earlier and
        ' is drawn in front. It still serves as the accept button for the search box.
        Button_Find.Top = 80

        'Fenstergrösse
        If bMatWindow_maximized = True Then
            WindowState = FormWindowState.Maximized
        Else
            ' A saved size below the minimum, including 0 when none was saved, is ignored and the
            ' designer size kept.
            If iMatWindow_width >= MinimumSize.Width Then
                Width = iMatWindow_width
            End If
            If iMatWindow_height >= MinimumSize.Height Then
                Height = iMatWindow_height
            End If
        End If

        'Fensterposition
        Top = frm_pkc_main.Top

        ' The favourites filter is off on every opening, whatever it was when the dialog last
        ' closed. TB_Manager then brings the buttons in line.
        bMatChanged = False
        bShowFavsOnly = False

        'Grösse DataGridView  - Werkstoffliste
        DataGridView_Mat.Width = Panel_Mat.Width - 12
        DataGridView_Mat.Height = Panel_Mat.Height - 36

        'Bitmaps - Symbol (Grafikobjekt)
        FavBitmap = picFav.Image
        EmptyBitmap = picEmpty.Image

        'Toolstrip & Menustrip laden
        TB_Manager()

        'DataGridView - Werkstoffliste füllen
        Fill_DG_Mat()

        ' The base thickness is only shown here; Create_Pzul uses it to pick the thickness range.
        Label_Mat_Basisdicke.Text = dMat_Basisdicke.ToString

        'Sprache setzen
        Language_Set()

        If bUserMat = True Then
            MatShowUser()
        Else
            MatShowDB()
        End If

    End Sub

    ''' <summary>
    ''' All layout follows the form size. Example: a form width of 1033 gives Panel_Mat 1005 and the
    ''' grid 993 pixels. Panel_UserMat takes the same place as Panel_Mat, and only one of the two is
    ''' visible at a time.
    ''' </summary>
    Private Sub frm_pkc_materials_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Panel_Mat.Width = Me.Width - 28
        Panel_Mat.Height = Me.Height - 220

        Label_HeadMat.Width = Panel_Mat.Width
        ' The second header bar starts 10 pixels before the end of the first, so the two bar
        ' images join without a gap.
        Label_HeadMat2.Left = Label_HeadMat.Width - 10

        DataGridView_Mat.Width = Panel_Mat.Width - 12
        DataGridView_Mat.Height = Panel_Mat.Height - 36

        'Ausgewähltes Material
        Panel_WSelected.Width = Panel_Mat.Width
        Panel_WSelected.Top = Panel_Mat.Top + Panel_Mat.Height + 3

        Label_HeadW.Width = Label_HeadMat.Width
        Label_HeadW2.Left = Label_HeadMat.Width - 10

        'Benutzerdefinierter Werkstoff
        Panel_UserMat.Top = Panel_Mat.Top
        Panel_UserMat.Left = Panel_Mat.Left
        Panel_UserMat.Width = Panel_Mat.Width
        Panel_UserMat.Height = Me.Height - 104

        Label_HeadWUser.Width = Panel_Mat.Width
        Label_HeadWUser2.Left = Label_HeadWUser.Width - 10

    End Sub

    Private Sub UserMat_Show()
        Select Case iMat_Destination
            Case 1 'Welle
                txt_UserMat1.Text = sUserMat_Welle(1)
                txt_UserMat2.Text = sUserMat_Welle(2)
                txt_UserMat3.Text = sUserMat_Welle(3)
                txt_UserMat4.Text = sUserMat_Welle(4)
                ' Val reads only a point as the decimal separator, so the comma from the main form
                ' is replaced first. Example: "1,5" would give 1 without the replace and 1.5 with
                ' it.
                txt_UserMatS.Text = Replace(frm_pkc_main.TextBox_Input6.Text, ",", ".")
            Case 2 'Nabe
                txt_UserMat1.Text = sUserMat_Nabe(1)
                txt_UserMat2.Text = sUserMat_Nabe(2)
                txt_UserMat3.Text = sUserMat_Nabe(3)
                txt_UserMat4.Text = sUserMat_Nabe(4)
                txt_UserMatS.Text = Replace(frm_pkc_main.TextBox_Input7.Text, ",", ".")
            Case 3 'Pressfügestelle
                txt_UserMat1.Text = sUserMat_PF(1)
                txt_UserMat2.Text = sUserMat_PF(2)
                txt_UserMat3.Text = sUserMat_PF(3)
                txt_UserMat4.Text = sUserMat_PF(4)
                txt_UserMatS.Text = Replace(frm_pkc_main.TextBox_Input8.Text, ",", ".")
        End Select

        ' Val returns 0 for empty or non-numeric text. Both checks avoid a division by zero and
        ' leave the previous pzul text in place. Example: 355 / 1.5 = 236.67.
        If Val(txt_UserMat4.Text) = 0 Then Exit Sub
        If Val(txt_UserMatS.Text) = 0 Then Exit Sub
        Label_Mat_pzul_User.Text = Math.Round((Val(txt_UserMat4.Text) / Val(txt_UserMatS.Text)), 2).ToString

    End Sub

    Private Sub Fill_DG_Mat()
        'Werkstoffliste aus Datenbank füllen

        bFillMode = True 'Unterdrücke Ereignis "DataGridView_Mat_SelectionChanged"

        'Hilfsvariablen
        Dim j As Integer
        Dim k As Integer
        Dim i As Integer
        Dim sDB As String
        Dim sHeader As String = ""
        Dim sHelp As String
        Dim bfind As Boolean 'True, wenn FindString in Datensatz gefunden wurde
        'Setze auf False
        bfind = False

        ' The search string and every database field get the same treatment: trimmed, lower-cased,
        ' spaces dropped, umlauts and ß spelled out. Example: "S 235 JR" becomes "s235jr" and
        ' "Güte" becomes "guete".
        sHelp = Trim(sFindString) 'Leerzeichen von Anfang und Ende entfernen
        '   Text in Kleinbuchstaben umwandeln
        sHelp = LCase(sHelp)
        '   Leerzeichen entfernen
        sHelp = Replace(sHelp, " ", "")

        '   Sonderzeichen	zu	ASCII-Buchstaben	(a-z)	umwandeln
        '   Umlaute	und	Ligaturen
        sHelp = Replace(sHelp, "ä", "ae")
        sHelp = Replace(sHelp, "ö", "oe")
        sHelp = Replace(sHelp, "ü", "ue")
        sHelp = Replace(sHelp, "ß", "ss")

        'sDB - Datenbank sDB = Zeichenkette aus DB
        sDB = ""

        'DataGridView_Mat - Datagrid leeren, Spalten erstellen und füllen

        With DataGridView_Mat
            .RowCount = 1
            ' Mono's grid fails to drop the columns while a current cell is set (second opening,
            ' search, favourites; on an empty grid RowCount = 1 makes one), so it is cleared here.
            .CurrentCell = Nothing
            ' Setting the column count to zero drops all columns and with them all rows, so the
            ' grid is rebuilt from scratch on each call.
            .ColumnCount = 0 'Lösche Spalten

            'Spalten einfügen (Column Name, Column Header)
            'Spalte 0 - Datenbank-Index
            .Refresh()
            ' The column order here must match the argument order of Rows.Add below: Index, Fav,
            ' C2 to C7, C9, C30 to C41, C48 to C50.
            .Columns.Add("Index", "") 'Spalte erstellen
            .Columns("Index").Visible = False
            'Spalte 1 - Favoritenspalte
            .Columns.Add("Fav", "Fav") 'Spalte erstellen
            ' Fav holds the numeric flag. It stays hidden, and CellFormatting turns it into the
            ' icon in the image column.
            .Columns("Fav").Visible = False
            'Spalten 2-5 => Linksbündig
            .Columns.Add("C2", sLX_Mat_DGV_Columns(2)) 'spalte erstellen
            .Columns("C2").Width = iMat_ColWidth(2)
            .Columns("C2").MinimumWidth = 150
            .Columns("C2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft 'Spaltenausrichtung

            .Columns.Add("C3", sLX_Mat_DGV_Columns(3)) 'spalte erstellen
            .Columns("C3").Width = iMat_ColWidth(3)
            .Columns("C3").MinimumWidth = 70
            .Columns("C3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft 'Spaltenausrichtung

            .Columns.Add("C4", sLX_Mat_DGV_Columns(4)) 'spalte erstellen
            .Columns("C4").Width = iMat_ColWidth(4)
            .Columns("C4").MinimumWidth = 150
            .Columns("C4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft 'Spaltenausrichtung

            .Columns.Add("C5", sLX_Mat_DGV_Columns(5)) 'spalte erstellen
            .Columns("C5").Width = iMat_ColWidth(5)
            .Columns("C5").MinimumWidth = 150
            .Columns("C5").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft 'Spaltenausrichtung

            'Spalten 6-7 => Linksbündig
            .Columns.Add("C6", sLX_Mat_DGV_Columns(6)) 'spalte erstellen
            .Columns("C6").Width = iMat_ColWidth(6)
            .Columns("C6").MinimumWidth = 100
            .Columns("C6").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft 'Spaltenausrichtung

            .Columns.Add("C7", sLX_Mat_DGV_Columns(7)) 'spalte erstellen
            .Columns("C7").Width = iMat_ColWidth(7)
            .Columns("C7").MinimumWidth = 65
            .Columns("C7").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft 'Spaltenausrichtung

            'Spalte 9 - Dichte
            .Columns.Add("C9", sLX_Mat_DGV_Columns(9) & " [" & "kg/dm³" & "]") 'spalte erstellen
            .Columns("C9").Width = iMat_ColWidth(9)
            .Columns("C9").MinimumWidth = 60
            .Columns("C9").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight 'Spaltenausrichtung

            'Spalten 30 bis 41 Festigkeitswerte nach Dickenbereichen => Rechtsbündig
            For j = 30 To 41
                .Columns.Add("C" & j.ToString, sLX_Mat_DGV_Columns(j) & " [" & "N/mm²" & "]") 'spalte erstellen
                .Columns("C" & j.ToString).Width = iMat_ColWidth(j)
                .Columns("C" & j.ToString).MinimumWidth = 60
                .Columns("C" & j.ToString).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight 'Spaltenausrichtung
            Next

            'Spalten Härte & Hinweise => Linksbündig
            For k = 48 To 50
                .Columns.Add("C" & k.ToString, sLX_Mat_DGV_Columns(k)) 'spalte erstellen
                .Columns("C" & k.ToString).Width = iMat_ColWidth(k)
                .Columns("C" & k.ToString).MinimumWidth = 60
                .Columns("C" & k.ToString).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft 'Spaltenausrichtung
            Next

            'Favoritenspalte als DataGridViewImageColumn einfügen und formatieren
            Dim ImageColumn As DataGridViewImageColumn

            ImageColumn = New DataGridViewImageColumn()

            With ImageColumn
                .Name = "Fx"
                .HeaderText = sLX_Mat_DGV_Columns(1)
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With

            'Werkstoffdaten einfügen
            'Tabelle von oben nach unten durchlaufen und alle Werkstoffe schreiben
            For j = 1 To iMatAnz

                ' Records whose column 1 evaluates to 0, including empty or non-numeric text, are
                ' left out of the grid.
                If Val(sMat(j, 1)) = 0 Then 'sMat(j,1) => Material-ID lesen
                    '   Diesen Datensatz überspringen und ignorieren
                    GoTo Skip_Next_Row
                End If

                ' With the favourites filter on, a record is shown only if its flag evaluates to
                ' something other than 0.
                If bShowFavsOnly = True And Val(sMatFav(j, 1)) = 0 Then
                    'Werkstoffe werden auf Basis der Favoritenkennung gefiltert
                    '   Wenn nur Favoriten angezeigt werden und die Favoritenkennung
                    '   im Datensatz nicht gesetzt ist,
                    '   diesen Datensatz überspringen und ignorieren
                    GoTo Skip_Next_Row
                End If

                ' A record is kept when any of its fields 1 to 50 contains the normalised search
                ' string. An empty search string matches every record, since InStr returns the
                ' start position when the searched-for text is empty.
                If bFindMat = True Then 'Funktion - Suche Datensatz
                    bfind = False
                    'Durchsuche alle Spalten, um FindString zu finden
                    For i = 1 To 50
                        sDB = Trim(sMat(j, i))                      'DB-String sDB bzw. Spaltenwert Spalte_i lesen
                        sDB = LCase(sDB)                            'Text in Kleinbuchstaben umwandeln
                        sDB = Replace(sDB, " ", "")                 'Leerzeichen entfernen

                        '   Sonderzeichen	zu	ASCII-Buchstaben	(a-z)	umwandeln
                        '   Umlaute	und	Ligaturen
                        sDB = Replace(sDB, "ä", "ae")
                        sDB = Replace(sDB, "ö", "oe")
                        sDB = Replace(sDB, "ü", "ue")
                        sDB = Replace(sDB, "ß", "ss")

                        'Vergleichen, FindString innerhalb von Zielstring vorhanden?
                        If InStr(sDB, sHelp) > 0 Then
                            bfind = True 'Match!
                        End If
                    Next

                    If bfind = False Then GoTo Skip_Next_Row
                End If

                ' Column C7 shows this label text instead of the raw sMat(j, 7) value. 1 marks a
                ' yield strength Re, anything else Rp0.2.
                If Val(sMat(j, 7)) = 1 Then
                    sHeader = sLX_Mat_Header_Label(10) 'Streckgrenze Re [N/mm²]
                Else
                    sHeader = sLX_Mat_Header_Label(11) 'Streckgrenze Rp02 [N/mm²]
                End If

                .Rows.Add(sMat(j, 0), Val(sMatFav(j, 1)), sMat(j, 2), sMat(j, 3), sMat(j, 4), sMat(j, 5), sMat(j, 6),
                   sHeader, sMat(j, 9), sMat(j, 30), sMat(j, 31), sMat(j, 32), sMat(j, 33), sMat(j, 34), sMat(j, 35), sMat(j, 36), sMat(j, 37), sMat(j, 38), sMat(j, 39), sMat(j, 40), sMat(j, 41), sMat(j, 48), sMat(j, 49), sMat(j, 50))

Skip_Next_Row:
            Next
            ' The image column is inserted only after all rows exist, at index 2. Added earlier,
            ' it would shift every Rows.Add value one column to the right. CellFormatting relies
            ' on it sitting at index 2.
            DataGridView_Mat.Columns.Insert(2, ImageColumn)
        End With

        bFillMode = False
    End Sub

    Private Sub DataGridView_Mat_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_Mat.CellFormatting
        'Favoritensymbol in der Bildspalte anzeigen

        If e.RowIndex > -1 AndAlso e.ColumnIndex = 2 Then
            ' Any Fav value other than 1 shows the empty icon, so every cell of the image column
            ' gets a bitmap.
            If DataGridView_Mat.Rows(e.RowIndex).Cells("Fav").Value = 1 Then
                e.Value = FavBitmap
            Else
                e.Value = EmptyBitmap
            End If
        End If

    End Sub

    Private Sub DataGridView_Mat_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView_Mat.SelectionChanged
        ' Fill_DG_Mat and MatShowDB set bFillMode while they rebuild or select rows, so this
        ' handler does not run on half-built grid content.
        If bFillMode = True Then Exit Sub 'Ereignis sperren

        Dim SelectedIndex As Integer
        Dim i As Integer

        SelectedIndex = -1
        For i = 0 To DataGridView_Mat.RowCount - 1
            If DataGridView_Mat.Rows(i).Selected = True Then
                SelectedIndex = i
                Exit For
            End If
        Next i
        ' No row selected (the grid clears its selection when shown under Mono): keep the material.
        If SelectedIndex = -1 Then Exit Sub

        ' The hidden Index column holds sMat(j, 0), so iDBIndex stays a database position even
        ' when favourites or a search hide rows.
        iDBIndex = DataGridView_Mat.Item(0, SelectedIndex).Value  'Auslesen aus Column - Index
        ActualizeLabels() 'Werte von DB auf Label übertragen
        Create_Pzul() 'Mat_pzul berrechnen

    End Sub

    Private Sub Create_Pzul()
        Dim dReMi(6) As Decimal
        Dim dReMi0 As Decimal
        Dim dMat_Sicherheitsbeiwert As Decimal = 1
        dReMi0 = 0
        Dim i As Integer

        'Dickenbereich wechseln
        Select Case Val(sMat(iDBIndex, 7))
            Case 1 'Streckgrenze Re
                For i = 0 To 5                        'Alle Basisdickenbereiche 0 bis 250 überprüfen
                    If Trim(sMat(iDBIndex, 36 + i)) = "-" Then
                        dReMi(i) = 0
                    Else
                        dReMi(i) = Val(sMat(iDBIndex, 36 + i))
                    End If
                Next

            Case Else 'Streckgrenze Rp0.2
                For i = 0 To 5                        'Alle Basisdickenbereiche 0 bis 250 überprüfen
                    If Trim(sMat(iDBIndex, 30 + i)) = "-" Then
                        dReMi(i) = 0
                    Else
                        dReMi(i) = Val(sMat(iDBIndex, 30 + i))
                    End If
                Next

        End Select

        'iMat_Index_Welle --- Welle
        'iMat_Index_Nabe ------ Nabe
        'iMat_Index_PF ---------- Pressfügestelle

        Select Case iMat_Destination
            Case 1, 3 ' Welle & Pressverbindung
                ' The thresholds are tested from largest to smallest, and each hit overwrites the
                ' one before. So the smallest range above the base thickness that has a value
                ' wins. Example: base thickness 30 sets dReMi(5), then dReMi(4), then dReMi(3);
                ' the test 30 < 16 fails, so dReMi(3) is used if it is above 0.
                If dMat_Basisdicke < 250 And dReMi(5) > 0 Then dReMi0 = dReMi(5)
                If dMat_Basisdicke < 100 And dReMi(4) > 0 Then dReMi0 = dReMi(4)
                If dMat_Basisdicke < 40 And dReMi(3) > 0 Then dReMi0 = dReMi(3)
                If dMat_Basisdicke < 16 And dReMi(2) > 0 Then dReMi0 = dReMi(2)

                ' Zero here means no range matched, either because the thickness is 250 or more or
                ' because every matching entry was "-" or 0. The mean of the first two entries is
                ' then truncated by Int. Example: (355 + 340) / 2 = 347.5 gives 347.
                If dReMi0 = 0 Then
                    dReMi0 = Int((dReMi(0) + dReMi(1)) / 2)
                End If

            Case 2 ' Nabe
                ' For the hub the first entry is taken whatever the base thickness, and it is 0
                ' when that entry is "-".
                dReMi0 = dReMi(0)

        End Select

        ' The label text is the hand-off value, since Mat_Accept reads the yield strength back
        ' from it with Val, which takes only a period as the decimal point.
        Label_Mat_ReRm.Text = Replace(dReMi0.ToString, ",", ".")
        dMat_Sicherheitsbeiwert = (Val(TextBox_WS.Text))
        ' Example: 235 / 1.5 = 156.666..., rounded to 156.67.
        Label_Mat_pzul.Text = Math.Round(Val(Label_Mat_ReRm.Text) / dMat_Sicherheitsbeiwert, 2).ToString


    End Sub

    Private Sub ActualizeLabels()
        'Mat_Bez, Mat_Norm1 & Mat_Norm2
        Label_WBez.Text = sMat(iDBIndex, 2)
        Label_WNr.Text = sMat(iDBIndex, 3)
        Label_WZustand.Text = sMat(iDBIndex, 4)
        ' A "-" in column 6 means there is no second standard name; otherwise both names are
        ' joined with " / ".
        If sMat(iDBIndex, 6) = "-" Then
            Label_WBez2.Text = sMat(iDBIndex, 5)
        Else
            Label_WBez2.Text = sMat(iDBIndex, 5) & " / " & sMat(iDBIndex, 6)
        End If

        ' This follows the same column 7 flag as Create_Pzul, so the label and the value always
        ' match.
        Select Case Val(sMat(iDBIndex, 7))
            Case 1 'Streckgrenze Re
                Label_Mat2.Text = sLX_Mat_Header_Label(7)
            Case Else 'Streckgrenze Rp0.2
                Label_Mat2.Text = sLX_Mat_Header_Label(8)
        End Select

    End Sub

    Private Sub ts_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Exit.Click
        Mat_Exit()
    End Sub

    Private Sub ts_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Accept.Click
        If bUserMat = True Then
            Mat_AcceptUser()
        Else
            Mat_Accept()
        End If
    End Sub

    Private Sub ts_MatShowDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_MatShowDB.Click
        MatShowDB()
    End Sub

    Private Sub ts_MatShowUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_MatShowUser.Click
        MatShowUser()
    End Sub

    Private Sub ms_MatShowDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ms_MatShowDB.Click
        MatShowDB()
    End Sub

    Private Sub ms_MatShowUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ms_MatShowUser.Click
        MatShowUser()
    End Sub

    Private Sub ts_FavShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_FavShow.Click
        View_Favs()
    End Sub

    Private Sub ts_FavAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_FavAdd.Click
        Edit_FavFlag()
    End Sub

    ''' <summary>
    ''' Any key released in the search box makes Button_Find the accept button, so Enter then runs
    ''' Find_Data.
    ''' </summary>
    Private Sub ts_TextBox_Find_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ts_TextBox_Find.KeyUp
        'ENTER - Taste
        Me.AcceptButton = Button_Find
    End Sub

    Private Sub ts_Find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Find.Click
        Find_Data()
    End Sub

    Private Sub ms_Choice_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ms_Choice_Accept.Click
        If bUserMat = True Then
            Mat_AcceptUser()
        Else
            Mat_Accept()
        End If
    End Sub

    Private Sub ms_Choice_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ms_Choice_Cancel.Click
        Mat_Exit()
    End Sub

    Private Sub ms_View_Favs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ms_View_Favs.Click
        View_Favs()
    End Sub

    Private Sub ms_Edit_Fav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ms_Edit_Fav.Click
        Edit_FavFlag()
    End Sub

    Private Sub ms_Help_ShowHelpfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ms_Help_ShowHelpfile.Click
        BASIC_ShowHelpFile()
    End Sub

    Private Sub btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exit.Click
        Mat_Exit()
    End Sub

    Private Sub btn_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Accept.Click
        Mat_Accept()
    End Sub

    Private Sub Button_Find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Find.Click
        Find_Data()
    End Sub

    Private Sub btn_AcceptUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_AcceptUser.Click
        Mat_AcceptUser()
    End Sub
    Private Sub btn_ExitUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ExitUser.Click
        Mat_Exit()
    End Sub

    Private Sub TB_Manager()
        ms_View_Favs.Checked = bShowFavsOnly
        ts_FavShow.Checked = bShowFavsOnly
    End Sub

    ''' <summary>
    ''' The chosen record, yield strength and safety factor are written into the set for the current
    ''' destination: 1 shaft, 2 hub, 3 press-fit joint.
    ''' </summary>
    Private Sub Mat_Accept()
        Select Case iMat_Destination
            Case 1 'Werkstoffauswahl Welle
                iMat_Index_Welle = iDBIndex
                dMat_Re_Rm_Welle = Val(Label_Mat_ReRm.Text)
                dMat_S_Welle = Val(TextBox_WS.Text)

            Case 2 'Werkstoffauswahl Nabe
                iMat_Index_Nabe = iDBIndex
                dMat_Re_Rm_Nabe = Val(Label_Mat_ReRm.Text)
                dMat_S_Nabe = Val(TextBox_WS.Text)

            Case 3 'Werkstoffauswahl Pressfügestelle
                iMat_Index_PF = iDBIndex
                dMat_Re_Rm_PF = Val(Label_Mat_ReRm.Text)
                dMat_S_PF = Val(TextBox_WS.Text)

        End Select

        ' bMatChanged tells the caller that a material was accepted; Mat_Exit leaves it False as
        ' set on load. Window size and column widths are kept for the next opening.
        bMatChanged = True
        iMatWindow_width = Me.Width
        iMatWindow_height = Me.Height

        'Spaltenbreite auslesen -----------------------------------------------
        Dim j As Integer 'Schleifenvariabe für Spaltenbreite
        'Spalte 2 bis 7 Linksbündig
        For j = 2 To 7
            ' Widths of C48 to C50 are not written back, so those columns keep the widths they
            ' had.
            iMat_ColWidth(j) = DataGridView_Mat.Columns("C" & j.ToString).Width
        Next

        'Spalte 9 Dichte Rechtsbündig
        iMat_ColWidth(9) = DataGridView_Mat.Columns("C9").Width

        'Spalte 30 bis 41 Festigkeitswerte, Dickenbereiche  Rechtsbündig
        For j = 30 To 41
            iMat_ColWidth(j) = DataGridView_Mat.Columns("C" & j.ToString).Width
        Next

        '-Fenster schliessen----------------------------------------------------------------------------------------------
        Me.Close()
    End Sub

    ''' <summary>
    ''' The three text fields and the yield strength are stored as typed, for UserMat_Show to show
    ''' again. Yield strength and safety factor go through Val, so text Val cannot read becomes 0.
    ''' Column widths are not saved on this path.
    ''' </summary>
    Private Sub Mat_AcceptUser()
        Select Case iMat_Destination
            Case 1 'Werkstoffauswahl Welle
                sUserMat_Welle(1) = txt_UserMat1.Text
                sUserMat_Welle(2) = txt_UserMat2.Text
                sUserMat_Welle(3) = txt_UserMat3.Text
                sUserMat_Welle(4) = txt_UserMat4.Text
                dMat_Re_Rm_Welle = Val(txt_UserMat4.Text)
                dMat_S_Welle = Val(txt_UserMatS.Text)
                ' Index 0 marks a material with no database record.
                iMat_Index_Welle = 0 'Keine Datenbankverknüpfung - Benutzerdefinierter Werkstoff
            Case 2 'Werkstoffauswahl Nabe
                sUserMat_Nabe(1) = txt_UserMat1.Text
                sUserMat_Nabe(2) = txt_UserMat2.Text
                sUserMat_Nabe(3) = txt_UserMat3.Text
                sUserMat_Nabe(4) = txt_UserMat4.Text
                dMat_Re_Rm_Nabe = Val(txt_UserMat4.Text)
                dMat_S_Nabe = Val(txt_UserMatS.Text)
                iMat_Index_Nabe = 0 'Keine Datenbankverknüpfung - Benutzerdefinierter Werkstoff

            Case 3 'Werkstoffauswahl Pressfügestelle
                sUserMat_PF(1) = txt_UserMat1.Text
                sUserMat_PF(2) = txt_UserMat2.Text
                sUserMat_PF(3) = txt_UserMat3.Text
                sUserMat_PF(4) = txt_UserMat4.Text
                dMat_Re_Rm_PF = Val(txt_UserMat4.Text)
                dMat_S_PF = Val(txt_UserMatS.Text)
                iMat_Index_PF = 0 'Keine Datenbankverknüpfung - Benutzerdefinierter Werkstoff

        End Select

        bMatChanged = True
        iMatWindow_width = Me.Width
        iMatWindow_height = Me.Height

        '-Fenster schliessen----------------------------------------------------------------------------------------------
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only window size and column widths are kept, and no material value is written.
    ''' </summary>
    Private Sub Mat_Exit()
        iMatWindow_width = Me.Width
        iMatWindow_height = Me.Height

        'Spaltenbreite auslesen -----------------------------------------------
        Dim j As Integer 'Schleifenvariabe für Spaltenbreite
        'Spalte 2 bis 7 Linksbündig
        For j = 2 To 7
            iMat_ColWidth(j) = DataGridView_Mat.Columns("C" & j.ToString).Width
        Next

        'Spalte 9 Dichte Rechtsbündig
        iMat_ColWidth(9) = DataGridView_Mat.Columns("C9").Width

        'Spalte 30 bis 41 Festigkeitswerte, Dickenbereiche  Rechtsbündig
        For j = 30 To 41
            iMat_ColWidth(j) = DataGridView_Mat.Columns("C" & j.ToString).Width
        Next

        '-Fenster schliessen----------------------------------------------------------------------------------------------
        Me.Close()
    End Sub

    Private Sub Find_Data()
        bShowFavsOnly = False 'Sonst nur Favoriten aus Datenbank durchsuchen!
        TB_Manager()
        sFindString = ts_TextBox_Find.Text

        ' bFindMat is set only around this one Fill_DG_Mat call, so later rebuilds show the list
        ' without the search filter.
        bFindMat = True
        Fill_DG_Mat()
        bFindMat = False

        ' The last search string is stored where Language_Set reads the search box text from, so
        ' it reappears on the next opening.
        sLX_Mat_ToolStrip(1) = sFindString

    End Sub

    Private Sub View_Favs()
        If bShowFavsOnly = False Then
            bShowFavsOnly = True
        Else
            bShowFavsOnly = False
        End If
        TB_Manager()
        Fill_DG_Mat()
    End Sub

    Private Sub Edit_FavFlag()
        ' An empty or non-numeric flag counts as not a favourite and becomes "1".
        If Val(sMatFav(iDBIndex, 1)) = 0 Then
            sMatFav(iDBIndex, 1) = "1"
        Else
            sMatFav(iDBIndex, 1) = "0"
        End If
        Fill_DG_Mat()


        ' The rebuilt grid selects its first row (under Mono), so the selection is cleared and the
        ' row of the same material is selected again if it is still listed (with only favourites
        ' shown it may not be). With bFillMode off this fires SelectionChanged and refreshes the
        ' labels. MatFav_Save then stores the flags.
        DataGridView_Mat.ClearSelection()
        For Each r As DataGridViewRow In DataGridView_Mat.Rows
            If Val(r.Cells(0).Value) = iDBIndex Then
                DataGridView_Mat.FirstDisplayedScrollingRowIndex = r.Index
                r.Selected = True
            End If
        Next

        MatFav_Save()


    End Sub

    Private Sub TextBox_WS_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_WS.Enter
        'bei fokussierter TextBox Inputmodus aktivieren
        bS_EditMode = True
    End Sub

    ''' <summary>
    ''' Comma and point are both turned into a point appended at the end of the text, whatever the
    ''' caret position. A second separator is dropped, and an empty box gets "0.". Digits and
    ''' backspace pass; every other key, including minus, is blocked.
    ''' </summary>
    Private Sub TextBox_WS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_WS.KeyPress
        'auf Tastendruck reagieren
        'ungültige Zeichen abblocken
        With TextBox_WS
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim v As String = .Text
                    'Prüfen ob bereits Punkt vorhanden
                    If v.IndexOf(".") > -1 Then
                        'wenn ja, eingabe ignorieren
                        e.Handled = True
                    Else
                        ' nur punkt eingeben, wenn mindestens eine Ziffer vorhanden
                        If v.Length = 0 Then
                            'Innerhalb der Textbox Startposition - hier das Zeichen einfügen
                            .AppendText("0.")
                            'Laufzeitfehler vermeiden, Rückgabe des Zeichens verhindern
                            e.Handled = True
                        Else
                            .AppendText(".")
                            e.Handled = True
                        End If
                    End If
                Case 48                'Wenn ein Null eingegeben wird
                    Dim v As String = .Text
                    ' A second 0 after a lone 0 is blocked, so "00" cannot be typed. "05" still
                    ' can, and the Leave handler turns it into 5.
                    If v.IndexOf("0") = 0 And v.Length = 1 Then  'wenn bereits eine Null vor dem Punkt
                        e.Handled = True
                    End If
                Case 49 To 57          'Wenn eine Ziffer eingegeben wird
                Case 8                 'Wenn die Rückschritt-Taste gedrückt wird
                Case Else              'sonstwas ist bei einer Nummer nicht erlaubt
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' pzul is recomputed on every key release. While the box is empty or 0, the previous result
    ''' stays.
    ''' </summary>
    Private Sub TextBox_WS_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_WS.KeyUp
        'Enter-Taste
        If Val(TextBox_WS.Text) = 0 Then Exit Sub
        Label_Mat_pzul.Text = Math.Round(Val(Label_Mat_ReRm.Text) / Val(TextBox_WS.Text), 2).ToString
    End Sub

    ''' <summary>
    ''' The text is normalised on leaving. Empty or zero becomes "0", a leading point gets a 0 in
    ''' front, and a trailing point is cut off. Example: ".5" becomes "0.5" and "2." becomes "2".
    ''' </summary>
    Private Sub TextBox_WS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_WS.Leave
        Dim Result As Decimal

        With TextBox_WS
            'Prüfe auf Fehleingabe und korrigiere
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid$(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 AndAlso Mid$(.Text, Len(.Text), 1) = "." Then
                .Text = Mid$(.Text, 1, Len(.Text) - 1)
            End If

            Result = Val(Replace(.Text, ",", "."))
            ' Decimal.ToString follows the current culture and may give a comma. It is turned back
            ' into a point so Val can read the text later.
            .Text = Replace(Result.ToString, ",", ".")
        End With

        'bei Lostfocus Inputmodus ausschalten
        bS_EditMode = False
        ' bS_EditMode is cleared first, since Input_Check does nothing while it is set.
        Input_Check()

    End Sub

    Private Sub Input_Check()
        If bS_EditMode = True Then
            Exit Sub
        End If

        ' A safety factor below 1, including 0 from an empty box, is reset to 1 and reported with
        ' message 81.
        If Val(TextBox_WS.Text) < 1 Then
            TextBox_WS.Text = "1"
            TextBox_WS_KeyUp(TextBox_WS, Nothing) ' pzul for the corrected value
            TextBox_WS.SelectAll()
            TextBox_WS.Focus()
            MsgBox(sLX_MSG(81, 2), MsgBoxStyle.Critical, sLX_MSG(81, 1)) 'Eingabe nicht plausibel
        End If
    End Sub


    ''' <summary>
    ''' The safety factor is checked before the yield strength, so only one message is shown per
    ''' call even if both are wrong.
    ''' </summary>
    Private Sub Input_Check_User()
        'Error Handling
        Dim iError As Integer

        If Val(txt_UserMatS.Text) < 1 Then
            iError = 1
        ElseIf Val(txt_UserMat4.Text) = 0 Then
            iError = 2
        Else
            Exit Sub
        End If

        Select Case iError
            Case 1
                txt_UserMatS.Text = "1"
                txt_UserMatS.SelectAll()
                txt_UserMatS.Focus()
                MsgBox(sLX_MSG(81, 2), MsgBoxStyle.Critical, sLX_MSG(81, 1)) 'Eingabe nicht plausibel
            Case 2
                txt_UserMat4.Text = "1"
                txt_UserMat4.SelectAll()
                txt_UserMat4.Focus()
                MsgBox(sLX_MSG(82, 2), MsgBoxStyle.Critical, sLX_MSG(82, 1)) 'Eingabe für Division nicht möglich
        End Select
        txt_UserMatS_KeyUp(txt_UserMatS, Nothing) ' pzul for the corrected value
    End Sub

    Private Sub Language_Set()

        '-Form- -Controls- ---------------------------------------------------------------------------------------------------------------------------------
        Me.Text = sLX_General(1)
        ' Licence number 71 adds sLX_General(16) to the title.
        If Val(sLicNr) = 71 Then
            Me.Text = sLX_General(1) & " - " & sLX_General(16)
        End If

        '-Menüleiste- *** MenuStrip 1 ***
        ms_Choice.Text = sLX_Mat_MenuStrip(1)
        ms_Choice_Accept.Text = sLX_Mat_MenuStrip(11)
        ms_Choice_Cancel.Text = sLX_Mat_MenuStrip(12)
        ms_View.Text = sLX_Mat_MenuStrip(2)
        ms_MatShowDB.Text = sLX_Mat_MenuStrip(21)
        ms_MatShowUser.Text = sLX_Mat_MenuStrip(22)
        ms_View_Favs.Text = sLX_Mat_MenuStrip(23)
        ms_Edit.Text = sLX_Mat_MenuStrip(3)
        ms_Edit_Fav.Text = sLX_Mat_MenuStrip(31)
        ms_Help.Text = sLX_Mat_MenuStrip(4)
        ms_Help_ShowHelpfile.Text = sLX_Mat_MenuStrip(41)

        '-Toolleiste- *** ToolStrip - 1 ***
        ts_Accept.ToolTipText = sLX_Mat_MenuStrip(11)
        ts_Exit.ToolTipText = sLX_Mat_MenuStrip(12)
        ts_MatShowDB.ToolTipText = sLX_Mat_MenuStrip(21)
        ts_MatShowUser.ToolTipText = sLX_Mat_MenuStrip(22)
        ts_FavShow.ToolTipText = sLX_Mat_MenuStrip(23)
        ts_FavAdd.ToolTipText = sLX_Mat_MenuStrip(31)
        ts_ShowHelpFile.ToolTipText = sLX_Mat_MenuStrip(41)

        '-Werkstoffliste-------------------------- *** Panel_Mat___ _ Werkstoffauswahl ***

        '-Toolbar-
        ts_TextBox_Find.Text = sLX_Mat_ToolStrip(1)
        ts_Find.ToolTipText = sLX_Mat_ToolStrip(2)

        '-Label-
        Label_HeadMat.Text = sLX_Mat_Header_Label(1)

        '-Werkstoff für WELLE------------------------- *** Label_HeadW ___ _ Werkstoff für Welle / Nabe / Pressverbandstelle ***

        '-Label-
        Label_HeadW.Text = sLX_Mat_Header_Label(iMat_Destination + 1)
        Label_Mat1.Text = sLX_Mat_Header_Label(5)
        Label_WS.Text = sLX_Mat_Header_Label(6)
        Label_Mat3.Text = sLX_Mat_Header_Label(9)

        '- Button -
        btn_Exit.Text = sLX_Mat_Buttons(1)
        btn_Accept.Text = sLX_Mat_Buttons(2)
        ToolTip_Info.SetToolTip(btn_Info_Mat, sLX_Mat_Buttons(3))

        '-Werkstoff für WELLE- - Benutzerdefiniert-------------------------- *** Panel_Mat___ _ Werkstoff für Welle ***
        '- Button -
        btn_ExitUser.Text = sLX_Mat_Buttons(1)
        btn_AcceptUser.Text = sLX_Mat_Buttons(2)
        ToolTip_Info.SetToolTip(btn_Info_Mat2, sLX_Mat_Buttons(3))

        '-Label-
        Label_HeadWUser.Text = sLX_Mat_Header_Label(iMat_Destination + 11)
        lbl_UserMat1.Text = sLX_Mat_DGV_Columns(2) & ":"
        lbl_UserMat2.Text = sLX_Mat_DGV_Columns(3) & ":"
        lbl_UserMat3.Text = sLX_Mat_DGV_Columns(4) & ":"
        lbl_UserMat4.Text = sLX_Mat_Header_Label(15)
        lbl_UserMatWS.Text = sLX_Mat_Header_Label(6)
        lbl_UserMat_pzul.Text = sLX_Mat_Header_Label(9)

    End Sub

    Private Sub btn_Info_Mat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Info_Mat.Click
        '-Werkstoffinformationen anzeigen
        iInfoScreen = 2 'Werkstoffinfo
        frm_basic_infocenter.ShowDialog()

    End Sub

    Private Sub btn_Info_Mat2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Info_Mat2.Click
        '-Werkstoffinformationen anzeigen
        iInfoScreen = 2 'Werkstoffinfo
        frm_basic_infocenter.ShowDialog()

    End Sub

    Private Sub txt_UserMat4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_UserMat4.KeyPress
        'auf Tastendruck reagieren
        'ungültige Zeichen abblocken
        With txt_UserMat4
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim v As String = .Text
                    'Prüfen ob bereits Punkt vorhanden
                    If v.IndexOf(".") > -1 Then
                        'wenn ja, eingabe ignorieren
                        e.Handled = True
                    Else
                        ' nur punkt eingeben, wenn mindestens eine Ziffer vorhanden
                        If v.Length = 0 Then
                            'Innerhalb der Textbox Startposition - hier das Zeichen einfügen
                            .AppendText("0.")
                            'Laufzeitfehler vermeiden, Rückgabe des Zeichens verhindern
                            e.Handled = True
                        Else
                            .AppendText(".")
                            e.Handled = True
                        End If
                    End If
                Case 48                'Wenn ein Null eingegeben wird
                    Dim v As String = .Text
                    If v.IndexOf("0") = 0 And v.Length = 1 Then  'wenn bereits eine Null vor dem Punkt
                        e.Handled = True
                    End If
                Case 49 To 57          'Wenn eine Ziffer eingegeben wird
                Case 8                 'Wenn die Rückschritt-Taste gedrückt wird
                Case Else              'sonstwas ist bei einer Nummer nicht erlaubt
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' This is the same live recomputation as for the safety factor, for the user panel.
    ''' </summary>
    Private Sub txt_UserMat4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_UserMat4.KeyUp
        'Enter-Taste
        If Val(txt_UserMat4.Text) = 0 Then Exit Sub
        If Val(txt_UserMatS.Text) = 0 Then Exit Sub
        Label_Mat_pzul_User.Text = Math.Round((Val(txt_UserMat4.Text) / Val(txt_UserMatS.Text)), 2).ToString

    End Sub

    Private Sub txt_UserMat4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_UserMat4.Leave
        Dim Result As Decimal

        With txt_UserMat4
            'Prüfe auf Fehleingabe und korrigiere
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid$(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 AndAlso Mid$(.Text, Len(.Text), 1) = "." Then
                .Text = Mid$(.Text, 1, Len(.Text) - 1)
            End If

            Result = Val(Replace(.Text, ",", "."))
            .Text = Replace(Result.ToString, ",", ".")
        End With

        Input_Check_User()
    End Sub

    Private Sub txt_UserMatS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_UserMatS.KeyPress
        'auf Tastendruck reagieren
        'ungültige Zeichen abblocken
        With txt_UserMatS
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim v As String = .Text
                    'Prüfen ob bereits Punkt vorhanden
                    If v.IndexOf(".") > -1 Then
                        'wenn ja, eingabe ignorieren
                        e.Handled = True
                    Else
                        ' nur punkt eingeben, wenn mindestens eine Ziffer vorhanden
                        If v.Length = 0 Then
                            'Innerhalb der Textbox Startposition - hier das Zeichen einfügen
                            .AppendText("0.")
                            'Laufzeitfehler vermeiden, Rückgabe des Zeichens verhindern
                            e.Handled = True
                        Else
                            .AppendText(".")
                            e.Handled = True
                        End If
                    End If
                Case 48                'Wenn ein Null eingegeben wird
                    Dim v As String = .Text
                    If v.IndexOf("0") = 0 And v.Length = 1 Then  'wenn bereits eine Null vor dem Punkt
                        e.Handled = True
                    End If
                Case 49 To 57          'Wenn eine Ziffer eingegeben wird
                Case 8                 'Wenn die Rückschritt-Taste gedrückt wird
                Case Else              'sonstwas ist bei einer Nummer nicht erlaubt
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub txt_UserMatS_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_UserMatS.KeyUp
        'Enter-Taste
        If Val(txt_UserMat4.Text) = 0 Then Exit Sub
        If Val(txt_UserMatS.Text) = 0 Then Exit Sub
        Label_Mat_pzul_User.Text = Math.Round((Val(txt_UserMat4.Text) / Val(txt_UserMatS.Text)), 2).ToString

    End Sub

    Private Sub txt_UserMatS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_UserMatS.Leave
        Dim Result As Decimal

        With txt_UserMatS
            'Prüfe auf Fehleingabe und korrigiere
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid$(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 AndAlso Mid$(.Text, Len(.Text), 1) = "." Then
                .Text = Mid$(.Text, 1, Len(.Text) - 1)
            End If

            Result = Val(Replace(.Text, ",", "."))
            .Text = Replace(Result.ToString, ",", ".")
        End With

        Input_Check_User()
    End Sub

    ''' <summary>
    ''' The database panels are shown and the row for the stored material of the current destination
    ''' is selected.
    ''' </summary>
    Private Sub MatShowDB()
        ' The accept menu and toolbar button follow the panel shown.
        bUserMat = False
        '-Menüleiste, Domänenbereich --------------------------------------------------------------------------------------------------------------------------
        ms_View_Favs.Enabled = True 'nur Favoriten anzeigen (Datenbank)
        ms_Edit.Enabled = True 'Favoritenzeichen ändern (Datenbank)
        ms_MatShowDB.Checked = True 'Werkstoff aus Datenbank anzeigen
        ms_MatShowUser.Checked = False 'Benutzerdefinierten Werkstoff anzeigen

        '-Toolleiste, Domänenbereich --------------------------------------------------------------------------------------------------------------------------
        ts_MatShowDB.Checked = True 'Werkstoff aus Datenbank anzeigen
        ts_MatShowUser.Checked = False 'Benutzerdefinierten Werkstoff anzeigen

        ts_FavShow.Enabled = True 'Favoritenkennung anzeigen (Datenbank)
        ts_FavAdd.Enabled = True 'Favoritenkennung editieren (Datenbank)
        ts_TextBox_Find.Enabled = True 'Werkstoff suchen (Datenbank)
        ts_Find.Enabled = True 'Werkstoff suchen (Datenbank)

        '-Panels--------------------------------------------------------------------------------------------------------------------------
        'Werkstoff aus Datenbank anzeigen
        Panel_Mat.Visible = True
        Panel_WSelected.Visible = True

        'Benutzerdefinierter Werkstoff anzeigen
        Panel_UserMat.Visible = False

        'Daten füllen----------------------------------------------------------------------------------------------------------------------------
        Dim Hpos As Integer 'Zeile in DataGridView - gewählter Werkstoff
        Dim HpostionDB As Integer 'Position in Datenbank
        Dim i As Integer 'Schleifenvariablen: Scan-Schleife
        Dim j As Integer 'Schleifenvariablen: Scan-Schleife Datenbank
        Dim m As Integer 'Schleifenvariablen: Scan-Schleife Datenbank
        Dim iDBIndexLeft As Integer

        ' The safety factor is copied from the main form with the comma replaced for Val. sMat
        ' column 0 is then scanned for the stored index minus 1, and the position found becomes
        ' iDBIndex below.
        Select Case iMat_Destination
            Case 1 'Werkstoffauswahl Welle
                'Sicherheitsbeiwert übernehmen
                TextBox_WS.Text = Replace(frm_pkc_main.TextBox_Input6.Text, ",", ".")
                '   Zeilen in DataGridView_Mat durchlaufen und Zeile suchen
                For i = 0 To DataGridView_Mat.RowCount
                    If Val(sMat(i, 0)) = iMat_Index_Welle - 1 Then
                        Hpos = i
                        Exit For
                    End If
                Next

            Case 2 'Werkstoffauswahl Nabe
                'Sicherheitsbeiwert übernehmen
                TextBox_WS.Text = Replace(frm_pkc_main.TextBox_Input7.Text, ",", ".")
                '   Zeilen in DataGridView_Mat durchlaufen und Zeile suchen
                For j = 0 To DataGridView_Mat.RowCount
                    If Val(sMat(j, 0)) = iMat_Index_Nabe - 1 Then
                        Hpos = j
                        Exit For
                    End If
                Next

            Case 3 'Werkstoffauswahl Pressfügestelle
                'Sicherheitsbeiwert übernehmen
                TextBox_WS.Text = Replace(frm_pkc_main.TextBox_Input8.Text, ",", ".")
                '   Zeilen in DataGridView_Mat durchlaufen und Zeile suchen
                For m = 0 To DataGridView_Mat.RowCount
                    If Val(sMat(m, 0)) = iMat_Index_PF - 1 Then
                        Hpos = m
                        Exit For
                    End If
                Next

        End Select

        iDBIndex = Hpos + 1         'DBIndex ist 1 höher als Datagridrow
        'Sichtbaren Bereich von DataGridView_Mat festlegen
        iDBIndexLeft = 1
        ' This counts the records before iDBIndex whose column 1 is 1, turning the database
        ' position into a 1-based grid row; hence the minus 1 below.
        For HpostionDB = 0 To iDBIndex - 1
            If Val(sMat(HpostionDB, 1)) = 1 Then iDBIndexLeft = iDBIndexLeft + 1
        Next

        ' The selection is made with events suppressed, and labels and pzul are then computed once
        ' below.
        bFillMode = True 'Unterdrücke Ereignis "DataGridView_Mat_SelectionChanged"
        DataGridView_Mat.FirstDisplayedScrollingRowIndex = iDBIndexLeft - 1
        DataGridView_Mat.Rows(iDBIndexLeft - 1).Selected = True
        bFillMode = False

        ActualizeLabels() 'Werte von DB auf Label übertragen
        Create_Pzul() 'Mat_pzul berrechnen

    End Sub


    ''' <summary>
    ''' Favourites and search act only on the database grid, so they are disabled while the user
    ''' panel is shown.
    ''' </summary>
    Private Sub MatShowUser()
        bUserMat = True
        '-Menüleiste, Domänenbereich --------------------------------------------------------------------------------------------------------------------------
        ms_View_Favs.Enabled = False 'nur Favoriten anzeigen (Datenbank)
        ms_Edit.Enabled = False 'Favoritenzeichen ändern (Datenbank)
        ms_MatShowDB.Checked = False 'Werkstoff aus Datenbank anzeigen
        ms_MatShowUser.Checked = True  'Benutzerdefinierten Werkstoff anzeigen

        '-Toolleiste, Domänenbereich --------------------------------------------------------------------------------------------------------------------------
        ts_MatShowDB.Checked = False 'Werkstoff aus Datenbank anzeigen
        ts_MatShowUser.Checked = True  'Benutzerdefinierten Werkstoff anzeigen

        ts_FavShow.Enabled = False 'Favoritenkennung anzeigen (Datenbank)
        ts_FavAdd.Enabled = False 'Favoritenkennung editieren (Datenbank)
        ts_TextBox_Find.Enabled = False 'Werkstoff suchen (Datenbank)
        ts_Find.Enabled = False 'Werkstoff suchen (Datenbank)

        '-Panels--------------------------------------------------------------------------------------------------------------------------
        'Werkstoff aus Datenbank anzeigen
        Panel_Mat.Visible = False
        Panel_WSelected.Visible = False

        'Benutzerdefinierten Werkstoff anzeigen
        Panel_UserMat.Visible = True

        'Daten füllen----------------------------------------------------------------------------------------------------------------------------
        Call UserMat_Show()

    End Sub


End Class
