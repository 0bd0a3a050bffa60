' Runs a step that opens modal windows (message boxes, print and file dialogs) and closes each one
' as it appears, so a test under Xvfb does not block; returns the title of each window closed.
Friend Module Dialogs
    Friend Function CloseEach(ByVal stepToRun As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim mine As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If Not mine.Contains(form) AndAlso form.Modal Then
                                           seen.Add(form.Text)
                                           form.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            stepToRun()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function
End Module
