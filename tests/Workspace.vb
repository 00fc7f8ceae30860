Imports System.IO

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

    Function Lines(ByVal folder As String, ByVal name As String) As String()
        Return File.ReadAllLines(Path.Combine(folder, name))
    End Function
End Module
