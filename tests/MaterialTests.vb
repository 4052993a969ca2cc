' Materials dialog for the shaft, the hub and key buttons in the trial, the info center.
Public Class MaterialTests

    ''' <summary>
    ''' Selects a grid row the way a click would, by moving the current cell to column 3 of that
    ''' row; the dialog's buttons then act on that row.
    ''' </summary>
    Private Shared Sub PickRow(m As frm_pkc_materials, iRow As Integer)
        m.DataGridView_Mat.CurrentCell = m.DataGridView_Mat.Rows(iRow).Cells(3)
    End Sub

    <Fact>
    Public Sub DatabaseMaterialAcceptedForTheShaftCancelLeavesIt()
        Dim f = StartMain()
        Assert.Equal("246.67", f.Label_MatWelle_pzul.Text)
        ' The grid's row 2 value is kept so the test can show that a new material changes more
        ' than the pressure row.
        Dim sSafety = f.DataGridView1.Rows(2).Cells(1).Value
        ' S235JR: Re 215 N/mm² for 40 mm, S 1.5
        WithDialogs(Sub() f.btn_MatWelle.PerformClick(), Answer(Of frm_pkc_materials)(
            Sub(m)
                PickRow(m, 0)
                m.btn_Accept.PerformClick()
            End Sub))
        ' Grid row 0 is material index 1; index 0 belongs to the user-defined material, as the
        ' next test shows.
        Assert.Equal(1, iMat_Index_Welle)
        Assert.Equal("S235JR", f.Label_MatWelle1.Text)
        ' 215 / 1.5 = 143.33, shown in both the label and grid row 1.
        Assert.Equal("143.33", f.Label_MatWelle_pzul.Text)
        Assert.Equal("143.33", f.DataGridView1.Rows(1).Cells(1).Value)
        Assert.NotEqual(sSafety, f.DataGridView1.Rows(2).Cells(1).Value)
        ' Row 8 is picked but Exit discards it, so the index and pressure stay as accepted before.
        WithDialogs(Sub() f.btn_MatWelle.PerformClick(), Answer(Of frm_pkc_materials)(
            Sub(m)
                PickRow(m, 8)
                m.btn_Exit.PerformClick()
            End Sub))
        Assert.Equal(1, iMat_Index_Welle)
        Assert.Equal("143.33", f.Label_MatWelle_pzul.Text)
        ' In the trial the hub and key buttons only bring up message 99; their indices keep the
        ' defaults 3 and 5.
        Assert.Contains(sLX_MSG(99, 1), WithDialogs(Sub() f.btn_MatNabe.PerformClick()))
        Assert.Contains(sLX_MSG(99, 1), WithDialogs(Sub() f.btn_MatPF.PerformClick()))
        Assert.Equal(3, iMat_Index_Nabe)
        Assert.Equal(5, iMat_Index_PF)
    End Sub

    <Fact>
    Public Sub UserDefinedMaterialAcceptedAndShownAgain()
        Dim f = StartMain()
        WithDialogs(Sub() f.btn_MatWelle.PerformClick(), Answer(Of frm_pkc_materials)(
            Sub(m)
                ' The user panel is opened from the menu; strength 600 with safety 4 gives 600 / 4
                ' = 150.
                m.ms_MatShowUser.PerformClick()
                m.txt_UserMat1.Text = "Special steel"
                m.txt_UserMat4.Text = "600"
                m.txt_UserMatS.Text = "4"
                m.ts_Accept.PerformClick()
            End Sub))
        ' A user-defined material takes index 0, and its safety factor is also written into the
        ' main form's shaft safety field.
        Assert.Equal(0, iMat_Index_Welle)
        Assert.Equal("Special steel", f.Label_MatWelle1.Text)
        Assert.Equal("4", f.TextBox_Input6.Text)
        Assert.Equal("150", f.Label_MatWelle_pzul.Text)
        Assert.Equal("150", f.DataGridView1.Rows(1).Cells(1).Value)
        Dim shown As String = Nothing
        WithDialogs(Sub() f.btn_MatWelle.PerformClick(), Answer(Of frm_pkc_materials)(
            Sub(m)
                ' Reopening the dialog must show the user panel again with the stored name, safety
                ' and pressure, joined into one string for a single assertion.
                shown = String.Join("|", m.Panel_UserMat.Visible, m.txt_UserMat1.Text, m.txt_UserMatS.Text, m.Label_Mat_pzul_User.Text)
                m.btn_ExitUser.PerformClick()
            End Sub))
        Assert.Equal("True|Special steel|4|150", shown)
    End Sub

    <Fact>
    Public Sub SearchAndFavouritesFilterTheListAndFavouritesAreSaved()
        Dim f = StartMain()
        Dim counts As New List(Of Integer)
        WithDialogs(Sub() f.btn_MatWelle.PerformClick(), Answer(Of frm_pkc_materials)(
            Sub(m)
                Dim g = m.DataGridView_Mat
                counts.Add(g.Rows.Count)
                ' A search with no hit leaves zero rows.
                m.ts_TextBox_Find.Text = "xyz"
                m.ts_Find.PerformClick()
                counts.Add(g.Rows.Count)
                ' Padding spaces and lower case do not stop the search from finding exactly one
                ' row.
                m.ts_TextBox_Find.Text = " s 355 "
                m.ts_Find.PerformClick()
                counts.Add(g.Rows.Count)
                ' The favourites button toggles between favourites only and the full list; the
                ' second click restores the full list so that row 8 exists to be picked.
                m.ts_FavShow.PerformClick()
                counts.Add(g.Rows.Count)
                m.ts_FavShow.PerformClick()
                PickRow(m, 8)
                m.ts_FavAdd.PerformClick()
                m.ts_FavShow.PerformClick()
                counts.Add(g.Rows.Count)
                ' The same button used on row 1 of the favourites-only view removes that entry,
                ' and the view shrinks at once.
                PickRow(m, 1)
                m.ts_FavAdd.PerformClick()
                counts.Add(g.Rows.Count)
                m.btn_Exit.PerformClick()
            End Sub))
        ' all 15; a search with no hit empties the list; the next search finds S355J2; 3 favourites;
        ' 42CrMo4 added makes 4; E335 removed while only favourites are shown leaves 3
        Assert.Equal({15, 0, 1, 3, 4, 3}, counts)
        ' matfav.rdb holds one line per material: its number, a tab and a favourite flag; the
        ' ninth line, material 9 (grid row 8 plus one), reads 1, and the line for material 5 reads
        ' 0.
        Dim sFav = IO.File.ReadAllLines(sAppDataFolder & "\matfav.rdb")
        Assert.Equal({"1" & vbTab & "1", "5" & vbTab & "0", "8" & vbTab & "1", "9" & vbTab & "1"}, {sFav(0), sFav(4), sFav(7), sFav(8)})
    End Sub

    <Fact>
    Public Sub CorrectedSafetyFactorOrStrengthShowsThePressureThatIsAccepted()
        Dim f = StartMain()
        Dim shown As New List(Of String)
        WithDialogs(Sub() f.btn_MatWelle.PerformClick(), Answer(Of frm_pkc_materials)(
            Sub(m)
                PickRow(m, 0)
                ' A safety of 0.5 on a database material raises message 81 on leaving the field
                ' and is written back as 1, so the pressure becomes 215 / 1 = 215.
                shown.AddRange(TypeAndLeave(m.TextBox_WS, "0.5", m.btn_Accept))
                shown.Add(m.TextBox_WS.Text & "|" & m.Label_Mat_pzul.Text)
                m.btn_Accept.PerformClick()
            End Sub))
        ' Accept carries the corrected pressure into the main form.
        Assert.Equal("215", f.Label_MatWelle_pzul.Text)
        WithDialogs(Sub() f.btn_MatWelle.PerformClick(), Answer(Of frm_pkc_materials)(
            Sub(m)
                m.ms_MatShowUser.PerformClick()
                ' Typing strength 300 raises no message; safety 0.5 then raises message 81, is set
                ' to 1 and gives pressure 300.
                shown.AddRange(TypeAndLeave(m.txt_UserMat4, "300", m.txt_UserMatS))
                shown.AddRange(TypeAndLeave(m.txt_UserMatS, "0.5", m.txt_UserMat4))
                shown.Add(m.txt_UserMatS.Text & "|" & m.Label_Mat_pzul_User.Text)
                ' A strength of 0 raises message 82 and is written back as 1, which with safety 1
                ' gives pressure 1.
                shown.AddRange(TypeAndLeave(m.txt_UserMat4, "0", m.txt_UserMatS))
                shown.Add(m.txt_UserMat4.Text & "|" & m.Label_Mat_pzul_User.Text)
                m.btn_ExitUser.PerformClick()
            End Sub))
        Assert.Equal({sLX_MSG(81, 1), "1|215", sLX_MSG(81, 1), "1|300", sLX_MSG(82, 1), "1|1"}, shown)
    End Sub

    <Fact>
    Public Sub FavouriteToggleKeepsTheChosenMaterial()
        Dim f = StartMain()
        Dim shown As String = Nothing
        WithDialogs(Sub() f.btn_MatWelle.PerformClick(), Answer(Of frm_pkc_materials)(
            Sub(m)
                PickRow(m, 8)
                ' Toggling the favourite flag of the chosen row must not move the selection away
                ' from 42CrMo4, which Accept then applies.
                m.ms_Edit_Fav.PerformClick()
                shown = m.Label_WBez.Text
                m.btn_Accept.PerformClick()
            End Sub))
        Assert.Equal("42CrMo4", shown)
        Assert.Equal("42CrMo4", f.Label_MatWelle1.Text)
    End Sub

    <Fact>
    Public Sub InfoCenterShowsOperatingFactorAndMaterialTables()
        Dim f = StartMain()
        Dim tables As New List(Of String)
        ' Records the header, row count and first cell of each info-center table that opens.
        Dim read As Action(Of frm_basic_infocenter) = Sub(i) tables.Add(i.lbl_Head.Text & "|" & i.DataGridView1.Rows.Count & "|" & i.DataGridView1.Rows(0).Cells(0).Value)
        WithDialogs(Sub() f.btn_Info_cB.PerformClick(), Answer(read))
        ' The info center opens from inside the materials dialog through a nested WithDialogs; its
        ' snapshot of visible forms already holds the materials dialog, so the inner timer leaves
        ' that dialog open.
        WithDialogs(Sub() f.btn_MatWelle.PerformClick(),
                    Answer(Of frm_pkc_materials)(Sub(m) WithDialogs(Sub() m.btn_Info_Mat.PerformClick(), Answer(read))))
        ' The operating-factor table has four rows, the material table two.
        Assert.Equal({sLX_Main_Header_Label_Buttons(13) & "|4|uniform, no shocks", sLX_Mat_Buttons(3) & "|2|steel (ductile)"}, tables)
    End Sub

End Class
