Imports System.IO
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class CheckFilesTests
    ''' <summary>
    ''' xUnit makes a new instance of the class for each test, so every test calls Workspace.Make
    ''' once and works in its own returned folder.
    ''' </summary>
    Private ReadOnly folder As String = Workspace.Make(False)

    <Fact>
    Public Sub EmptyFolderGetsEveryDefaultFileAndKeepsAnExistingOne()
        ' This file is written first so the later check can show that CheckFiles leaves an
        ' existing file exactly as it was.
        File.WriteAllText(Path.Combine(folder, "pfas.ini"), "DMCex 33" & vbCrLf)
        PFAS.CheckFiles(folder)
        For Each name As String In {"wxstn.dat", "climate.dat", "simb.ini", "values.dat", "risk.ini", "beck.dat", "ensemble.ini", "fbp.ini", "fgm.ini", "odbc.ini", "wx.ini"}
            Assert.True(File.Exists(Path.Combine(folder, name)), name)
        Next
        Assert.Equal({"DMCex 33"}, Lines(folder, "pfas.ini"))
        Assert.Equal(12, Lines(folder, "climate.dat").Length)
    End Sub

    <Fact>
    Public Sub PathOfOneMissingFileWritesThatFileAlone()
        ' The path of one file, joined with a backslash, is passed instead of the folder, and
        ' afterwards the folder must hold beck.dat and nothing else.
        PFAS.CheckFiles(folder & "\beck.dat")
        Assert.Equal({"beck.dat"}, Directory.GetFiles(folder).Select(Function(f) Path.GetFileName(f)).ToArray())
        Assert.Equal("alphaT 0.88", Lines(folder, "beck.dat")(0))
    End Sub
End Class
