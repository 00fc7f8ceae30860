' Reads hourly weather and fire-index records from FFMCt.dat in the FoldPath folder into a
' DataTable when the form loads, and shows it in DataGrid1; Cancel closes the form. Each line is
' cut down to single-space-separated fields, split, and mapped by position onto fifteen text
' columns, with numeric fields rounded to one decimal place. Lines with fewer than ten fields are
' skipped, and lines with ten to fourteen fields get blank DMC, DC, ISI, BUI and FWI columns. A
' runtime error shows the error number, source and description, then closes all open files.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmWxRpt
    Inherits System.Windows.Forms.Form

    Private Sub Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click

        Me.Close()

    End Sub

    Private Sub frmWxRpt_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        On Error GoTo UserErr

        Dim string1, errmsg As String
        Dim newrow As DataRow
        Dim theArray As String()
        ' FreeFile returns a file number not in use; FileOpen, LineInput, EOF and FileClose below
        ' all use this same number.
        Dim InitID As Integer = FreeFile()

        InitFile = FoldPath & "\FFMCt.dat"

        ' If the file is missing, the form opens with an empty grid and no message.
        If Not FileExists(InitFile) Then
            Exit Sub
        End If

        ' All fifteen columns are String, so rounded numbers and non-numeric placeholder text can
        ' share a column.
        Dim myTable As New DataTable("Hourly Weather")
        Dim COL1 As New DataColumn("Month", GetType(String))
        Dim COL2 As New DataColumn("Day", GetType(String))
        Dim COL3 As New DataColumn("Year", GetType(String))
        Dim COL4 As New DataColumn("Time", GetType(String))
        Dim COL5 As New DataColumn("Temp", GetType(String))
        Dim COL6 As New DataColumn("RH", GetType(String))
        Dim COL7 As New DataColumn("WSpd", GetType(String))
        Dim COL8 As New DataColumn("WDir", GetType(String))
        Dim COL9 As New DataColumn("Precip", GetType(String))
        Dim COL10 As New DataColumn("FFMC", GetType(String))
        Dim COL11 As New DataColumn("DMC", GetType(String))
        Dim COL12 As New DataColumn("DC", GetType(String))
        Dim COL13 As New DataColumn("ISI", GetType(String))
        Dim COL14 As New DataColumn("BUI", GetType(String))
        Dim COL15 As New DataColumn("FWI", GetType(String))

        myTable.Columns.Add(COL1)
        myTable.Columns.Add(COL2)
        myTable.Columns.Add(COL3)
        myTable.Columns.Add(COL4)
        myTable.Columns.Add(COL5)
        myTable.Columns.Add(COL6)
        myTable.Columns.Add(COL7)
        myTable.Columns.Add(COL8)
        myTable.Columns.Add(COL9)
        myTable.Columns.Add(COL10)
        myTable.Columns.Add(COL11)
        myTable.Columns.Add(COL12)
        myTable.Columns.Add(COL13)
        myTable.Columns.Add(COL14)
        myTable.Columns.Add(COL15)

        FileOpen(InitID, InitFile, OpenMode.Input)

        Do While Not EOF(InitID)
            ' GetData
            string1 = LineInput(InitID)

            ' Tabs become spaces first, so the trim and the collapse below take them too.
            While string1.IndexOf(ControlChars.Tab) >= 0 'Checks for tabs
                string1 = string1.Replace(ControlChars.Tab, " ") 'Replaces Tab with a space
            End While
            string1 = Trim(string1)

            ' The loop is needed because a single Replace pass shortens runs rather than removing
            ' them, e.g. three spaces become two, and two become one on the next pass.
            While string1.IndexOf("  ") >= 0 'Checks for extra spaces (length>1)
                string1 = string1.Replace("  ", " ") 'Replaces double spaces with a single space
            End While

            ' A limit of 16 keeps any text after the fifteenth separator together in the last
            ' element, which is never read, so extra trailing fields do not shift the columns; a
            ' blank line gives a one-element array and is skipped by the test below.
            theArray = Split(string1, " ", 16)

            If theArray.Length >= 10 Then

                newrow = myTable.NewRow()

                ' Date and time fields are only truncated, not checked: Month keeps 3 characters,
                ' Day 2, Year 4 and Time 4.
                newrow("Month") = VB.Left(theArray(0), 3)
                newrow("Day") = VB.Left(theArray(1), 2)
                newrow("Year") = VB.Left(theArray(2), 4)
                newrow("Time") = VB.Left(theArray(3), 4)

                ' Numeric text is parsed and rounded, e.g. "21.46" becomes "21.5"; otherwise the
                ' text is kept but cut to 4 characters, e.g. "missing" becomes "miss". The same
                ' pattern repeats for each measured field below.
                If IsNumeric(theArray(4)) Then
                    newrow("Temp") = CStr(Math.Round(CSng(theArray(4)), 1))
                Else
                    newrow("Temp") = VB.Left(theArray(4), 4)
                End If

                If IsNumeric(theArray(5)) Then
                    newrow("RH") = CStr(Math.Round(CSng(theArray(5)), 1))
                Else
                    newrow("RH") = VB.Left(theArray(5), 4)
                End If

                If IsNumeric(theArray(6)) Then
                    newrow("WSpd") = CStr(Math.Round(CSng(theArray(6)), 1))
                Else
                    newrow("WSpd") = VB.Left(theArray(6), 4)
                End If

                If IsNumeric(theArray(7)) Then
                    newrow("WDir") = CStr(Math.Round(CSng(theArray(7)), 1))
                Else
                    newrow("WDir") = VB.Left(theArray(7), 4)
                End If

                If IsNumeric(theArray(8)) Then
                    newrow("Precip") = CStr(Math.Round(CSng(theArray(8)), 1))
                Else
                    newrow("Precip") = VB.Left(theArray(8), 4)
                End If

                If IsNumeric(theArray(9)) Then
                    newrow("FFMC") = CStr(Math.Round(CSng(theArray(9)), 1))
                Else
                    newrow("FFMC") = VB.Left(theArray(9), 4)
                End If

                ' The five index columns are filled only when the line has at least fifteen
                ' fields; a line with exactly ten to fourteen fields falls to the Else branch.
                If theArray.Length >= 15 Then

                    If IsNumeric(theArray(10)) Then
                        newrow("DMC") = CStr(Math.Round(CSng(theArray(10)), 1))
                    Else
                        newrow("DMC") = VB.Left(theArray(10), 4)
                    End If


                    If IsNumeric(theArray(11)) Then
                        newrow("DC") = CStr(Math.Round(CSng(theArray(11)), 1))
                    Else
                        newrow("DC") = VB.Left(theArray(11), 4)
                    End If


                    If IsNumeric(theArray(12)) Then
                        newrow("ISI") = CStr(Math.Round(CSng(theArray(12)), 1))
                    Else
                        newrow("ISI") = VB.Left(theArray(12), 4)
                    End If


                    If IsNumeric(theArray(13)) Then
                        newrow("BUI") = CStr(Math.Round(CSng(theArray(13)), 1))
                    Else
                        newrow("BUI") = VB.Left(theArray(13), 4)
                    End If


                    If IsNumeric(theArray(14)) Then
                        newrow("FWI") = CStr(Math.Round(CSng(theArray(14)), 1))
                    Else
                        newrow("FWI") = VB.Left(theArray(14), 4)
                    End If

                Else

                    ' These are set to empty strings rather than left as DBNull, so every row has
                    ' a value in every column.
                    newrow("DMC") = ""
                    newrow("DC") = ""
                    newrow("ISI") = ""
                    newrow("BUI") = ""
                    newrow("FWI") = ""

                End If

                myTable.Rows.Add(newrow)

            End If

        Loop

        ' Reached only when the whole file has been read; on an error the handler closes the files
        ' instead.
        FileClose(InitID)  ' Close file.

        ' The grid is bound only after every row is added, so an error part-way leaves it unbound.
        DataGrid1.DataSource = myTable

        Exit Sub

UserErr:

        errmsg = "Error # " & Str(Err.Number) & " was generated by " & Err.Source & vbCr & Err.Description
        MsgBox(errmsg, MsgBoxStyle.OkOnly, "Error")
        ' FileClose with no arguments closes every file opened with FileOpen, including InitID if
        ' the error struck mid-read.
        FileClose()   ' Close all open files.
        ' Resume clears the error and continues at UserExit, which simply ends the procedure.
        Resume UserExit

UserExit:

    End Sub

  
End Class
