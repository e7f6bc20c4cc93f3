''' <summary>
''' Each test opens frmSlaveConfig from frmMain on a new database, changes ticks and counts, and
''' saves with Button1. It then checks what frmMain derives from the save: ticked addresses, point
''' counts, the total, the panel grid and the window size. Some tests also check the stored row and
''' what a reopened form shows.
''' </summary>
Public Class SlaveConfigTests

    ''' <summary>
    ''' The message Button1 shows after a successful save.
    ''' </summary>
    Private Const Saved As String = "บันทึกสำเร็จ"

    <Fact>
    Public Sub LoadShowsTheDefaultsAndTickingAnAddressEnablesItsCount()
        Start(NewDatabaseFolder(),
            Sub(forms)
                forms.frmMain.SlaveConfigMenu.PerformClick()
                Dim config As frmSlaveConfig = forms.frmSlaveConfig
                Assert.True(config.Visible)
                ' With no saved row, only address 1 starts ticked, the counts of addresses 1 and
                ' 20 start at 16 and the grid is 10 rows by 8 columns.
                Assert.True(config.Chkaddr1.Checked)
                Assert.True(config.NumericUpDown1.Enabled)
                Assert.Equal(16D, config.NumericUpDown1.Value)
                Assert.False(config.Chkaddr20.Checked)
                Assert.False(config.NumericUpDown20.Enabled)
                Assert.Equal(16D, config.NumericUpDown20.Value)
                Assert.Equal(10D, config.NumericUpDownROW.Value)
                Assert.Equal(8D, config.NumericUpDownColum.Value)
                config.Chkaddr20.Checked = True
                Assert.True(config.NumericUpDown20.Enabled)
                config.Chkaddr1.Checked = False
                Assert.False(config.NumericUpDown1.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveLaysThePanelsOutAndInsertsTheRowThenUpdatesItAfterReopening()
        Dim folder As String = NewDatabaseFolder()
        Start(folder,
            Sub(forms)
                Dim main As frmMain = forms.frmMain
                main.SlaveConfigMenu.PerformClick()
                Dim config As frmSlaveConfig = forms.frmSlaveConfig
                config.NumericUpDown1.Value = 4
                config.Chkaddr3.Checked = True
                config.NumericUpDown3.Value = 5
                config.NumericUpDownROW.Value = 3
                config.NumericUpDownColum.Value = 4
                Assert.Equal(Saved, ClickAndCloseMessage(config.Button1))
                Assert.Equal(ConnectionState.Closed, connection.State)
                ' 4 points at address 1 plus 5 at address 3 give 9 panels in 4 columns, so panel 9
                ' sits at (20 + 50 × 0, 20 + 50 × 2) = (20, 120) and GroupBox1 measures 220 by
                ' 170.
                AssertLayout(main, 9, 3, 4)
                Assert.Equal(2, main.No_Of_Slave)
                ' Scan_Addr and No_of_Point are packed in the same order, one entry per ticked
                ' address, and No_of_Point's next slot is zero.
                Assert.Equal(New Byte() {1, 3}, main.Scan_Addr.Take(2))
                Assert.Equal(New Byte() {4, 5, 0}, main.No_of_Point.Take(3))
                Assert.Equal(9, main.sumpointmaim)
                ' Height is 350 plus 50 per row. With 4 columns the width is 450, while the 8
                ' columns set later give 100 + 50 × 8 = 500.
                Assert.Equal(New Size(450, 350 + 50 * 3), main.Size)
                config.Button2.PerformClick()
                Assert.True(config.IsDisposed)

                main.SlaveConfigMenu.PerformClick()
                config = forms.frmSlaveConfig
                Assert.True(config.Chkaddr3.Checked)
                Assert.True(config.NumericUpDown3.Enabled)
                Assert.Equal(5D, config.NumericUpDown3.Value)
                Assert.Equal(3D, config.NumericUpDownROW.Value)
                config.NumericUpDownColum.Value = 8
                Assert.Equal(Saved, ClickAndCloseMessage(config.Button1))
                Assert.Equal(New Size(100 + 50 * 8, 350 + 50 * 3), main.Size)
            End Sub)
        Dim rows As DataRowCollection = Query(folder, "SELECT * FROM TablePointSetting").Rows
        ' Both saves left a single row, so the second save updated the first.
        Assert.Equal(1, rows.Count)
        Assert.Equal(8, CInt(rows(0)("PointColumms")))
        Start(folder, Sub(forms) AssertLayout(forms.frmMain, 9, 3, 8))
    End Sub

    <Fact>
    Public Sub AnUntickedAddressAddsNoPointsAndKeepsItsCount()
        Start(NewDatabaseFolder(),
            Sub(forms)
                forms.frmMain.SlaveConfigMenu.PerformClick()
                Dim config As frmSlaveConfig = forms.frmSlaveConfig
                ' Address 1 keeps its count of 7 while unticked but adds nothing, so only address
                ' 2's 2 points are counted, laid out in the default grid of 10 rows by 8 columns.
                config.NumericUpDown1.Value = 7
                config.Chkaddr1.Checked = False
                config.Chkaddr2.Checked = True
                config.NumericUpDown2.Value = 2
                ClickAndCloseMessage(config.Button1)
                Assert.Equal(2, config.SumPoint)
                Assert.Equal(1, forms.frmMain.No_Of_Slave)
                Assert.Equal(2, forms.frmMain.Scan_Addr(0))
                AssertLayout(forms.frmMain, 2, 10, 8)
                config.Button2.PerformClick()

                forms.frmMain.SlaveConfigMenu.PerformClick()
                Assert.False(forms.frmSlaveConfig.NumericUpDown1.Enabled)
                Assert.Equal(7D, forms.frmSlaveConfig.NumericUpDown1.Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub MorePointsThanPanelsShowsAllHundredPanels()
        Start(NewDatabaseFolder(),
            Sub(forms)
                forms.frmMain.SlaveConfigMenu.PerformClick()
                Dim config As frmSlaveConfig = forms.frmSlaveConfig
                ' 255 points exceed the 100 panels, so all 100 show in a 10 by 10 grid while
                ' sumpointmaim still holds 255.
                config.NumericUpDown1.Value = 255
                config.NumericUpDownColum.Value = 10
                ClickAndCloseMessage(config.Button1)
                Assert.Equal(255, forms.frmMain.sumpointmaim)
                AssertLayout(forms.frmMain, 100, 10, 10)
            End Sub)
    End Sub

End Class
