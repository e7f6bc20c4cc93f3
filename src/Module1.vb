' Holds shared SQL Server state (connection string, connection, command, adapter, reader fields)
' plus helpers that format DateTimePicker values as text and copy a DataTable into a new, visible
' Excel workbook. SendToExcel lays the sheet out as a title row, an empty second row, a header row
' and then the data.
Imports System.Threading
Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports System.Net.Sockets
Imports Excel = Microsoft.Office.Interop.Excel


Partial Module Module1
    Private count As Byte
    Public Row As Byte = 0, Column As Byte = 0
    Friend Const StartX1 As Integer = 20, StartY1 As Integer = 20, Pitch As Integer = 50
    Public connection As SqlConnection
    Public command As SqlCommand
    Public dataSt As DataSet
    Public adapter As SqlDataAdapter
    Public bindingSrc As BindingSource
    Public point_c As Integer = 0
    Public reader As SqlDataReader
    Public sql As String
    ''' <summary>
    ''' Attaches Database1.mdf from the application's data directory to the local SQL Express
    ''' instance with Windows authentication and a 30-second connect timeout.
    ''' </summary>
    Public conStr As String = "Data Source=.\SQLEXPRESS;AttachDbFilename=|DataDirectory|\Database1.mdf;Integrated Security=True;User Instance=True;Connect Timeout=30;"

    Private hasRows As Boolean = False

    Friend Function IsInteger(ByVal num As Double) As Boolean
        ' Mod 1 leaves the fractional part: 3.0 gives 0 and returns True, while 2.5 gives 0.5 and
        ' returns False.
        If num Mod 1 <> 0 Then Return False
        Return True
    End Function

    Public Function GetDateTime(ByVal dtPicker As DateTimePicker) As String
        ' Parts are not zero-padded, so month 3 and day 5 give ".../3/5", not ".../03/05".
        Dim data As String = dtPicker.Value.Year & "/"
        data = data & dtPicker.Value.Month & "/"
        data = data & dtPicker.Value.Day
        Return data
    End Function

    Public Function GetTime(ByVal dtPicker As DateTimePicker) As String
        ' Hour is 0-23 and unpadded, so 9 hours 5 minutes 7 seconds gives "9:5:7".
        Dim data As String = dtPicker.Value.Hour & ":"
        data = data & dtPicker.Value.Minute & ":"
        data = data & dtPicker.Value.Second
        Return data
    End Function


    Public Sub SendToExcel(ByVal dataTb As DataTable, ByVal title As String, ByVal ParamArray headerText() As String)
        Dim app As Excel.Application = CType(CreateObject("Excel.Application"), Excel.Application)
        Dim workBook As Excel.Workbook = app.Workbooks.Add
        Dim workSheet As Excel.Worksheet = workBook.ActiveSheet()
        Dim columns As Integer
        Dim rows As Integer
        Dim values As String
        app.Visible = True
        ' The merges span columns A to Z, so headers beyond column 26 still get written but fall
        ' outside the bold range.
        workSheet.Range("A1", "Z1").Merge()
        workSheet.Range("A1", "Z1").Value = title
        workSheet.Range("A2", "Z2").Merge()
        For i As Integer = 0 To headerText.Length - 1
            workSheet.Cells(3, i + 1) = headerText(i)
        Next
        workSheet.Range("A3", "Z3").Font.Bold = True
        Dim tm As New TimeSpan
        Dim dat As New DateTime
        For rows = 0 To dataTb.Rows.Count - 1
            For columns = 0 To dataTb.Columns.Count - 1
                ' Column 0 must convert with CDate and column 1 must hold a TimeSpan, or the
                ' conversion throws; the leading apostrophe makes Excel keep the short date as
                ' text.
                If columns = 0 Then
                    dat = CDate(dataTb.Rows(rows)(columns))
                    values = "'"
                    values = values & dat.ToShortDateString
                    ' Excel cells are 1-based and rows 1 to 3 hold the title, blank row and
                    ' headers, so DataTable row 0 lands on sheet row 4.
                    workSheet.Cells(rows + 4, columns + 1) = values
                ElseIf columns = 1 Then
                    tm = CType(dataTb.Rows(rows)(columns), TimeSpan)
                    values = tm.ToString
                    workSheet.Cells(rows + 4, columns + 1) = values
                Else
                    workSheet.Cells(rows + 4, columns + 1) = dataTb.Rows(rows)(columns)
                End If
            Next
        Next
    End Sub

End Module
