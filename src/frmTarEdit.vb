' Shows a plain-text data file in a grid for editing and writes the edited rows back to it. Each
' line of the file holds a name of one or more words followed by latitude, longitude and
' elevation. The Load handler parses those lines into a DataTable bound to DataGrid1, and
' Save_Click reads that same table back from the grid's DataSource. Cancel sets the shared
' DataFlag to 0 and closes without writing; both handlers build their path from the shared
' FoldPath and DataFile into the shared InitFile.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Friend Class frmTarEdit
	Inherits System.Windows.Forms.Form
    Dim originaltext As String
    Dim newtext As String
    ''' <summary>
    ''' The workspace file that this editor loads and saves; frmWxEdit sets wxstn.dat.
    ''' </summary>
    Protected DataFile As String = "values.dat"

	Public Sub New()
		MyBase.New()
		' A form created through DefInstance sets m_InitializingDefInstance first, so it claims
		' the default slot; other instances claim it only when this type declares the entry point.
		' Any exception from that check is swallowed.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try 
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmTarEdit
	Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As frmTarEdit
        Get
            ' Creates the default instance lazily and replaces it once it has been disposed, so
            ' callers never get a closed form.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmTarEdit()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmTarEdit)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region 

    Private Sub Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click
        DataFlag = 0
        Me.Close()
    End Sub

    Private Sub frmTarEdit_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        On Error GoTo ERR_FileOpen
        Dim ErrorString As String

        InitFile = FoldPath & "\" & DataFile

        If (Not FileExists(InitFile, 1)) Then CheckFiles(InitFile)

        Dim Tbl As System.Data.DataTable
        Dim Name_Col As System.Data.DataColumn
        Dim Lat_Col As System.Data.DataColumn
        Dim Long_Col As System.Data.DataColumn
        Dim Elev_Col As System.Data.DataColumn

        Tbl = New DataTable("Values at Risk")

        Name_Col = New DataColumn("Name", GetType(System.String))
        Lat_Col = New DataColumn("Latitude", GetType(System.Single))
        Long_Col = New DataColumn("Longitude", GetType(System.Single))
        Elev_Col = New DataColumn("Elevation", GetType(System.Int32))

        Tbl.Columns.Add(Name_Col)
        Tbl.Columns.Add(Lat_Col)
        Tbl.Columns.Add(Long_Col)
        Tbl.Columns.Add(Elev_Col)

        Dim iFile As Integer

        iFile = FreeFile()
        'Open up and read in Values data file
        FileOpen(iFile, InitFile, OpenMode.Input)

        'Parses the line from the input file into the data grid.
        'Expects the input to be in standard format.
        While Not EOF(iFile)
            Dim Line As String
            Dim iRow As Data.DataRow
            Dim iName As Integer

            ' The raw line is appended to originaltext before cleaning, joined by a single space.
            Line = LineInput(iFile)
            originaltext = originaltext & " " & Line

            'Remove tabs within the line, before the trim and the double spaces they may leave.
            While Line.IndexOf(ControlChars.Tab) <> -1
                Line = Line.Replace(vbTab, " ")
            End While
            Line = Trim(Line)

            'Remove double spaces within the line.
            While (Line.IndexOf("  ") <> -1)
                Line = Line.Replace("  ", " ")
            End While

            'Splits up the line into its words
            'Formats one line into a new row in the data table.
            Dim ArryLines() As String = Split(Line, " ")
            Dim iCount As Integer = ArryLines.Length
            If (ArryLines.Length >= 4) Then
                iRow = Tbl.NewRow
                Dim Temp As String
                Temp = ""
                For iName = 0 To iCount - 4
                    Temp = Temp & " " & ArryLines(iName)
                Next
                iRow.Item("Name") = Temp
                ' The string is converted to the column type on assignment. Text it cannot convert
                ' raises an error that jumps to ERR_FileOpen.
                iRow.Item("Latitude") = ArryLines(iCount - 3)
                iRow.Item("Longitude") = ArryLines(iCount - 2)
                iRow.Item("Elevation") = ArryLines(iCount - 1)
                Tbl.Rows.Add(iRow)
            End If
        End While

        FileClose(iFile)

        DataGrid1.DataSource = Tbl

        Exit Sub
ERR_FileOpen:
        ErrorString = "Error # " & Str(Err.Number) & " was generated by " & Err.Source & vbCr & Err.Description
        MsgBox(ErrorString, MsgBoxStyle.OKOnly, "Error")
        ' FileClose with no argument closes every file opened with FileOpen.
        FileClose()
        Resume EXIT_Load
EXIT_Load:
    End Sub

    Private Sub Save_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Save.Click
        On Error GoTo ERR_FileOpen
        Dim ErrorString As String

        InitFile = FoldPath & "\" & DataFile

        Dim iFile As Integer

        iFile = FreeFile()

        newtext = ""
        Dim AllData As System.Data.DataTable = DataGrid1.DataSource
        ' CurrentRows leaves out rows deleted in the grid, so they are not written back.
        Dim DataRows() As System.Data.DataRow = AllData.Select(Nothing, Nothing, DataViewRowState.CurrentRows)
        If DataRows.Length < 1 Then
            MsgBox("No Current Rows Found")
        Else
            Dim Column As System.Data.DataColumn
            Dim Row As System.Data.DataRow
            Dim Temp As String
            Dim Value As String
            Dim cellnum As Int16 = 0
            Dim rownum As Int16 = 0
            ' Every cell is checked before the file is opened. Opening for Output empties the
            ' file, so an empty cell must stop the save while the old data is still on disk. Exit
            ' Sub also leaves the form open for correction.
            For Each Row In DataRows
                Temp = ""
                For Each Column In AllData.Columns
                    Value = Row.Item(Column).ToString
                    If Value = "" Then
                        MsgBox("One or more values is missing data")
                        DataGrid1.Select(rownum)
                        Exit Sub
                    End If
                    cellnum += 1
                Next
                rownum += 1
            Next

            FileOpen(iFile, InitFile, OpenMode.Output)

            For Each Row In DataRows
                Temp = ""
                ' These defaults apply only to a column the table lacks. All four columns are
                ' present after Load.
                Dim Name As String = "?"
                Dim Lat As String = "0"
                Dim [Long] As String = "0"
                Dim Elev As String = "0"
                For Each Column In AllData.Columns
                    If Column.ColumnName = "Name" Then
                        Name = Row.Item(Column).ToString
                    ElseIf Column.ColumnName = "Latitude" Then
                        Lat = Row.Item(Column).ToString
                    ElseIf Column.ColumnName = "Longitude" Then
                        [Long] = Row.Item(Column).ToString
                    ElseIf Column.ColumnName = "Elevation" Then
                        Elev = Row.Item(Column).ToString
                    End If
                Next
                ' Trim removes the leading space the Load handler left on the name. "Big Pine Lake
                ' 45.2 -120.5 1300" round-trips unchanged.
                Temp = Name & " " & Lat & " " & [Long] & " " & Elev
                PrintLine(iFile, Trim(Temp))
                newtext = newtext & " " & Trim(Temp)
            Next

            FileClose(iFile)
        End If

        ' The form also closes after the "No Current Rows Found" message. In that case the file is
        ' never opened and stays as it was.
        Me.Close()
        Exit Sub
ERR_FileOpen:
        ErrorString = "Error # " & Str(Err.Number) & " was generated by " & Err.Source & vbCr & Err.Description
        MsgBox(ErrorString, MsgBoxStyle.OKOnly, "Error")
        FileClose()
        Resume EXIT_Save
EXIT_Save:
    End Sub

End Class
