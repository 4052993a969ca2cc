' Starts the program as Sub Main joins it and answers the modal windows a test reaches.
Public Module Program

    ' The default instance of the main form, the one the other forms read.
    Public ReadOnly Property Main As frm_pkc_main
        Get
            Return Global.pkc.My.MyProject.Forms.frm_pkc_main
        End Get
    End Property

    ' Closes the running main window and starts it again; a new settings folder unless kept.
    Public Function StartMain(Optional bKeepSettings As Boolean = False) As frm_pkc_main
        If Main.Visible Then WithDialogs(Sub() Main.Close())
        If Not bKeepSettings Then
            sAppDataFolder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()) & "\LORMELIN"
        End If
        ' A new process starts unloaded; the designer's radio buttons recalculate otherwise.
        bStartLoadFinished = False
        WithDialogs(Sub() Main.Show())
        Return Main
    End Function

    ' Runs the action while a timer closes each modal window that opens (message boxes, dialogs),
    ' after handing it to the handler; returns the captions of the windows it closed.
    Public Function WithDialogs(action As Action, Optional handler As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim shownBefore = Application.OpenForms.Cast(Of Form).Where(Function(frm) frm.Visible).ToList()
        Dim t As New Timer With {.Interval = 150}
        AddHandler t.Tick, Sub()
                               For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If frm.Modal AndAlso frm.Visible AndAlso Not shownBefore.Contains(frm) Then
                                       seen.Add(frm.Text)
                                       If handler IsNot Nothing Then handler(frm)
                                       If Not frm.IsDisposed AndAlso frm.Visible Then frm.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return seen
    End Function

    ' Calls a handler or method of the main form that the program reaches through an event.
    Public Sub Raise(sName As String, ParamArray args() As Object)
        GetType(frm_pkc_main).GetMethod(sName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(Main, args)
    End Sub

End Module
