Public Class StartTests

    <Fact>
    Public Sub StartLaysOutTheSavedPointsAndNames()
        Dim folder As String = NewDatabaseFolder()
        Start(folder, Sub(forms) Exit Sub)
        Dim flags As String = String.Join(", ", Enumerable.Range(1, 20).Select(Function(i) "Addr" & i & "_E_D"))
        Dim counts As String = String.Join(", ", Enumerable.Range(1, 20).Select(Function(i) "PointNO_Addr" & i))
        Dim values As String = String.Join(", ", Enumerable.Range(0, 42).Select(Function(i) "@v" & i))
        Query(folder, "INSERT INTO TablePointSetting(" & flags & ", " & counts & ", PointRows, PointColumms) VALUES(" & values & ")",
              Enumerable.Range(1, 20).Select(Function(i) CObj(i = 2 OrElse i = 5)).Concat(
              Enumerable.Range(1, 20).Select(Function(i) CObj(If(i = 2, 3, If(i = 5, 4, 9))))).Concat({CObj(2), CObj(3)}).ToArray())
        Dim names As String = String.Join(", ", Enumerable.Range(1, 100).Select(Function(i) "P" & i & "_Name"))
        Query(folder, "INSERT INTO TablePointName(" & names & ") VALUES(" & String.Join(", ", Enumerable.Range(0, 100).Select(Function(i) "@v" & i)) & ")",
              Enumerable.Range(1, 100).Select(Function(i) CObj(If(i = 1, "Boiler", ""))).ToArray())

        Start(folder,
            Sub(forms)
                Dim main As frmMain = forms.frmMain
                For k As Integer = 1 To 100
                    Dim panel As Control = main.GroupBox1.Controls(k - 1)
                    Assert.Equal(k <= 7, panel.Visible)
                    If k <= 7 Then Assert.Equal(New Point(20 + 50 * ((k - 1) Mod 3), 20 + 50 * ((k - 1) \ 3)), panel.Location)
                Next
                Assert.Equal(2, main.No_Of_Slave)
                Assert.Equal(New Byte() {2, 5}, main.Scan_Addr.Take(2))
                Assert.Equal(New Byte() {3, 4}, main.No_of_Point.Take(2))
                Assert.Equal(7, forms.frmSlaveConfig.SumPoint)
                Assert.Equal(7, main.sumpointmaim)
                Assert.Equal("Boiler", main.Pointname(1))
                Assert.Equal("Point2", main.Pointname(2))
                Assert.Equal(New Size(20 + 50 * 3, 20 + 50 * 2), main.GroupBox1.Size)
            End Sub)
    End Sub

    <Fact>
    Public Sub FirstStartCreatesTheEmptyDatabaseAndShowsNoPanel()
        Dim folder As String = NewDatabaseFolder()
        Start(folder,
            Sub(forms)
                Assert.All(forms.frmMain.GroupBox1.Controls.Cast(Of Control)(), Sub(panel) Assert.False(panel.Visible))
                Assert.Equal("Point1", forms.frmMain.Pointname(1))
            End Sub)
        Assert.Equal(0, Query(folder, "SELECT * FROM TablePointSetting").Rows.Count)
        Assert.Equal(100, Query(folder, "SELECT * FROM TablePointName").Columns.Count)
    End Sub

End Class
