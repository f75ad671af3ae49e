''' <summary>
''' Restart helper started by Si3Wave (MDItbl.RestartApplication) as
'''   RestartLauncher.exe "pid" "waitMs" command line...
''' It waits until process pid has ended, but no longer than waitMs milliseconds, and then starts
''' the command line again: its first token is the program, the rest is passed on unchanged.
''' </summary>
Module RestartLauncher

    Function Main() As Integer
        ' The raw command line is read, not the split arguments, so the program's own command line
        ' is passed on with its quoting as the caller built it.
        Dim line As String = Environment.CommandLine
        Dim pos As Integer = 0
        NextToken(line, pos)                         ' this program's own path
        Dim pidText As String = NextToken(line, pos)
        Dim waitText As String = NextToken(line, pos)
        Dim pid, waitMs As Integer
        If Not Integer.TryParse(pidText, pid) OrElse Not Integer.TryParse(waitText, waitMs) OrElse waitMs < 0 Then
            Console.Error.WriteLine("usage: RestartLauncher ""pid"" ""waitMs"" command line")
            Return 1
        End If
        Dim fileName As String = NextToken(line, pos)
        Dim arguments As String = line.Substring(pos).Trim()
        If fileName = "" Then
            Console.Error.WriteLine("usage: RestartLauncher ""pid"" ""waitMs"" command line")
            Return 1
        End If

        WaitForEnd(pid, waitMs)

        Dim info As New ProcessStartInfo(fileName, arguments)
        info.UseShellExecute = False
        Process.Start(info)
        Return 0
    End Function

    ''' <summary>Waits until the process has ended or waitMs has passed; a process already gone returns at once.</summary>
    Private Sub WaitForEnd(pid As Integer, waitMs As Integer)
        Dim deadline As DateTime = DateTime.UtcNow.AddMilliseconds(waitMs)
        ' Polled, because the process is not a child of this one.
        Do While DateTime.UtcNow < deadline
            Try
                Using p As Process = Process.GetProcessById(pid)
                    If p.HasExited Then Exit Do
                End Using
            Catch ex As ArgumentException
                Exit Do                              ' no such process any more
            Catch ex As InvalidOperationException
                Exit Do
            End Try
            Threading.Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>
    ''' Reads one token from pos on, with the Windows command-line rules: whitespace separates
    ''' tokens outside quotes, a quote toggles quoting and is dropped, 2n backslashes before a quote
    ''' give n backslashes, 2n+1 give n and a literal quote. pos is left after the token.
    ''' </summary>
    Private Function NextToken(line As String, ByRef pos As Integer) As String
        Do While pos < line.Length AndAlso Char.IsWhiteSpace(line(pos))
            pos += 1
        Loop
        Dim sb As New Text.StringBuilder()
        Dim quoted As Boolean = False
        Do While pos < line.Length
            Dim c As Char = line(pos)
            If c = "\"c Then
                Dim n As Integer = 0
                Do While pos < line.Length AndAlso line(pos) = "\"c
                    n += 1 : pos += 1
                Loop
                If pos < line.Length AndAlso line(pos) = """"c Then
                    sb.Append("\"c, n \ 2)
                    If n Mod 2 = 1 Then
                        sb.Append(""""c)
                        pos += 1
                    End If
                Else
                    sb.Append("\"c, n)
                End If
            ElseIf c = """"c Then
                quoted = Not quoted
                pos += 1
            ElseIf Char.IsWhiteSpace(c) AndAlso Not quoted Then
                Exit Do
            Else
                sb.Append(c)
                pos += 1
            End If
        Loop
        Return sb.ToString()
    End Function

End Module
