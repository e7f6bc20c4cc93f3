' Edits a point count for each of twenty numbered addresses, plus a row count and a column count,
' and loads the stored values from the TablePointSetting table. Each address has a check box that
' enables or disables its point-count spinner. The Load handler first fills every control with
' built-in defaults, then overwrites them from whatever rows the table returns. The twenty
' CheckedChanged handlers keep each spinner's Enabled state in step with its box after that. Load
' opens and closes the shared connection, command and reader itself, and the OK button only closes
' the form.
Imports System.Data.SqlClient
Partial Public Class frmSlaveConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set in Load from reader.HasRows, so it is True only when TablePointSetting returned at least
    ''' one row; False means every control still shows the built-in defaults from the top of Load.
    ''' </summary>
    Dim hasRows As Boolean
    Dim Row, Column As Byte
    Public SumPoint As Integer
    Dim IX, IY, Xx, Yy As Integer

    ''' <summary>
    ''' Chkaddr1 to Chkaddr20 pair by number with NumericUpDown1 to NumericUpDown20. The pairing
    ''' exists only in Load and the CheckedChanged handlers, so renumbering a control means changing
    ''' it in both places.
    ''' </summary>
    Friend WithEvents Chkaddr1 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr10 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr9 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr8 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr7 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr6 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr5 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr4 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr3 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' The column and row counts live in NumericUpDownColum and NumericUpDownROW. Load reads them
    ''' from the PointColumms and PointRows columns, spelled exactly as the table names them.
    ''' </summary>
    Friend WithEvents NumericUpDownColum As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownROW As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Chkaddr20 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr19 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr18 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr17 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr16 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr15 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr14 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr13 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr12 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkaddr11 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Runs in two phases. First it sets defaults: boxes captioned 1 to 20, only address 1 checked
    ''' and enabled, every spinner at 16, 10 rows and 8 columns. Then it reads TablePointSetting and
    ''' overwrites those values row by row, so an empty table leaves the defaults on screen.
    ''' </summary>
    Private Sub frmSlaveConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The captions are the address numbers, so a box's text matches the digit in its control
        ' name and database column.
        Chkaddr1.Text = "1"
        Chkaddr2.Text = "2"
        Chkaddr3.Text = "3"
        Chkaddr4.Text = "4"
        Chkaddr5.Text = "5"
        Chkaddr6.Text = "6"
        Chkaddr7.Text = "7"
        Chkaddr8.Text = "8"
        Chkaddr9.Text = "9"
        Chkaddr10.Text = "10"
        Chkaddr11.Text = "11"
        Chkaddr12.Text = "12"
        Chkaddr13.Text = "13"
        Chkaddr14.Text = "14"
        Chkaddr15.Text = "15"
        Chkaddr16.Text = "16"
        Chkaddr17.Text = "17"
        Chkaddr18.Text = "18"
        Chkaddr19.Text = "19"
        Chkaddr20.Text = "20"
        ' Setting Checked may or may not raise CheckedChanged, depending on the designer's initial
        ' state. The spinner Enabled flags below are therefore set directly rather than left to
        ' the handler.
        Chkaddr1.Checked = True

        NumericUpDown1.Enabled = True
        ' Assigning a Value outside a NumericUpDown's Minimum to Maximum range throws
        ' ArgumentOutOfRangeException. The default 16 therefore has to fit each spinner's designer
        ' range, and so do 10 and 8 for the row and column spinners.
        NumericUpDown1.Value = 16

        ' Spinners 2 to 20 start disabled to match their unchecked boxes. Address 1 is the only
        ' one active when the table has no rows.
        NumericUpDown2.Enabled = false
        NumericUpDown2.Value = 16

        NumericUpDown3.Enabled = false
        NumericUpDown3.Value = 16

        NumericUpDown4.Enabled = false
        NumericUpDown4.Value = 16

        NumericUpDown5.Enabled = false
        NumericUpDown5.Value = 16

        NumericUpDown6.Enabled = false
        NumericUpDown6.Value = 16

        NumericUpDown7.Enabled = false
        NumericUpDown7.Value = 16

        NumericUpDown8.Enabled = false
        NumericUpDown8.Value = 16

        NumericUpDown9.Enabled = false
        NumericUpDown9.Value = 16

        NumericUpDown10.Enabled = false
        NumericUpDown10.Value = 16

        NumericUpDown11.Enabled = false
        NumericUpDown11.Value = 16

        NumericUpDown12.Enabled = false
        NumericUpDown12.Value = 16

        NumericUpDown13.Enabled = false
        NumericUpDown13.Value = 16

        NumericUpDown14.Enabled = false
        NumericUpDown14.Value = 16

        NumericUpDown15.Enabled = false
        NumericUpDown15.Value = 16

        NumericUpDown16.Enabled = false
        NumericUpDown16.Value = 16

        NumericUpDown17.Enabled = false
        NumericUpDown17.Value = 16

        NumericUpDown18.Enabled = false
        NumericUpDown18.Value = 16

        NumericUpDown19.Enabled = false
        NumericUpDown19.Value = 16

        NumericUpDown20.Enabled = false
        NumericUpDown20.Value = 16

        Label5.Text = "Row"
        Label4.Text = "Column"
        ' These defaults hold only until a table row replaces them in the read loop below.
        NumericUpDownROW.Value = 10
        NumericUpDownColum.Value = 8

        Button1.Text = "SAVE"
        Button2.Text = "OK"

        ' A newly constructed SqlConnection starts in the Closed state, so the check always leads
        ' to Open here.
        connection = New SqlConnection(conStr)
        If connection.State = ConnectionState.Closed Then connection.Open()
        ' Reads every row with no filter or ordering. Each row overwrites all the controls, so
        ' with several rows the screen shows whichever row the server returns last. With two rows
        ' whose PointRows are 10 and 12, the spinner ends at whichever came second.
        sql = "SELECT * FROM TablePointSetting"
        command = New SqlCommand(sql, connection)
        ' The reader stays open on this connection until reader.Close below; the connection is
        ' closed only after that.
        reader = command.ExecuteReader
        hasRows = reader.HasRows
        While (reader.Read())
            ' CBool turns a bit column into True or False, and a numeric column into False for 0
            ' and True for anything else. A DBNull value cannot be converted and makes the cast
            ' throw, so each AddrN_E_D column needs a value.
            Chkaddr1.Checked = CBool(reader.Item("Addr1_E_D"))
            ' The spinner state is set right after its box because the CheckedChanged event fires
            ' only when Checked actually changes. If the stored value equals the current state, no
            ' handler runs, and this line still leaves the pair consistent.
            If Chkaddr1.Checked = True Then NumericUpDown1.Enabled = True Else NumericUpDown1.Enabled = False
            Chkaddr2.Checked = CBool(reader.Item("Addr2_E_D"))
            If Chkaddr2.Checked = True Then NumericUpDown2.Enabled = True Else NumericUpDown2.Enabled = False
            Chkaddr3.Checked = CBool(reader.Item("Addr3_E_D"))
            If Chkaddr3.Checked = True Then NumericUpDown3.Enabled = True Else NumericUpDown3.Enabled = False
            Chkaddr4.Checked = CBool(reader.Item("Addr4_E_D"))
            If Chkaddr4.Checked = True Then NumericUpDown4.Enabled = True Else NumericUpDown4.Enabled = False
            Chkaddr5.Checked = CBool(reader.Item("Addr5_E_D"))
            If Chkaddr5.Checked = True Then NumericUpDown5.Enabled = True Else NumericUpDown5.Enabled = False
            Chkaddr6.Checked = CBool(reader.Item("Addr6_E_D"))
            If Chkaddr6.Checked = True Then NumericUpDown6.Enabled = True Else NumericUpDown6.Enabled = False
            Chkaddr7.Checked = CBool(reader.Item("Addr7_E_D"))
            If Chkaddr7.Checked = True Then NumericUpDown7.Enabled = True Else NumericUpDown7.Enabled = False
            Chkaddr8.Checked = CBool(reader.Item("Addr8_E_D"))
            If Chkaddr8.Checked = True Then NumericUpDown8.Enabled = True Else NumericUpDown8.Enabled = False
            Chkaddr9.Checked = CBool(reader.Item("Addr9_E_D"))
            If Chkaddr9.Checked = True Then NumericUpDown9.Enabled = True Else NumericUpDown9.Enabled = False
            Chkaddr10.Checked = CBool(reader.Item("Addr10_E_D"))
            If Chkaddr10.Checked = True Then NumericUpDown10.Enabled = True Else NumericUpDown10.Enabled = False
            ' Addresses 11 to 20 follow the same pattern as 1 to 10: load the stored flag, then
            ' mirror it onto the matching spinner.
            Chkaddr11.Checked = CBool(reader.Item("Addr11_E_D"))
            If Chkaddr11.Checked = True Then NumericUpDown11.Enabled = True Else NumericUpDown11.Enabled = False
            Chkaddr12.Checked = CBool(reader.Item("Addr12_E_D"))
            If Chkaddr12.Checked = True Then NumericUpDown12.Enabled = True Else NumericUpDown12.Enabled = False
            Chkaddr13.Checked = CBool(reader.Item("Addr13_E_D"))
            If Chkaddr13.Checked = True Then NumericUpDown13.Enabled = True Else NumericUpDown13.Enabled = False
            Chkaddr14.Checked = CBool(reader.Item("Addr14_E_D"))
            If Chkaddr14.Checked = True Then NumericUpDown14.Enabled = True Else NumericUpDown14.Enabled = False
            Chkaddr15.Checked = CBool(reader.Item("Addr15_E_D"))
            If Chkaddr15.Checked = True Then NumericUpDown15.Enabled = True Else NumericUpDown15.Enabled = False
            Chkaddr16.Checked = CBool(reader.Item("Addr16_E_D"))
            If Chkaddr16.Checked = True Then NumericUpDown16.Enabled = True Else NumericUpDown16.Enabled = False
            Chkaddr17.Checked = CBool(reader.Item("Addr17_E_D"))
            If Chkaddr17.Checked = True Then NumericUpDown17.Enabled = True Else NumericUpDown17.Enabled = False
            Chkaddr18.Checked = CBool(reader.Item("Addr18_E_D"))
            If Chkaddr18.Checked = True Then NumericUpDown18.Enabled = True Else NumericUpDown18.Enabled = False
            Chkaddr19.Checked = CBool(reader.Item("Addr19_E_D"))
            If Chkaddr19.Checked = True Then NumericUpDown19.Enabled = True Else NumericUpDown19.Enabled = False
            Chkaddr20.Checked = CBool(reader.Item("Addr20_E_D"))
            If Chkaddr20.Checked = True Then NumericUpDown20.Enabled = True Else NumericUpDown20.Enabled = False

            ' Each PointNO_AddrN value goes through CDec and straight into its spinner, so it must
            ' be non-null and inside that spinner's range. A row with Addr3_E_D = 1 and
            ' PointNO_Addr3 = 24 leaves box 3 ticked and spinner 3 enabled showing 24. A spinner
            ' whose box is off still gets its stored number, shown greyed out.
            NumericUpDown1.Value = CDec(reader.Item("PointNO_Addr1"))
            NumericUpDown2.Value = CDec(reader.Item("PointNO_Addr2"))
            NumericUpDown3.Value = CDec(reader.Item("PointNO_Addr3"))
            NumericUpDown4.Value = CDec(reader.Item("PointNO_Addr4"))
            NumericUpDown5.Value = CDec(reader.Item("PointNO_Addr5"))
            NumericUpDown6.Value = CDec(reader.Item("PointNO_Addr6"))
            NumericUpDown7.Value = CDec(reader.Item("PointNO_Addr7"))
            NumericUpDown8.Value = CDec(reader.Item("PointNO_Addr8"))
            NumericUpDown9.Value = CDec(reader.Item("PointNO_Addr9"))
            NumericUpDown10.Value = CDec(reader.Item("PointNO_Addr10"))
            NumericUpDown11.Value = CDec(reader.Item("PointNO_Addr11"))
            NumericUpDown12.Value = CDec(reader.Item("PointNO_Addr12"))
            NumericUpDown13.Value = CDec(reader.Item("PointNO_Addr13"))
            NumericUpDown14.Value = CDec(reader.Item("PointNO_Addr14"))
            NumericUpDown15.Value = CDec(reader.Item("PointNO_Addr15"))
            NumericUpDown16.Value = CDec(reader.Item("PointNO_Addr16"))
            NumericUpDown17.Value = CDec(reader.Item("PointNO_Addr17"))
            NumericUpDown18.Value = CDec(reader.Item("PointNO_Addr18"))
            NumericUpDown19.Value = CDec(reader.Item("PointNO_Addr19"))
            NumericUpDown20.Value = CDec(reader.Item("PointNO_Addr20"))

            ' The grid size comes from the same row as the address settings, so all the values on
            ' screen always belong to one table row.
            NumericUpDownROW.Value = CDec(reader.Item("PointRows"))
            NumericUpDownColum.Value = CDec(reader.Item("PointColumms"))
        End While
        ' The reader is closed before its connection, which releases the connection cleanly so the
        ' next Load can open a fresh one.
        reader.Close()
        connection.Close()
    End Sub

    ''' <summary>
    ''' Closes the form without writing anything; no code in this handler saves edits made on
    ''' screen.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Mirrors box 1 onto spinner 1 whenever the user ticks or clears it. The spinner keeps its
    ''' number while disabled, so re-ticking the box restores the earlier value instead of resetting
    ''' it.
    ''' </summary>
    Private Sub Chkaddr1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr1.CheckedChanged
        If Chkaddr1.Checked = True Then NumericUpDown1.Enabled = True Else NumericUpDown1.Enabled = False
    End Sub

    ''' <summary>
    ''' Same mirroring for address 2: the spinner is usable exactly while its box is ticked.
    ''' </summary>
    Private Sub Chkaddr2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr2.CheckedChanged
        If Chkaddr2.Checked = True Then NumericUpDown2.Enabled = True Else NumericUpDown2.Enabled = False
    End Sub

    Private Sub Chkaddr3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr3.CheckedChanged
        If Chkaddr3.Checked = True Then NumericUpDown3.Enabled = True Else NumericUpDown3.Enabled = False
    End Sub

    Private Sub Chkaddr4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr4.CheckedChanged
        If Chkaddr4.Checked = True Then NumericUpDown4.Enabled = True Else NumericUpDown4.Enabled = False
    End Sub

    Private Sub Chkaddr5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr5.CheckedChanged
        If Chkaddr5.Checked = True Then NumericUpDown5.Enabled = True Else NumericUpDown5.Enabled = False
    End Sub

    ''' <summary>
    ''' Address 6 follows the same rule, and the edited count is kept even while the spinner is
    ''' disabled.
    ''' </summary>
    Private Sub Chkaddr6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr6.CheckedChanged
        If Chkaddr6.Checked = True Then NumericUpDown6.Enabled = True Else NumericUpDown6.Enabled = False
    End Sub

    Private Sub Chkaddr7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr7.CheckedChanged
        If Chkaddr7.Checked = True Then NumericUpDown7.Enabled = True Else NumericUpDown7.Enabled = False
    End Sub

    Private Sub Chkaddr8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr8.CheckedChanged
        If Chkaddr8.Checked = True Then NumericUpDown8.Enabled = True Else NumericUpDown8.Enabled = False
    End Sub

    Private Sub Chkaddr9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr9.CheckedChanged
        If Chkaddr9.Checked = True Then NumericUpDown9.Enabled = True Else NumericUpDown9.Enabled = False
    End Sub

    Private Sub Chkaddr10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr10.CheckedChanged
        If Chkaddr10.Checked = True Then NumericUpDown10.Enabled = True Else NumericUpDown10.Enabled = False
    End Sub

    ''' <summary>
    ''' From address 11 onward the handlers match the first ten, pairing box N with spinner N.
    ''' </summary>
    Private Sub Chkaddr11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr11.CheckedChanged
        If Chkaddr11.Checked = True Then NumericUpDown11.Enabled = True Else NumericUpDown11.Enabled = False
    End Sub

    Private Sub Chkaddr12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr12.CheckedChanged
        If Chkaddr12.Checked = True Then NumericUpDown12.Enabled = True Else NumericUpDown12.Enabled = False
    End Sub

    Private Sub Chkaddr13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr13.CheckedChanged
        If Chkaddr13.Checked = True Then NumericUpDown13.Enabled = True Else NumericUpDown13.Enabled = False
    End Sub

    Private Sub Chkaddr14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr14.CheckedChanged
        If Chkaddr14.Checked = True Then NumericUpDown14.Enabled = True Else NumericUpDown14.Enabled = False
    End Sub

    Private Sub Chkaddr15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr15.CheckedChanged
        If Chkaddr15.Checked = True Then NumericUpDown15.Enabled = True Else NumericUpDown15.Enabled = False
    End Sub

    ''' <summary>
    ''' Address 16 mirrors its box onto spinner 16 in the same way.
    ''' </summary>
    Private Sub Chkaddr16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr16.CheckedChanged
        If Chkaddr16.Checked = True Then NumericUpDown16.Enabled = True Else NumericUpDown16.Enabled = False
    End Sub

    Private Sub Chkaddr17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr17.CheckedChanged
        If Chkaddr17.Checked = True Then NumericUpDown17.Enabled = True Else NumericUpDown17.Enabled = False
    End Sub

    Private Sub Chkaddr18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr18.CheckedChanged
        If Chkaddr18.Checked = True Then NumericUpDown18.Enabled = True Else NumericUpDown18.Enabled = False
    End Sub

    Private Sub Chkaddr19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr19.CheckedChanged
        If Chkaddr19.Checked = True Then NumericUpDown19.Enabled = True Else NumericUpDown19.Enabled = False
    End Sub

    ''' <summary>
    ''' The last pair, address 20, keeps the same rule, so all twenty spinners follow their boxes
    ''' after Load as well as during it.
    ''' </summary>
    Private Sub Chkaddr20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chkaddr20.CheckedChanged
        If Chkaddr20.Checked = True Then NumericUpDown20.Enabled = True Else NumericUpDown20.Enabled = False
    End Sub

End Class
