Public Class frmMain
    ' Filled by InitialValue and by the SAVE buttons of frmSlaveConfig and frmPointnameSetting:
    ' the enabled addresses packed from index 0, their point counts, the total number of points and
    ' the names of points 1 to 100.
    Public No_Of_Slave As Integer
    Public No_of_Point(20) As Byte
    Public Scan_Addr(20) As Byte
    Public Pointname(100) As String
    Public sumpointmaim As Integer

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        InitialValue()
    End Sub

    Private Sub SlaveConfigMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SlaveConfigMenu.Click
        frmSlaveConfig.Show()
    End Sub

    Private Sub PointnameMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PointnameMenu.Click
        frmPointnameSetting.Show()
    End Sub

    Private Sub ClrText_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClrText_btn.Click
        TextBox1.Clear()
    End Sub
End Class
