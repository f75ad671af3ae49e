' Test helpers: answer the message boxes the program shows, and reach its private handlers.
Public Module TestUi

    Private Dismisser As Timer

    ' Closes every message box that opens from now until the next call, recording its text.
    Public Function DismissMessageBoxes() As List(Of String)
        Dim seen As New List(Of String)
        Dismisser?.Stop()
        Dim tmr As New Timer With {.Interval = 50}
        Dismisser = tmr
        AddHandler tmr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                     If f.GetType().Name = "MessageBoxForm" Then
                                         ' Mono's message box draws its text and keeps it in the field msgbox_text.
                                         Dim msg = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)?.GetValue(f)
                                         seen.Add(f.Text & ":" & String.Join("|", f.Controls.Cast(Of Control).Select(Function(c) c.Text)) & ":" & msg)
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
