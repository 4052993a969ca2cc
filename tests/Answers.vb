' Handlers for WithDialogs and a reader for the program's tab-separated settings files.
Public Module Answers

    ' Acts once on the first modal window of type T; WithDialogs closes all windows afterwards.
    Public Function Answer(Of T As Form)(act As Action(Of T)) As Action(Of Form)
        Dim done = False
        Return Sub(frm)
                   If done OrElse Not TypeOf frm Is T Then Return
                   done = True
                   act(CType(frm, T))
               End Sub
    End Function

    ' The value of the row whose key is sKey (e.g. "dec:") in a file written by DB_Save.
    Public Function IniValue(sFile As String, sKey As String) As String
        For Each sLine In IO.File.ReadAllLines(sFile)
            If sLine.StartsWith(sKey & vbTab) Then Return sLine.Substring(sKey.Length + 1)
        Next
        Return Nothing
    End Function

End Module
