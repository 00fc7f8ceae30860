Imports System.IO
Imports System.Windows.Forms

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
    ''' Presses OK on the next message box that the program shows, so that a job whose every path
    ''' ends in a notice does not wait for a person.
    ''' </summary>
    Sub AnswerMessageBox()
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                        If open.Modal Then
                                            answer.Stop()
                                            open.Close()
                                        End If
                                    Next
                                End Sub
        answer.Start()
    End Sub

    Function Lines(ByVal folder As String, ByVal name As String) As String()
        Return File.ReadAllLines(Path.Combine(folder, name))
    End Function
End Module
