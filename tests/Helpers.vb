' Helpers of the tests. CloseEach runs a step that opens modal windows (message boxes, print and file dialogs) and answers each one
' as it appears, so a test under Xvfb does not block; returns the title of each window answered.
Friend Module Helpers
    Friend Function CloseEach(ByVal stepToRun As Action, Optional ByVal answer As DialogResult = DialogResult.No) As List(Of String)
        Dim seen As New List(Of String)
        Dim mine As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If Not mine.Contains(form) AndAlso form.Modal Then
                                           seen.Add(form.Text)
                                           form.DialogResult = answer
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

    ' Raises a control's event as a user's key or focus change would, e.g. Raise(t1, "KeyDown", args).
    Friend Sub Raise(ByVal control As Control, ByVal eventName As String, ByVal args As EventArgs)
        control.GetType().GetMethod("On" + eventName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(control, {args})
    End Sub

    ' Runs a query that returns no rows through one of the program's helpers (class1 to class4).
    Friend Sub Execute(ByVal helper As Object, ByVal query As String)
        helper.Myreq = query
        helper.Connecting_in_informatique()
        helper.Disconnecting_in_informatique()
    End Sub

    ' The values at the given column indexes of each row that a query returns, joined by "|".
    Friend Function Rows(ByVal helper As Object, ByVal query As String, ByVal ParamArray indexes() As Integer) As List(Of String)
        Dim found As New List(Of String)
        helper.Myreq = query
        helper.Connecting_in_informatique()
        While helper.rdr.Read()
            found.Add(String.Join("|", indexes.Select(Function(i) helper.rdr(i).ToString())))
        End While
        helper.Disconnecting_in_informatique()
        Return found
    End Function
End Module
