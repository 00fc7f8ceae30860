' Loads up to twelve rows of station values from climate.dat in FoldPath into per-row arrays of
' text boxes and two toggle buttons, lets the user edit them, and writes every loaded row back on
' Save. Load fills the controls and sets the shared CounterLoop, which Save uses as its row count,
' so Load must run before Save. The shared DataFlag is cleared once loading ends, set by any edit
' or toggle, and checked by Save to decide whether RecalNotice is called. Cancel closes without
' writing, and the key handlers filter input and move focus across a row and down to the next.
Option Strict Off
Option Explicit On
Partial Friend Class frmClimEdit
    Inherits System.Windows.Forms.Form
    '*****************************************************************************
    ' Temp and Precip station data sub region
    'ClimEdit.frm
    '*****************************************************************************
    Public WithEvents Command1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents Command2 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents Label10 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text5 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text6 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray

    Public Shared Property DefInstance() As frmClimEdit
        Get
            ' A disposed form cannot be shown again, so a closed default instance is replaced by a
            ' fresh one on the next access.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag stays raised only while the constructor runs.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmClimEdit()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmClimEdit)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click

        ' Clearing the flag and closing leaves climate.dat untouched, so any edits are dropped and
        ' RecalNotice is not triggered.
        DataFlag = 0

        Me.Close()


    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Dim Index As Short = Command2.GetIndex(CType(eventSender, System.Windows.Forms.Button))

        ' Any text other than "Matted" counts as Standing, so the button always ends on one of the
        ' two values.
        If Command2(Index).Text = "Matted" Then
            Command2(Index).Text = "Standing"
        Else
            Command2(Index).Text = "Matted"
        End If
        DataFlag = 1

    End Sub

    Private Sub frmClimEdit_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        On Error GoTo ErrHand
        Dim FileNumber As Integer
        FileNumber = FreeFile()
        Dim FileLines() As String
        Dim LineCount As Short
        Dim CheckFile As Boolean
        Dim TempLine, TempCut As String
        Dim TempX() As String
        ' FileLines is filled from index 1, so index 0 is never used and row n of the form takes
        ' FileLines(n).
        ReDim FileLines(15)

        LineCount = 0
        ' CounterLoop is shared with Save_Click, which writes back exactly this many rows.
        CounterLoop = 0
        ReDim TempX(15)

        InitFile = FoldPath & "\" & "climate.dat"
        ' When the file is reported missing, CheckFiles gets the path before the open is tried; a
        ' failed open or read jumps to ErrHand.
        CheckFile = FileExists(InitFile, 1)
        If CheckFile = False Then
            CheckFiles(InitFile)
        End If


        FileOpen(FileNumber, InitFile, OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1)

        Do Until EOF(FileNumber)
            TempLine = LineInput(FileNumber)
            TempLine = Trim(TempLine)
            ' Blank lines and one-character lines are skipped. Row numbers count only the lines
            ' kept, and lines past the fifteenth are not kept.
            If Len(TempLine) > 1 And CounterLoop < 15 Then
                CounterLoop = CounterLoop + 1
                FileLines(CounterLoop) = TempLine
            End If
        Loop
        FileClose(FileNumber)
        If CounterLoop > 12 Then CounterLoop = 12

        For LineCount = 1 To CounterLoop
            TempLine = FileLines(LineCount)
            ' Tabs and runs of spaces are collapsed to single spaces, and a space left by a leading
            ' tab is trimmed, so Split gives one element per column. For example "Jan<tab>10   2"
            ' becomes "Jan 10 2".
            Do While InStr(TempLine, vbTab) > 0
                TempLine = Replace(TempLine, vbTab, " ")
            Loop
            Do While InStr(TempLine, "  ") > 0
                TempLine = Replace(TempLine, "  ", " ")
            Loop

            TempX = Split(Trim(TempLine), " ")
            ' Padding the array to 15 lets indexes up to 8 be read even when a line has fewer
            ' columns, so missing columns end up as empty boxes instead of raising an error.
            ReDim Preserve TempX(15)
            ' Column 0 is not read back. Each value is cut to 10 characters and blanked if not
            ' numeric, so "abc" loads as an empty box that Save will then reject.
            TempCut = Trim(Strings.Left(TempX(1), 10))
            If Not IsNumeric(TempCut) Then
                TempCut = ""
            End If

            Text1(LineCount - 1).Text = TempCut

            TempCut = Trim(Strings.Left(TempX(2), 10))
            If Not IsNumeric(TempCut) Then
                TempCut = ""
            End If

            Text2(LineCount - 1).Text = TempCut

            TempCut = Trim(Strings.Left(TempX(3), 10))

            If Not IsNumeric(TempCut) Then
                TempCut = ""
            End If

            Text3(LineCount - 1).Text = TempCut
            TempCut = Trim(Strings.Left(TempX(5), 10))

            If Not IsNumeric(TempCut) Then
                TempCut = ""
            End If

            Text5(LineCount - 1).Text = TempCut
            ' Column 4 is never loaded, and Save writes -999 in its place.
            TempCut = Trim(Strings.Left(TempX(8), 10))

            If Not IsNumeric(TempCut) Then
                TempCut = ""
            End If
            Text6(LineCount - 1).Text = TempCut

            TempCut = Trim(Strings.Left(TempX(6), 10))

            ' Only the exact code "M2" shows as Green, and any other code shows as Leafless and is
            ' saved as M1.
            If TempCut = "M2" Then
                Command1(LineCount - 1).Text = "Green"
            Else
                Command1(LineCount - 1).Text = "Leafless"
            End If

            TempCut = Trim(Strings.Left(TempX(7), 10))

            ' Only "O1a" shows as Matted, and any other code, including a missing one, is saved as
            ' O1b.
            If TempCut = "O1a" Then
                Command2(LineCount - 1).Text = "Matted"
            Else
                Command2(LineCount - 1).Text = "Standing"
            End If
        Next LineCount
        ' Setting each box's Text above fires its TextChanged handler, which sets DataFlag to 1,
        ' so it is reset here to mean "no user edits yet".
        DataFlag = 0
        Exit Sub
ErrHand:
        ' FileClose with no argument closes every file opened with FileOpen, and Resume ErrExit
        ' leaves the procedure, so DataFlag is not reset on this path.
        MsgBox("Error # " & Str(Err.Number) & " was generated by " & Err.Source & vbCr & Err.Description, MsgBoxStyle.OkOnly, "Error")
        FileClose()
        Resume ErrExit
ErrExit:
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim Index As Short = Command1.GetIndex(CType(eventSender, System.Windows.Forms.Button))

        If Command1(Index).Text = "Leafless" Then
            Command1(Index).Text = "Green"
            ' Either branch marks the data as changed.
            DataFlag = 1
        Else
            Command1(Index).Text = "Leafless"
            DataFlag = 1
        End If

    End Sub

    Private Sub Save_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Save.Click

        Dim LineCount As Short
        Dim MaxCount As Short
        Dim FileNumber As Integer
        Dim LineCheck As String
        Dim Value1, Value2, Value3, Value5, Value6 As String
        Dim FileText As String
        Dim StateCode, CoverCode As String
        On Error GoTo ErrHand

        InitFile = FoldPath & "\" & "climate.dat"

        LineCheck = "Value missing or out of range"
        ' Rows 0 to CounterLoop - 1 are checked and written, and if Load never ran CounterLoop may
        ' not match the form.
        MaxCount = CounterLoop
        LineCount = 0

        ' The first non-numeric field, checked row by row and left to right, gets focus, and
        ' nothing is written. For example "1.2.3" gets past the key filter but fails IsNumeric
        ' here.
        Do While LineCount <> MaxCount
            If IsNumeric(Text1(LineCount).Text) = False Then
                MsgBox(LineCheck)
                Text1(LineCount).Focus()
                Exit Sub
            End If
            If IsNumeric(Text2(LineCount).Text) = False Then
                MsgBox(LineCheck)
                Text2(LineCount).Focus()
                Exit Sub
            End If
            If IsNumeric(Text3(LineCount).Text) = False Then
                MsgBox(LineCheck)
                Text3(LineCount).Focus()
                Exit Sub
            End If

            If IsNumeric(Text5(LineCount).Text) = False Then
                MsgBox(LineCheck)
                Text5(LineCount).Focus()
                Exit Sub
            End If
            If IsNumeric(Text6(LineCount).Text) = False Then
                MsgBox(LineCheck)
                Text6(LineCount).Focus()
                Exit Sub
            End If
            LineCount = LineCount + 1
        Loop
        FileNumber = FreeFile()
        ' Output mode truncates climate.dat, so the file holds only the rows written below.
        FileOpen(FileNumber, InitFile, OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1)
        LineCount = 0
        Do While LineCount <> MaxCount
            If Command1(LineCount).Text = "Green" Then
                StateCode = "M2"
            Else
                StateCode = "M1"
            End If

            If Command2(LineCount).Text = "Matted" Then
                CoverCode = "O1a"

            Else
                CoverCode = "O1b"
            End If

            Value1 = Text1(LineCount).Text
            Value2 = Text2(LineCount).Text
            Value3 = Text3(LineCount).Text
            Value5 = Text5(LineCount).Text
            Value6 = Text6(LineCount).Text
            ' For a row labelled "Jan" with values 10, 2, 5, 3, 7, Green and Matted, this appends
            ' "Jan 10 2 5 -999 3 M2 O1a 7 " followed by vbCr, matching the column positions Load
            ' reads.
            FileText = FileText & Label10(LineCount).Text & " " & Value1 & " " & Value2 & " " & Value3 & " " & "-999" & " " & Value5 & " " & StateCode & " " & CoverCode & " " & Value6 & " " & vbCr
            LineCount = LineCount + 1

        Loop
        ' FileText already ends each row with vbCr, and PrintLine adds a line terminator after
        ' the last row.
        PrintLine(FileNumber, FileText)
        FileClose(FileNumber)

        ' RecalNotice is called only when a field or toggle changed since loading.
        If DataFlag = 1 Then RecalNotice()

        Me.Close()

        Exit Sub
ErrHand:
        ' A failed write also lands here and the form stays open.
        MsgBox("Error # " & Str(Err.Number) & " was generated by " & Err.Source & vbCr & Err.Description, MsgBoxStyle.OkOnly, "Error")
        FileClose()
        Resume ErrExit
ErrExit:
    End Sub

    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        ' Any change, typed or set by code, marks the data as modified.
        DataFlag = 1
    End Sub

    Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = Text1.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
        ' Backspace, minus and period pass unchanged; Enter is swallowed and moves focus to the
        ' same row's next field; any other non-digit is rejected with a beep.
        If KeyAscii = 8 Then

        ElseIf (KeyAscii = 45) Or (KeyAscii = 46) Then

        ElseIf KeyAscii = 13 Then
            KeyAscii = 0
            Text2(Index).Focus()
        ElseIf (KeyAscii < 48) Or (KeyAscii > 57) Then
            KeyAscii = 0
            Beep()
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
        DataFlag = 1
    End Sub

    Private Sub Text2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = Text2.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
        If KeyAscii = 8 Then

        ElseIf (KeyAscii = 45) Or (KeyAscii = 46) Then

        ElseIf KeyAscii = 13 Then
            KeyAscii = 0
            Text3(Index).Focus()
        ElseIf (KeyAscii < 48) Or (KeyAscii > 57) Then
            KeyAscii = 0
            Beep()
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Text3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.TextChanged
        DataFlag = 1
    End Sub

    Private Sub Text3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text3.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = Text3.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
        If KeyAscii = 8 Then

        ElseIf (KeyAscii = 45) Or (KeyAscii = 46) Then

        ElseIf KeyAscii = 13 Then
            KeyAscii = 0
            Text5(Index).Focus()
        ElseIf (KeyAscii < 48) Or (KeyAscii > 57) Then
            KeyAscii = 0
            Beep()
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Text5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text5.TextChanged
        DataFlag = 1
    End Sub

    Private Sub Text5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text5.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = Text5.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
        ' Unlike the first three fields, this one does not accept minus or period, so only digits
        ' and backspace get through.
        If KeyAscii = 8 Then

        ElseIf KeyAscii = 13 Then
            KeyAscii = 0
            Command1(Index).Focus()
        ElseIf (KeyAscii < 48) Or (KeyAscii > 57) Then
            KeyAscii = 0
            Beep()
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Text6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.TextChanged
        DataFlag = 1
    End Sub

    Private Sub Text6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text6.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = Text6.GetIndex(CType(eventSender, System.Windows.Forms.TextBox))
        If KeyAscii = 8 Then

        ElseIf KeyAscii = 13 Then
            KeyAscii = 0
            ' Enter in row 11's last field moves to Save, and in any other row it moves to the
            ' first field of the next row.
            If Index = 11 Then
                Save.Focus()
            Else
                Text1(Index + 1).Focus()
            End If
        ElseIf (KeyAscii < 48) Or (KeyAscii > 57) Then
            KeyAscii = 0
            Beep()
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
