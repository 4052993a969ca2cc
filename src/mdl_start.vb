''' <summary>
''' Enables visual styles, then runs the main form as the application loop.
''' </summary>
Module mdl_start

    Public Sub Main()
        Application.EnableVisualStyles()
        Application.Run(frm_pkc_main)
    End Sub

End Module
