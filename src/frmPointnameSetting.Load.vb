' Shows a settings form where the user sees and edits names for 100 numbered points. When the form
' loads, it sets each label's caption to "PointN" and sets the button texts. It then opens a
' SqlConnection from conStr, runs a query over TablePointname and copies columns P1_Name to
' P100_Name into TextBox1 to TextBox100. The connection, command, reader, sql and hasRows
' variables are not locals of the Load handler, so their values outlive it. Button2 closes the
' form and does nothing else.
Imports System.Data.SqlClient
Partial Public Class frmPointnameSetting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These twenty text boxes, TextBox21 to TextBox40, are declared WithEvents so handlers can use
    ''' Handles clauses on them. Load fills them from columns P21_Name to P40_Name.
    ''' </summary>
    Public WithEvents TextBox21 As System.Windows.Forms.TextBox
    Public WithEvents TextBox22 As System.Windows.Forms.TextBox
    Public WithEvents TextBox23 As System.Windows.Forms.TextBox
    Public WithEvents TextBox24 As System.Windows.Forms.TextBox
    Public WithEvents TextBox25 As System.Windows.Forms.TextBox
    Public WithEvents TextBox26 As System.Windows.Forms.TextBox
    Public WithEvents TextBox27 As System.Windows.Forms.TextBox
    Public WithEvents TextBox28 As System.Windows.Forms.TextBox
    Public WithEvents TextBox29 As System.Windows.Forms.TextBox
    Public WithEvents TextBox30 As System.Windows.Forms.TextBox
    Public WithEvents TextBox31 As System.Windows.Forms.TextBox
    Public WithEvents TextBox32 As System.Windows.Forms.TextBox
    Public WithEvents TextBox33 As System.Windows.Forms.TextBox
    Public WithEvents TextBox34 As System.Windows.Forms.TextBox
    Public WithEvents TextBox35 As System.Windows.Forms.TextBox
    Public WithEvents TextBox36 As System.Windows.Forms.TextBox
    Public WithEvents TextBox37 As System.Windows.Forms.TextBox
    Public WithEvents TextBox38 As System.Windows.Forms.TextBox
    Public WithEvents TextBox39 As System.Windows.Forms.TextBox
    Public WithEvents TextBox40 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Sets captions before touching the database, so the labels and buttons already read correctly
    ''' even if the query later throws. Control index N always pairs with column PN_Name, so Label7,
    ''' TextBox7 and P7_Name all describe the same point.
    ''' </summary>
    Private Sub PointnameSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Captions are fixed strings here. The stored names go into the text boxes, not the
        ' labels.
        Label1.Text = "Point1"
        Label2.Text = "Point2"
        Label3.Text = "Point3"
        Label4.Text = "Point4"
        Label5.Text = "Point5"
        Label6.Text = "Point6"
        Label7.Text = "Point7"
        Label8.Text = "Point8"
        Label9.Text = "Point9"
        Label10.Text = "Point10"
        Label11.Text = "Point11"
        Label12.Text = "Point12"
        Label13.Text = "Point13"
        Label14.Text = "Point14"
        Label15.Text = "Point15"
        Label16.Text = "Point16"
        Label17.Text = "Point17"
        Label18.Text = "Point18"
        Label19.Text = "Point19"
        Label20.Text = "Point20"
        Label21.Text = "Point21"
        Label22.Text = "Point22"
        Label23.Text = "Point23"
        Label24.Text = "Point24"
        Label25.Text = "Point25"
        Label26.Text = "Point26"
        Label27.Text = "Point27"
        Label28.Text = "Point28"
        Label29.Text = "Point29"
        Label30.Text = "Point30"
        Label31.Text = "Point31"
        Label32.Text = "Point32"
        Label33.Text = "Point33"
        Label34.Text = "Point34"
        Label35.Text = "Point35"
        Label36.Text = "Point36"
        Label37.Text = "Point37"
        Label38.Text = "Point38"
        Label39.Text = "Point39"
        Label40.Text = "Point40"
        Label41.Text = "Point41"
        Label42.Text = "Point42"
        Label43.Text = "Point43"
        Label44.Text = "Point44"
        Label45.Text = "Point45"
        Label46.Text = "Point46"
        Label47.Text = "Point47"
        Label48.Text = "Point48"
        Label49.Text = "Point49"
        Label50.Text = "Point50"
        Label51.Text = "Point51"
        Label52.Text = "Point52"
        Label53.Text = "Point53"
        Label54.Text = "Point54"
        Label55.Text = "Point55"
        Label56.Text = "Point56"
        Label57.Text = "Point57"
        Label58.Text = "Point58"
        Label59.Text = "Point59"
        Label60.Text = "Point60"
        Label61.Text = "Point61"
        Label62.Text = "Point62"
        Label63.Text = "Point63"
        Label64.Text = "Point64"
        Label65.Text = "Point65"
        Label66.Text = "Point66"
        Label67.Text = "Point67"
        Label68.Text = "Point68"
        Label69.Text = "Point69"
        Label70.Text = "Point70"
        Label71.Text = "Point71"
        Label72.Text = "Point72"
        Label73.Text = "Point73"
        Label74.Text = "Point74"
        Label75.Text = "Point75"
        Label76.Text = "Point76"
        Label77.Text = "Point77"
        Label78.Text = "Point78"
        Label79.Text = "Point79"
        Label80.Text = "Point80"
        Label81.Text = "Point81"
        Label82.Text = "Point82"
        Label83.Text = "Point83"
        Label84.Text = "Point84"
        Label85.Text = "Point85"
        Label86.Text = "Point86"
        Label87.Text = "Point87"
        Label88.Text = "Point88"
        Label89.Text = "Point89"
        Label90.Text = "Point90"
        Label91.Text = "Point91"
        Label92.Text = "Point92"
        Label93.Text = "Point93"
        Label94.Text = "Point94"
        Label95.Text = "Point95"
        Label96.Text = "Point96"
        Label97.Text = "Point97"
        Label98.Text = "Point98"
        Label99.Text = "Point99"
        Label100.Text = "Point100"

        ' Only the button captions are set here. Neither button's click behaviour is changed.
        Btn_Save.Text = "Save"
        Button2.Text = "OK."

        ' AutoScroll lets the form show scroll bars, so the user can reach all 100 label and text
        ' box rows when they don't fit the window.
        AutoScroll = True


        ' Builds a new connection from conStr each time the form loads. The previous value of
        ' connection is replaced, not reused.
        connection = New SqlConnection(conStr)
        ' A newly constructed SqlConnection starts in the Closed state, so this branch opens it on
        ' every load.
        If connection.State = ConnectionState.Closed Then
            connection.Open()
        End If
        ' SELECT * returns every column of TablePointname. The reads below look columns up by
        ' name, so the table must contain all of P1_Name to P100_Name. A missing name makes
        ' reader.Item throw IndexOutOfRangeException.
        sql = "SELECT * FROM TablePointname"
        command = New SqlCommand(sql, connection)
        ' ExecuteReader returns a forward-only SqlDataReader. It holds the connection busy until
        ' the reader is closed.
        reader = command.ExecuteReader

        ' Records whether the query returned any row. This method does not branch on it.
        hasRows = reader.HasRows
        ' Each row overwrites all 100 text boxes, so with several rows the last one read wins. For
        ' example, with two rows, TextBox1 ends up with the second row's P1_Name. With zero rows
        ' the loop body never runs and the text boxes keep their designer text.
        Do While reader.Read()
            ' reader.Item returns Object, and assigning it to Text relies on implicit conversion
            ' to String. A NULL column comes back as DBNull.Value, and converting it raises
            ' InvalidCastException, which ends Load before the reader and connection are closed.
            TextBox1.Text = reader.Item("P1_Name")
            TextBox2.Text = reader.Item("P2_Name")
            TextBox3.Text = reader.Item("P3_Name")
            TextBox4.Text = reader.Item("P4_Name")
            TextBox5.Text = reader.Item("P5_Name")
            TextBox6.Text = reader.Item("P6_Name")
            TextBox7.Text = reader.Item("P7_Name")
            TextBox8.Text = reader.Item("P8_Name")
            TextBox9.Text = reader.Item("P9_Name")
            TextBox10.Text = reader.Item("P10_Name")
            TextBox11.Text = reader.Item("P11_Name")
            TextBox12.Text = reader.Item("P12_Name")
            TextBox13.Text = reader.Item("P13_Name")
            TextBox14.Text = reader.Item("P14_Name")
            TextBox15.Text = reader.Item("P15_Name")
            TextBox16.Text = reader.Item("P16_Name")
            TextBox17.Text = reader.Item("P17_Name")
            TextBox18.Text = reader.Item("P18_Name")
            TextBox19.Text = reader.Item("P19_Name")
            TextBox20.Text = reader.Item("P20_Name")

            ' Second half of the mapping, P21_Name to P100_Name into TextBox21 to TextBox100,
            ' following the same index-for-index rule as the first twenty.
            TextBox21.Text = reader.Item("P21_Name")
            TextBox22.Text = reader.Item("P22_Name")
            TextBox23.Text = reader.Item("P23_Name")
            TextBox24.Text = reader.Item("P24_Name")
            TextBox25.Text = reader.Item("P25_Name")
            TextBox26.Text = reader.Item("P26_Name")
            TextBox27.Text = reader.Item("P27_Name")
            TextBox28.Text = reader.Item("P28_Name")
            TextBox29.Text = reader.Item("P29_Name")
            TextBox30.Text = reader.Item("P30_Name")
            TextBox31.Text = reader.Item("P31_Name")
            TextBox32.Text = reader.Item("P32_Name")
            TextBox33.Text = reader.Item("P33_Name")
            TextBox34.Text = reader.Item("P34_Name")
            TextBox35.Text = reader.Item("P35_Name")
            TextBox36.Text = reader.Item("P36_Name")
            TextBox37.Text = reader.Item("P37_Name")
            TextBox38.Text = reader.Item("P38_Name")
            TextBox39.Text = reader.Item("P39_Name")
            TextBox40.Text = reader.Item("P40_Name")
            TextBox41.Text = reader.Item("P41_Name")
            TextBox42.Text = reader.Item("P42_Name")
            TextBox43.Text = reader.Item("P43_Name")
            TextBox44.Text = reader.Item("P44_Name")
            TextBox45.Text = reader.Item("P45_Name")
            TextBox46.Text = reader.Item("P46_Name")
            TextBox47.Text = reader.Item("P47_Name")
            TextBox48.Text = reader.Item("P48_Name")
            TextBox49.Text = reader.Item("P49_Name")
            TextBox50.Text = reader.Item("P50_Name")
            TextBox51.Text = reader.Item("P51_Name")
            TextBox52.Text = reader.Item("P52_Name")
            TextBox53.Text = reader.Item("P53_Name")
            TextBox54.Text = reader.Item("P54_Name")
            TextBox55.Text = reader.Item("P55_Name")
            TextBox56.Text = reader.Item("P56_Name")
            TextBox57.Text = reader.Item("P57_Name")
            TextBox58.Text = reader.Item("P58_Name")
            TextBox59.Text = reader.Item("P59_Name")
            TextBox60.Text = reader.Item("P60_Name")
            TextBox61.Text = reader.Item("P61_Name")
            TextBox62.Text = reader.Item("P62_Name")
            TextBox63.Text = reader.Item("P63_Name")
            TextBox64.Text = reader.Item("P64_Name")
            TextBox65.Text = reader.Item("P65_Name")
            TextBox66.Text = reader.Item("P66_Name")
            TextBox67.Text = reader.Item("P67_Name")
            TextBox68.Text = reader.Item("P68_Name")
            TextBox69.Text = reader.Item("P69_Name")
            TextBox70.Text = reader.Item("P70_Name")
            TextBox71.Text = reader.Item("P71_Name")
            TextBox72.Text = reader.Item("P72_Name")
            TextBox73.Text = reader.Item("P73_Name")
            TextBox74.Text = reader.Item("P74_Name")
            TextBox75.Text = reader.Item("P75_Name")
            TextBox76.Text = reader.Item("P76_Name")
            TextBox77.Text = reader.Item("P77_Name")
            TextBox78.Text = reader.Item("P78_Name")
            TextBox79.Text = reader.Item("P79_Name")
            TextBox80.Text = reader.Item("P80_Name")
            TextBox81.Text = reader.Item("P81_Name")
            TextBox82.Text = reader.Item("P82_Name")
            TextBox83.Text = reader.Item("P83_Name")
            TextBox84.Text = reader.Item("P84_Name")
            TextBox85.Text = reader.Item("P85_Name")
            TextBox86.Text = reader.Item("P86_Name")
            TextBox87.Text = reader.Item("P87_Name")
            TextBox88.Text = reader.Item("P88_Name")
            TextBox89.Text = reader.Item("P89_Name")
            TextBox90.Text = reader.Item("P90_Name")
            TextBox91.Text = reader.Item("P91_Name")
            TextBox92.Text = reader.Item("P92_Name")
            TextBox93.Text = reader.Item("P93_Name")
            TextBox94.Text = reader.Item("P94_Name")
            TextBox95.Text = reader.Item("P95_Name")
            TextBox96.Text = reader.Item("P96_Name")
            TextBox97.Text = reader.Item("P97_Name")
            TextBox98.Text = reader.Item("P98_Name")
            TextBox99.Text = reader.Item("P99_Name")
            TextBox100.Text = reader.Item("P100_Name")

        Loop
        ' The reader is closed first because the connection cannot be freed for other commands
        ' while a reader is open on it. Both calls run only when every read above succeeded.
        reader.Close()
        connection.Close()
    End Sub



    ''' <summary>
    ''' Closes the form without writing the text box contents back to TablePointname. Edits made on
    ''' the form are discarded unless they were saved before this button was pressed.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub


End Class
