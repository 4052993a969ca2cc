Module mdl_start

    Public Sub Main()
        Application.Run(frm_pkc_main)
    End Sub

End Module
