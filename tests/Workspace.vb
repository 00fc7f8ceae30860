Imports System.IO
Imports System.Windows.Forms
Imports System.Diagnostics

''' <summary>
''' A new, empty workspace folder for one test, opened as the program opens one: FoldPath holds it.
''' </summary>
Module Workspace
    ''' <summary>
    ''' With defaults, the folder holds every file that CheckFiles writes, as New Workspace leaves it;
    ''' the editors then find their files and show no message box.
    ''' </summary>
    Function Make(Optional ByVal defaults As Boolean = True) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "pfas-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        PFAS.FoldPath = folder
        PFAS.logoption = False
        If defaults Then PFAS.CheckFiles(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Closes every message box or report that the program shows modally until it is disposed, so
    ''' that a job whose every path ends in one does not wait for a person; shown, when given, takes
    ''' the text of each control of each window closed.
    ''' </summary>
    Function AnswerDialogs(Optional ByVal shown As List(Of String) = Nothing) As Timer
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                        If Not open.Modal Then Continue For
                                        If shown IsNot Nothing Then shown.AddRange(open.Controls.Cast(Of Control).Select(Function(c) c.Text))
                                        open.Close()
                                    Next
                                End Sub
        answer.Start()
        Return answer
    End Function

    ''' <summary>
    ''' Waits, up to a minute, for a run script that was started without waiting to leave the file
    ''' with the given text in it.
    ''' </summary>
    Function WaitFor(ByVal folder As String, ByVal name As String, Optional ByVal text As String = "") As String
        Dim file As String = Path.Combine(folder, name)
        Dim content As String = ""
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do While watch.Elapsed.TotalSeconds < 60
            Try
                content = IO.File.ReadAllText(file)
                If content.Contains(text) Then Return content
            Catch ex As IOException
            End Try
            Threading.Thread.Sleep(200)
        Loop
        Throw New TimeoutException(name & " was not written: " & content)
    End Function

    ''' <summary>
    ''' An ESRI ASCII grid of 40 by 30 cells of half a unit from (-130, 50), nodata in the three
    ''' western columns, with value(row, col) in the others.
    ''' </summary>
    Sub WriteGrid(ByVal folder As String, ByVal name As String, ByVal value As Func(Of Integer, Integer, Integer))
        Dim lines As New List(Of String) From {"ncols 40", "nrows 30", "xllcorner -130", "yllcorner 50", "cellsize 0.5", "nodata_value -9999"}
        For row As Integer = 0 To 29
            lines.Add(String.Join(" ", Enumerable.Range(0, 40).Select(Function(col) If(col < 3, -9999, value(row, col)))))
        Next
        IO.File.WriteAllLines(Path.Combine(folder, name), lines)
    End Sub

    ''' <summary>
    ''' Puts a tab in place of the space between key and value in the six header lines of a grid.
    ''' </summary>
    Sub TabbedHeader(ByVal folder As String, ByVal name As String)
        IO.File.WriteAllLines(Path.Combine(folder, name), Lines(folder, name).Select(Function(line, row) If(row < 6, line.Replace(" ", vbTab), line)).ToArray())
    End Sub

    Function Lines(ByVal folder As String, ByVal name As String) As String()
        Return File.ReadAllLines(Path.Combine(folder, name))
    End Function
End Module
