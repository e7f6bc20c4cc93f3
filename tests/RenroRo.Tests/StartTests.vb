''' <summary>
''' Starts the program on databases in three states. The first is filled through Query between two
''' starts, the second is left as the first start creates it, and the third is used only to press
''' the clear button.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartLaysOutTheSavedPointsAndNames()
        Dim folder As String = NewDatabaseFolder()
        ' The first start creates the database file, so the inserts below have tables to write
        ' into.
        Start(folder, Sub(forms) Exit Sub)
        Dim flags As String = String.Join(", ", Enumerable.Range(1, 20).Select(Function(i) "Addr" & i & "_E_D"))
        Dim counts As String = String.Join(", ", Enumerable.Range(1, 20).Select(Function(i) "PointNO_Addr" & i))
        Dim values As String = String.Join(", ", Enumerable.Range(0, 42).Select(Function(i) "@v" & i))
        ' Addresses 2 and 5 are ticked with 3 and 4 points, every other address has a count of 9
        ' but is unticked, and the grid is 2 rows by 3 columns, so 7 points are expected.
        Query(folder, "INSERT INTO TablePointSetting(" & flags & ", " & counts & ", PointRows, PointColumms) VALUES(" & values & ")",
              Enumerable.Range(1, 20).Select(Function(i) CObj(i = 2 OrElse i = 5)).Concat(
              Enumerable.Range(1, 20).Select(Function(i) CObj(If(i = 2, 3, If(i = 5, 4, 9))))).Concat({CObj(2), CObj(3)}).ToArray())
        Dim names As String = String.Join(", ", Enumerable.Range(1, 100).Select(Function(i) "P" & i & "_Name"))
        Query(folder, "INSERT INTO TablePointName(" & names & ") VALUES(" & String.Join(", ", Enumerable.Range(0, 100).Select(Function(i) "@v" & i)) & ")",
              Enumerable.Range(1, 100).Select(Function(i) CObj(If(i = 1, "Boiler", ""))).ToArray())

        Start(folder,
            Sub(forms)
                Dim main As frmMain = forms.frmMain
                AssertLayout(main, 7, 2, 3)
                Assert.Equal(2, main.No_Of_Slave)
                Assert.Equal(New Byte() {2, 5}, main.Scan_Addr.Take(2))
                Assert.Equal(New Byte() {3, 4}, main.No_of_Point.Take(2))
                Assert.Equal(7, forms.frmSlaveConfig.SumPoint)
                Assert.Equal(7, main.sumpointmaim)
                Assert.Equal("Boiler", main.Pointname(1))
                Assert.Equal("Point2", main.Pointname(2))
                ' Running InitialValue a second time gives the same layout and the same total of
                ' 7, so it does not add onto the first run's values.
                InitialValue()
                AssertLayout(main, 7, 2, 3)
                Assert.Equal(7, main.sumpointmaim)
            End Sub)
    End Sub

    <Fact>
    Public Sub FirstStartCreatesTheEmptyDatabaseAndShowsNoPanel()
        Dim folder As String = NewDatabaseFolder()
        Start(folder,
            Sub(forms)
                ' With no setting row, every panel stays hidden.
                Assert.All(forms.frmMain.GroupBox1.Controls.Cast(Of Control)(), Sub(panel) Assert.False(panel.Visible))
                Assert.Equal("Point1", forms.frmMain.Pointname(1))
            End Sub)
        Assert.Equal(0, Query(folder, "SELECT * FROM TablePointSetting").Rows.Count)
        ' TablePointName has one column per point, from P1_Name to P100_Name.
        Assert.Equal(100, Query(folder, "SELECT * FROM TablePointName").Columns.Count)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheTextBox()
        Start(NewDatabaseFolder(),
            Sub(forms)
                forms.frmMain.TextBox1.Text = "reading"
                forms.frmMain.ClrText_btn.PerformClick()
                Assert.Equal("", forms.frmMain.TextBox1.Text)
            End Sub)
    End Sub

End Class
