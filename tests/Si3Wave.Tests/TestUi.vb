' Test helpers: answer the message boxes the program shows, and reach its private handlers.
Public Module TestUi

    ' Closes every message box that opens from now until the returned list is read, recording its text.
    Public Function DismissMessageBoxes() As List(Of String)
        Dim seen As New List(Of String)
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                     If f.GetType().Name = "MessageBoxForm" Then
                                         seen.Add(f.Text & ":" & String.Join("|", f.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                                         f.Close()
                                     End If
                                 Next
                             End Sub
        tmr.Start()
        Return seen
    End Function

    Public Function CallPrivate(target As Object, name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).Invoke(target, args)
    End Function

End Module
