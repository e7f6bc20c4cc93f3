''' <summary>
''' Tests Module1's helpers. SendToExcel runs with Console.Out swapped for a StringWriter, because
''' each of its cell writes appears there as one text line. GetDateTime, GetTime and IsInteger are
''' called directly.
''' </summary>
Public Class Module1Tests

    Private Shared Function Export(ByVal table As DataTable) As String()
        Dim output As New IO.StringWriter
        Dim original As IO.TextWriter = Console.Out
        Console.SetOut(output)
        Try
            Module1.SendToExcel(table, "Readings", "Date", "Time", "Value")
        Finally
            ' Restoring Console.Out in Finally keeps it usable by later tests even when
            ' SendToExcel throws, as it does for a missing date.
            Console.SetOut(original)
        End Try
        ' RemoveEmptyEntries drops the empty piece after the last newline.
        Return output.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub SendToExcelWritesTitleHeadersAndRows()
        Dim table As New DataTable
        table.Columns.Add("Date", GetType(DateTime))
        table.Columns.Add("Time", GetType(TimeSpan))
        table.Columns.Add("Value", GetType(Integer))
        table.Rows.Add(New DateTime(2024, 3, 5), New TimeSpan(1, 2, 3), 42)
        table.Rows.Add(New DateTime(2024, 12, 31), New TimeSpan(23, 0, 9), 7)
        ' Rows 1 and 2 are merged across A:Z with the title in A1, row 3 holds bold headers and
        ' data starts in row 4. Each date is written as an apostrophe plus its short date, which
        ' makes Excel keep it as text, and TimeSpan(1, 2, 3) becomes 01:02:03.
        Assert.Equal({"Excel merge A1:Z1", "Excel A1 = Readings", "Excel merge A2:Z2",
                      "Excel A3 = Date", "Excel B3 = Time", "Excel C3 = Value", "Excel bold A3:Z3 = True",
                      "Excel A4 = '" & New DateTime(2024, 3, 5).ToShortDateString(), "Excel B4 = 01:02:03", "Excel C4 = 42",
                      "Excel A5 = '" & New DateTime(2024, 12, 31).ToShortDateString(), "Excel B5 = 23:00:09", "Excel C5 = 7"},
                     Export(table))
    End Sub

    <Fact>
    Public Sub SendToExcelThrowsOnAMissingDate()
        Dim table As New DataTable
        table.Columns.Add("Date", GetType(DateTime))
        table.Columns.Add("Time", GetType(TimeSpan))
        table.Rows.Add(DBNull.Value, New TimeSpan(1, 2, 3))
        Assert.Throws(Of InvalidCastException)(Sub() Export(table))
    End Sub

    <Fact>
    Public Sub GetDateTimeAndGetTimeGiveUnpaddedParts()
        Dim picker As New DateTimePicker With {.Value = New DateTime(2024, 3, 5, 9, 5, 7)}
        Assert.Equal("2024/3/5", Module1.GetDateTime(picker))
        Assert.Equal("9:5:7", Module1.GetTime(picker))
    End Sub

    <Fact>
    Public Sub IsIntegerTellsWholeNumbers()
        Assert.True(Module1.IsInteger(-2.0))
        Assert.False(Module1.IsInteger(3.5))
    End Sub

End Class
