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
        Dim reply, ss As String
        Dim rw, RowAry() As String
        Dim nr, Fmd0 As Integer

        ' The caller must put the full file path in TextBox1.Tag before the form loads. If the
        ' load exits early, the designer's placeholder text stays in the box.
        rw = TextBox1.Tag
        If Not File.Exists(rw) Then
            MsgBox("Unable to find " & rw)
            Exit Sub
        End If
        RowAry = Split(rw, "\")
        nr = RowAry.Length
        If nr > 0 Then
            ss = RowAry(nr - 1)
            ' These names are matched exactly. Any other file keeps its bare file name as the
            ' window title.
            If ss = "short.log" Then
                ss = "Short range model log file (short.log)"
            ElseIf ss = "long.log" Then
                ss = "Long range model log file (long.log)"
            ElseIf ss = "ensemble.log" Then
                ss = "Short range ensemble log file (ensemble.log)"
            ElseIf ss = "risk.log" Then
                ss = "Long range risk log file (risk.log)"
            ElseIf ss = "recalibrate.log" Then
                ss = "Recalibration log file (recalibrate.log)"
            ElseIf ss = "stats.rpt" Then
                ss = "Long range model statistics (stats.rpt)"
            ElseIf ss = "values.rpt" Then
                ss = "Values at risk report (values.rpt)"
            End If
        Else
            ss = rw
        End If
        Me.Text = ss
        Fmd0 = FreeFile()
        Try
            ' LockWrite lets other readers share the file but blocks writes while it is open.
            FileOpen(Fmd0, rw, OpenMode.Input, OpenAccess.Read, OpenShare.LockWrite)
        Catch eRPT As Exception
            MsgBox(eRPT.Message & vbCr & "Unable to open log file")
            Exit Sub
        End Try
        ' The whole file is read in one call, to its end: a file with multi-byte characters holds
        ' fewer characters than bytes. The file is closed even when the read fails.
        Try
            reply = File.ReadAllText(rw, System.Text.Encoding.Default)
            Me.TextBox1.Text = reply
        Finally
            FileClose(Fmd0)
        End Try
    End Sub
End Class
