' Displays a log or report file whose full path the caller stores in TextBox1.Tag before the form
' loads. On load the form checks that the file exists and titles the window from the file name. It
' then holds a numbered handle that keeps other writers out, reads all the text into TextBox1 and
' releases the handle.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Imports System.IO
Public Class frmReport
	Inherits System.Windows.Forms.Form
	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	Private Sub b_close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles b_close.Click
		Me.Close()
	End Sub
	Private Sub frmReport_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim contents, title As String
        Dim filepath, parts() As String
        Dim nparts, fileno As Integer

        ' If the file is missing, the form shows a message and returns early, leaving the window
        ' title and text unchanged.
        filepath = TextBox1.Tag
        If Not File.Exists(filepath) Then
            MsgBox("Unable to find " & filepath)
            Exit Sub
        End If
        ' Only the part after the last backslash is compared, case-sensitively; for example
        ' "C:\run\short.log" becomes "Short range model log file (short.log)", while
        ' "C:\run\Other.txt" keeps "Other.txt" as the title.
        parts = Split(filepath, "\")
        nparts = parts.Length
        If nparts > 0 Then
            title = parts(nparts - 1)
            If title = "short.log" Then
                title = "Short range model log file (short.log)"
            ElseIf title = "long.log" Then
                title = "Long range model log file (long.log)"
            ElseIf title = "ensemble.log" Then
                title = "Short range ensemble log file (ensemble.log)"
            ElseIf title = "risk.log" Then
                title = "Long range risk log file (risk.log)"
            ElseIf title = "recalibrate.log" Then
                title = "Recalibration log file (recalibrate.log)"
            ElseIf title = "stats.rpt" Then
                title = "Long range model statistics (stats.rpt)"
            ElseIf title = "values.rpt" Then
                title = "Values at risk report (values.rpt)"
            End If
        Else
            title = filepath
        End If
        Me.Text = title
        ' This handle is opened only so that other processes cannot write to the file during the
        ' read; if it cannot be opened, nothing is read.
        fileno = FreeFile()
        Try
            FileOpen(fileno, filepath, OpenMode.Input, OpenAccess.Read, OpenShare.LockWrite)
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Unable to open log file")
            Exit Sub
        End Try
        ' The whole file is read in one call, to its end: a file with multi-byte characters holds
        ' fewer characters than bytes. The file is closed even when the read fails.
        Try
            contents = File.ReadAllText(filepath, System.Text.Encoding.Default)
            Me.TextBox1.Text = contents
        Finally
            FileClose(fileno)
        End Try
    End Sub
End Class
