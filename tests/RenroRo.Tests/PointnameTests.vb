''' <summary>
''' Opens frmPointnameSetting from frmMain's menu on a new database, saves names, reopens the form
''' and clears a name. It then checks the stored row directly and again on a fresh start.
''' </summary>
Public Class PointnameTests

    <Fact>
    Public Sub SaveNamesThePointsAndReopeningShowsThem()
        Dim folder As String = NewDatabaseFolder()
        Start(folder,
            Sub(forms)
                Dim main As frmMain = forms.frmMain
                main.PointnameMenu.PerformClick()
                Dim names As frmPointnameSetting = forms.frmPointnameSetting
                Assert.Equal("Point1", names.Label1.Text)
                Assert.Equal("Point100", names.Label100.Text)
                names.TextBox1.Text = "Boiler"
                names.TextBox100.Text = "Stack"
                Assert.Equal("บันทึกสำเร็จ", ClickAndCloseMessage(names.Btn_Save))
                ' connection is the program's shared connection in Module1, and saving must leave
                ' it closed.
                Assert.Equal(ConnectionState.Closed, connection.State)
                Assert.Equal("Boiler", main.Pointname(1))
                Assert.Equal("Point2", main.Pointname(2))
                Assert.Equal("Stack", main.Pointname(100))
                names.Button2.PerformClick()
                Assert.True(names.IsDisposed)

                main.PointnameMenu.PerformClick()
                names = forms.frmPointnameSetting
                Assert.Equal("Boiler", names.TextBox1.Text)
                ' An emptied box is saved as "", yet frmMain shows the default Point1 again.
                names.TextBox1.Text = ""
                ClickAndCloseMessage(names.Btn_Save)
                Assert.Equal("Point1", main.Pointname(1))
            End Sub)
        Dim rows As DataRowCollection = Query(folder, "SELECT * FROM TablePointName").Rows
        ' The second save changed the existing row instead of adding a second one.
        Assert.Equal(1, rows.Count)
        Assert.Equal("", rows(0)("P1_Name"))
        Assert.Equal("Stack", rows(0)("P100_Name"))
        ' A new start reads the names back from the file, not from memory left by the first start.
        Start(folder, Sub(forms) Assert.Equal("Stack", forms.frmMain.Pointname(100)))
    End Sub

End Class
