' File helpers: text files of separated fields in sDB_Field, and the settings folder copy.
Module mdl_basic_db

    ' Line breaks inside a field (the multi-line remark) are written as the symbols for CR and LF,
    ' so each row stays one line of the file.
    Private ReadOnly sCR As String = ChrW(&H240D)
    Private ReadOnly sLF As String = ChrW(&H240A)

    Public Sub DB_Load(ByVal sFName As String, ByVal sSeparator As String)

        ' A missing file leaves sDB_Field and both counts as they were, so callers keep seeing the
        ' previous table.
        If IO.File.Exists(sFName) = False Then Exit Sub

        Dim sLines As New List(Of String)(IO.File.ReadAllLines(sFName, Text.Encoding.UTF8))
        ' Trailing empty lines are dropped so they do not count as rows, but an empty line between
        ' rows still makes a row.
        While sLines.Count > 0 AndAlso sLines(sLines.Count - 1) = ""
            sLines.RemoveAt(sLines.Count - 1)
        End While

        ' The table is cleared first so fields of an earlier, wider table do not show through in
        ' shorter rows.
        Array.Clear(sDB_Field, 0, sDB_Field.Length)
        ' Both counts hold last indexes, not numbers: a 3-line file gives 2, and an empty file
        ' gives -1, so the loop below runs no times.
        iDB_Field_ZeilenCount = sLines.Count - 1
        iDB_Field_SpaltenCount = 0

        For i = 0 To iDB_Field_ZeilenCount
            ' The CR and LF symbols are turned back into real line breaks before splitting. The
            ' table holds rows 0 to 999 and fields 0 to 59.
            Dim sFields() As String = Split(sLines(i).Replace(sCR, vbCr).Replace(sLF, vbLf), sSeparator)
            For k = 0 To sFields.Length - 1
                sDB_Field(i, k) = sFields(k)
            Next
            ' SpaltenCount ends as the largest field index of any row; for example, rows of 2 and
            ' 4 fields give 3.
            If sFields.Length - 1 > iDB_Field_SpaltenCount Then iDB_Field_SpaltenCount = sFields.Length - 1
        Next

    End Sub

    Public Sub DB_Save(ByVal sFName As String, ByVal sSeparator As String, ByVal iLastRow As Integer, ByVal iLastColumn As Integer)

        ' iLastRow and iLastColumn are inclusive indexes, the same form as the counts DB_Load
        ' sets.
        Dim sLines(iLastRow) As String

        For i = 0 To iLastRow
            Dim sFields(iLastColumn) As String
            For k = 0 To iLastColumn
                sFields(k) = sDB_Field(i, k)
            Next
            ' Line breaks are swapped for the symbols only after joining, so each row stays one
            ' file line; DB_Load reverses this.
            sLines(i) = Join(sFields, sSeparator).Replace(vbCr, sCR).Replace(vbLf, sLF)
        Next

        ' The file is written as UTF-8 without a byte order mark, matching the UTF-8 read in
        ' DB_Load.
        IO.File.WriteAllLines(sFName, sLines, New Text.UTF8Encoding(False))

    End Sub

    Public Function FileExists(ByVal sPath As String) As Boolean
        Return IO.File.Exists(sPath)
    End Function

    Public Function FolderExists(ByVal sPath As String) As Boolean
        Return IO.Directory.Exists(sPath)
    End Function

    Public Sub CopyFolder(ByVal sSource As String, ByVal sDestination As String, ByVal bSubFolders As Boolean, ByVal bOverwrite As Boolean)

        Dim diSource As New IO.DirectoryInfo(sSource)
        IO.Directory.CreateDirectory(sDestination)

        For Each fi As IO.FileInfo In diSource.GetFiles()
            ' Without bOverwrite, files already at the destination are kept; CopyTo overwrites
            ' only when this check lets it through.
            If bOverwrite Or Not IO.File.Exists(sDestination & "\" & fi.Name) Then
                fi.CopyTo(sDestination & "\" & fi.Name, True)
            End If
        Next

        If bSubFolders Then
            For Each di As IO.DirectoryInfo In diSource.GetDirectories()
                ' Recursion passes True for subfolders because this branch only runs when
                ' bSubFolders is set.
                CopyFolder(di.FullName, sDestination & "\" & di.Name, True, bOverwrite)
            Next
        End If

    End Sub

End Module
