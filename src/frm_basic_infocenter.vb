''' <summary>
''' Shows a read-only info table in DataGridView1 and picks one of two tables by iInfoScreen when
''' the form loads. Info_cB_Load and Info_S_Load run, and the localized form title and button text
''' are set, before either table is built. Show_cB and Show_S then rebuild the grid the same way:
''' array row 0 gives the column headers, row 1 the widths, and later rows the cells. OK only closes
''' the form.
''' </summary>
Public Class frm_basic_infocenter
    Private Sub frm_basic_infocenter_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call Info_cB_Load()
        Call Info_S_Load()
        Me.Text = sLX_General(1)

        'Buttons:
        btn_OK.Text = sLX_General(10)

        ' Only values 1 and 2 are handled; any other value leaves the grid as it was designed.
        Select Case iInfoScreen
            Case 1 : Call Show_cB()
            Case 2 : Call Show_S()
        End Select
    End Sub

    Private Sub Show_cB()
        lbl_Head.Text = sLX_Main_Header_Label_Buttons(13)

        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.FromArgb(224, 224, 224)

        With DataGridView1
            .RowCount = 1
            ' Removing every column also drops the rows, so the columns added below start from an
            ' empty grid.
            .ColumnCount = 0
            .Refresh()


            'DataGridView
            .Columns.Add("Art", sInfo_cB(0, 0))
            ' Val reads the leading number from the width text, so "120px" gives 120.
            .Columns("Art").Width = Val(sInfo_cB(1, 0))
            .Columns("Art").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("cB", sInfo_cB(0, 1))
            .Columns("cB").Width = Val(sInfo_cB(1, 1))
            .Columns("cB").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("AW", sInfo_cB(0, 2))
            .Columns("AW").Width = Val(sInfo_cB(1, 2))
            .Columns("AW").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("Bsp", sInfo_cB(0, 3))
            .Columns("Bsp").Width = Val(sInfo_cB(1, 3))
            .Columns("Bsp").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            ' Array rows 2 to 5 become four grid rows, with each entry filling the columns in the
            ' order they were added.
            For i = 2 To 5
                .Rows.Add(sInfo_cB(i, 0), sInfo_cB(i, 1), sInfo_cB(i, 2), sInfo_cB(i, 3))
            Next

        End With
    End Sub

    Private Sub Show_S()
        lbl_Head.Text = sLX_Mat_Buttons(3)

        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.FromArgb(224, 224, 224)

        With DataGridView1
            .RowCount = 1
            .ColumnCount = 0
            .Refresh()


            'DataGridView
            .Columns.Add("W", sInfo_S(0, 0))
            .Columns("W").Width = Val(sInfo_S(1, 0))
            .Columns("W").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("pzul", sInfo_S(0, 1))
            .Columns("pzul").Width = Val(sInfo_S(1, 1))
            .Columns("pzul").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns.Add("S", sInfo_S(0, 2))
            .Columns("S").Width = Val(sInfo_S(1, 2))
            .Columns("S").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            ' Only array rows 2 and 3 are shown, so this table always has two data rows.
            For i = 2 To 3
                .Rows.Add(sInfo_S(i, 0), sInfo_S(i, 1), sInfo_S(i, 2))
            Next

        End With
    End Sub

    Private Sub btn_OK_Click(sender As System.Object, e As System.EventArgs) Handles btn_OK.Click
        Me.Close()
    End Sub
End Class
