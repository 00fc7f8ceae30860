' Stand-in for the Windows command processor (cmd.exe), which is not on this machine. It runs the
' lines that PFAS writes into its @.bat scripts, and no others: @ECHO OFF; echo, to the console or
' redirected; date /t and time /t; "if [not] exist X" before del (a name may end in *), goto,
' copy or "(echo ...)"; a quoted program with quoted arguments and >, >> or >> ... 2>&1; labels
' such as :end; pause, which does not wait.
Imports System.Globalization
Imports System.IO
Imports System.Text

Module CommandProcessor

    Function RunScript(ByVal script As String) As Integer
        Dim lines As String() = File.ReadAllLines(Local(script))
        Dim n As Integer = 0
        While n < lines.Length
            Dim label As String = Run(lines(n).Trim())
            n += 1
            If label IsNot Nothing Then
                n = Array.FindIndex(lines, Function(l) String.Equals(l.Trim(), ":" & label, StringComparison.OrdinalIgnoreCase)) + 1
                If n = 0 Then Exit While
            End If
        End While
        Return 0
    End Function

    ''' <summary>
    ''' Runs one line and returns the label that a goto names, or Nothing.
    ''' </summary>
    Private Function Run(ByVal line As String) As String
        Dim words As List(Of String) = Split(line)
        If words.Count = 0 OrElse line.StartsWith(":") Then Return Nothing
        Dim verb As String = words(0).ToLowerInvariant()
        If verb = "if" Then
            Dim negate As Boolean = words(1).ToLowerInvariant() = "not"
            Dim k As Integer = If(negate, 3, 2)
            Dim found As String = Local(Unquote(words(k)))
            If (File.Exists(found) OrElse Directory.Exists(found)) = negate Then Return Nothing
            Dim rest As String = String.Join(" ", words.Skip(k + 1))
            If rest.StartsWith("(") AndAlso rest.EndsWith(")") Then rest = rest.Substring(1, rest.Length - 2)
            Return Run(rest)
        End If

        Dim target As String = Nothing, append As Boolean, errorsToo As Boolean
        Dim command As New List(Of String)
        Dim i As Integer = 0
        While i < words.Count
            If words(i) = ">" OrElse words(i) = ">>" Then
                append = words(i) = ">>"
                target = Local(Unquote(words(i + 1)))
                i += 1
            ElseIf words(i) = "2>&1" Then
                errorsToo = True
            Else
                command.Add(words(i))
            End If
            i += 1
        End While

        Select Case verb
            Case "@echo", "pause"
            Case "echo"
                Output(String.Join(" ", command.Skip(1)) & Environment.NewLine, target, append)
            Case "date"
                Output(DateTime.Now.ToString("ddd MM/dd/yyyy", CultureInfo.InvariantCulture) & Environment.NewLine, target, append)
            Case "time"
                Output(DateTime.Now.ToString("hh:mm tt", CultureInfo.InvariantCulture) & Environment.NewLine, target, append)
            Case "goto"
                Return command(1)
            Case "copy"
                File.Copy(Local(Unquote(command(1))), Local(Unquote(command(2))), True)
            Case "del"
                Dim pattern As String = Local(Unquote(command(1)))
                For Each name As String In Directory.GetFiles(Path.GetDirectoryName(pattern), Path.GetFileName(pattern))
                    File.Delete(name)
                Next
            Case Else
                RunProgram(Unquote(command(0)), String.Join(" ", command.Skip(1)), target, append, errorsToo)
        End Select
        Return Nothing
    End Function

    Private Sub RunProgram(ByVal program As String, ByVal arguments As String, ByVal target As String, ByVal append As Boolean, ByVal errorsToo As Boolean)
        If Not File.Exists(Local(program)) Then
            Output("'" & program & "' is not recognized as an internal or external command" & Environment.NewLine, If(errorsToo, target, Nothing), append)
            Return
        End If
        Dim info As New ProcessStartInfo(Local(program), arguments) With {
            .UseShellExecute = False,
            .RedirectStandardOutput = target IsNot Nothing,
            .RedirectStandardError = errorsToo}
        Using started As Process = Process.Start(info)
            Dim errors As Task(Of String) = If(errorsToo, started.StandardError.ReadToEndAsync(), Task.FromResult(""))
            Dim text As String = If(target IsNot Nothing, started.StandardOutput.ReadToEnd(), "")
            started.WaitForExit()
            If target IsNot Nothing Then Output(text & errors.Result, target, append)
        End Using
    End Sub

    Private Sub Output(ByVal text As String, ByVal target As String, ByVal append As Boolean)
        If target Is Nothing Then
            Console.Write(text)
        ElseIf append Then
            File.AppendAllText(target, text)
        Else
            File.WriteAllText(target, text)
        End If
    End Sub

    ''' <summary>
    ''' The words of a line, split at spaces outside quotes; a quoted word keeps its quotes.
    ''' </summary>
    Private Function Split(ByVal line As String) As List(Of String)
        Dim words As New List(Of String), word As New StringBuilder, quoted As Boolean
        For Each c As Char In line
            If c = """"c Then quoted = Not quoted
            If c = " "c AndAlso Not quoted Then
                If word.Length > 0 Then words.Add(word.ToString())
                word.Clear()
            Else
                word.Append(c)
            End If
        Next
        If word.Length > 0 Then words.Add(word.ToString())
        Return words
    End Function

    Function Unquote(ByVal word As String) As String
        Return word.Replace("""", "")
    End Function

    ''' <summary>
    ''' A path of the scripts, whose folders are split by backslashes, as this machine writes it.
    ''' </summary>
    Function Local(ByVal name As String) As String
        Return name.Replace("\"c, Path.DirectorySeparatorChar)
    End Function

End Module
