' Stand-in for ChDrive of Microsoft.VisualBasic, which throws under Mono on a path without a
' drive letter: a path with a drive letter is handed on, any other is left where it is.
Module mdl_chdrive

    Public Sub ChDrive(ByVal sPath As String)
        If sPath Like "[A-Za-z]:*" Then FileSystem.ChDrive(sPath)
    End Sub

End Module
