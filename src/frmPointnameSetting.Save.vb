Imports System.Data.SqlClient


Partial Public Class frmPointnameSetting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the 100 text boxes into frmMain.Pointname(1..100), then writes the same boxes to
    ''' TablePointName. The shared array is filled before the database is touched, so if opening the
    ''' connection or running the command throws, Pointname already holds the new names while the
    ''' table keeps the old ones.
    ''' </summary>
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click

        ' Every block below follows the same rule for box N and slot N. Only an exactly empty box
        ' gets the default name "Point" & N; a box holding only spaces is kept as typed. Pointname
        ' is indexed from 1, so its upper bound must be at least 100, and slot 0 is never written
        ' here.
        If TextBox1.Text = "" Then
            ' Example: a blank TextBox1 gives Pointname(1) = "Point1".
            frmMain.Pointname(1) = "Point1"
        Else
            ' Strings are immutable, so Pointname(1) keeps the text as it was at the moment of the
            ' click. Later edits in TextBox1 reach frmMain only when Save is clicked again.
            frmMain.Pointname(1) = TextBox1.Text
        End If

        ' Whatever the Option Compare setting, a comparison with "" is true only for a zero-length
        ' text (or Nothing). Any single character, even a tab or a space, sends the block to the
        ' Else branch.
        If TextBox2.Text = "" Then
            ' The default matches the caption Label2 receives in the Load handler, so the main
            ' screen shows the same name the user saw beside the blank box.
            frmMain.Pointname(2) = "Point2"
        Else
            ' The Else branch applies no trimming, length limit or character check. A long or
            ' unusual name goes into Pointname exactly as typed.
            frmMain.Pointname(2) = TextBox2.Text
        End If

        If TextBox3.Text = "" Then
            frmMain.Pointname(3) = "Point3"
        Else
            frmMain.Pointname(3) = TextBox3.Text
        End If

        If TextBox4.Text = "" Then
            frmMain.Pointname(4) = "Point4"
        Else
            frmMain.Pointname(4) = TextBox4.Text
        End If

        ' The Load handler fills each box from the table, so a name stored there as "" comes back
        ' as an empty box. Example: if P5_Name holds "" and Save is clicked without edits,
        ' Pointname(5) becomes "Point5" while P5_Name is written back as "".
        If TextBox5.Text = "" Then
            frmMain.Pointname(5) = "Point5"
        Else
            frmMain.Pointname(5) = TextBox5.Text
        End If

        If TextBox6.Text = "" Then
            frmMain.Pointname(6) = "Point6"
        Else
            frmMain.Pointname(6) = TextBox6.Text
        End If

        If TextBox7.Text = "" Then
            frmMain.Pointname(7) = "Point7"
        Else
            frmMain.Pointname(7) = TextBox7.Text
        End If

        If TextBox8.Text = "" Then
            frmMain.Pointname(8) = "Point8"
        Else
            frmMain.Pointname(8) = TextBox8.Text
        End If

        If TextBox9.Text = "" Then
            frmMain.Pointname(9) = "Point9"
        Else
            frmMain.Pointname(9) = TextBox9.Text
        End If

        ' The default is "Point" followed by the plain decimal index, with no zero padding. Slot
        ' 10 becomes "Point10", so sorting these names as text puts "Point10" before "Point2".
        If TextBox10.Text = "" Then
            frmMain.Pointname(10) = "Point10"
        Else
            frmMain.Pointname(10) = TextBox10.Text
        End If

        If TextBox11.Text = "" Then
            frmMain.Pointname(11) = "Point11"
        Else
            frmMain.Pointname(11) = TextBox11.Text
        End If

        ' Each block touches only its own box and its own slot, and none of them can throw. Their
        ' order therefore makes no difference. What matters is that box N, the literal "PointN"
        ' and index N agree.
        If TextBox12.Text = "" Then
            frmMain.Pointname(12) = "Point12"
        Else
            frmMain.Pointname(12) = TextBox12.Text
        End If

        If TextBox13.Text = "" Then
            frmMain.Pointname(13) = "Point13"
        Else
            frmMain.Pointname(13) = TextBox13.Text
        End If

        ' A block that pairs TextBox14 with any index other than 14 would still compile and run.
        ' It would silently put one point's name in another point's slot, so check all three
        ' numbers when editing a block.
        If TextBox14.Text = "" Then
            frmMain.Pointname(14) = "Point14"
        Else
            frmMain.Pointname(14) = TextBox14.Text
        End If

        If TextBox15.Text = "" Then
            frmMain.Pointname(15) = "Point15"
        Else
            frmMain.Pointname(15) = TextBox15.Text
        End If

        If TextBox16.Text = "" Then
            frmMain.Pointname(16) = "Point16"
        Else
            frmMain.Pointname(16) = TextBox16.Text
        End If

        If TextBox17.Text = "" Then
            frmMain.Pointname(17) = "Point17"
        Else
            frmMain.Pointname(17) = TextBox17.Text
        End If

        If TextBox18.Text = "" Then
            frmMain.Pointname(18) = "Point18"
        Else
            frmMain.Pointname(18) = TextBox18.Text
        End If

        If TextBox19.Text = "" Then
            frmMain.Pointname(19) = "Point19"
        Else
            frmMain.Pointname(19) = TextBox19.Text
        End If

        If TextBox20.Text = "" Then
            frmMain.Pointname(20) = "Point20"
        Else
            frmMain.Pointname(20) = TextBox20.Text
        End If

        ' TextBox21 to TextBox40 are the fields declared Public in the Load part of this class.
        ' They are read here in exactly the same way as the other boxes.
        If TextBox21.Text = "" Then
            frmMain.Pointname(21) = "Point21"
        Else
            ' Pointname is an instance field, so frmMain here is the Visual Basic default instance
            ' of that form. The names land on whatever object that default instance refers to.
            frmMain.Pointname(21) = TextBox21.Text
        End If

        If TextBox22.Text = "" Then
            frmMain.Pointname(22) = "Point22"
        Else
            frmMain.Pointname(22) = TextBox22.Text
        End If

        If TextBox23.Text = "" Then
            frmMain.Pointname(23) = "Point23"
        Else
            frmMain.Pointname(23) = TextBox23.Text
        End If

        If TextBox24.Text = "" Then
            frmMain.Pointname(24) = "Point24"
        Else
            frmMain.Pointname(24) = TextBox24.Text
        End If

        If TextBox25.Text = "" Then
            frmMain.Pointname(25) = "Point25"
        Else
            frmMain.Pointname(25) = TextBox25.Text
        End If

        If TextBox26.Text = "" Then
            frmMain.Pointname(26) = "Point26"
        Else
            frmMain.Pointname(26) = TextBox26.Text
        End If

        If TextBox27.Text = "" Then
            frmMain.Pointname(27) = "Point27"
        Else
            frmMain.Pointname(27) = TextBox27.Text
        End If

        If TextBox28.Text = "" Then
            frmMain.Pointname(28) = "Point28"
        Else
            frmMain.Pointname(28) = TextBox28.Text
        End If

        If TextBox29.Text = "" Then
            frmMain.Pointname(29) = "Point29"
        Else
            frmMain.Pointname(29) = TextBox29.Text
        End If

        If TextBox30.Text = "" Then
            frmMain.Pointname(30) = "Point30"
        Else
            frmMain.Pointname(30) = TextBox30.Text
        End If

        If TextBox31.Text = "" Then
            frmMain.Pointname(31) = "Point31"
        Else
            frmMain.Pointname(31) = TextBox31.Text
        End If

        If TextBox32.Text = "" Then
            frmMain.Pointname(32) = "Point32"
        Else
            frmMain.Pointname(32) = TextBox32.Text
        End If

        If TextBox33.Text = "" Then
            frmMain.Pointname(33) = "Point33"
        Else
            frmMain.Pointname(33) = TextBox33.Text
        End If

        If TextBox34.Text = "" Then
            frmMain.Pointname(34) = "Point34"
        Else
            frmMain.Pointname(34) = TextBox34.Text
        End If

        If TextBox35.Text = "" Then
            frmMain.Pointname(35) = "Point35"
        Else
            frmMain.Pointname(35) = TextBox35.Text
        End If

        If TextBox36.Text = "" Then
            frmMain.Pointname(36) = "Point36"
        Else
            frmMain.Pointname(36) = TextBox36.Text
        End If

        If TextBox37.Text = "" Then
            frmMain.Pointname(37) = "Point37"
        Else
            frmMain.Pointname(37) = TextBox37.Text
        End If

        If TextBox38.Text = "" Then
            frmMain.Pointname(38) = "Point38"
        Else
            frmMain.Pointname(38) = TextBox38.Text
        End If

        If TextBox39.Text = "" Then
            frmMain.Pointname(39) = "Point39"
        Else
            frmMain.Pointname(39) = TextBox39.Text
        End If

        ' TextBox40 is the last of the Public boxes. From block 41 onward the pattern is
        ' unchanged.
        If TextBox40.Text = "" Then
            frmMain.Pointname(40) = "Point40"
        Else
            frmMain.Pointname(40) = TextBox40.Text
        End If

        If TextBox41.Text = "" Then
            frmMain.Pointname(41) = "Point41"
        Else
            frmMain.Pointname(41) = TextBox41.Text
        End If

        If TextBox42.Text = "" Then
            frmMain.Pointname(42) = "Point42"
        Else
            frmMain.Pointname(42) = TextBox42.Text
        End If

        If TextBox43.Text = "" Then
            frmMain.Pointname(43) = "Point43"
        Else
            frmMain.Pointname(43) = TextBox43.Text
        End If

        If TextBox44.Text = "" Then
            frmMain.Pointname(44) = "Point44"
        Else
            frmMain.Pointname(44) = TextBox44.Text
        End If

        If TextBox45.Text = "" Then
            frmMain.Pointname(45) = "Point45"
        Else
            frmMain.Pointname(45) = TextBox45.Text
        End If

        If TextBox46.Text = "" Then
            frmMain.Pointname(46) = "Point46"
        Else
            frmMain.Pointname(46) = TextBox46.Text
        End If

        If TextBox47.Text = "" Then
            frmMain.Pointname(47) = "Point47"
        Else
            frmMain.Pointname(47) = TextBox47.Text
        End If

        If TextBox48.Text = "" Then
            frmMain.Pointname(48) = "Point48"
        Else
            frmMain.Pointname(48) = TextBox48.Text
        End If

        If TextBox49.Text = "" Then
            frmMain.Pointname(49) = "Point49"
        Else
            frmMain.Pointname(49) = TextBox49.Text
        End If

        ' The default name in each Then branch is a hand-typed literal, not built from the index.
        ' A misspelt literal would pass without any error and appear on the main screen, so it
        ' must read "Point" followed by the block's own number.
        If TextBox50.Text = "" Then
            frmMain.Pointname(50) = "Point50"
        Else
            frmMain.Pointname(50) = TextBox50.Text
        End If

        If TextBox51.Text = "" Then
            frmMain.Pointname(51) = "Point51"
        Else
            frmMain.Pointname(51) = TextBox51.Text
        End If

        If TextBox52.Text = "" Then
            frmMain.Pointname(52) = "Point52"
        Else
            frmMain.Pointname(52) = TextBox52.Text
        End If

        If TextBox53.Text = "" Then
            frmMain.Pointname(53) = "Point53"
        Else
            frmMain.Pointname(53) = TextBox53.Text
        End If

        If TextBox54.Text = "" Then
            frmMain.Pointname(54) = "Point54"
        Else
            frmMain.Pointname(54) = TextBox54.Text
        End If

        If TextBox55.Text = "" Then
            frmMain.Pointname(55) = "Point55"
        Else
            frmMain.Pointname(55) = TextBox55.Text
        End If

        If TextBox56.Text = "" Then
            frmMain.Pointname(56) = "Point56"
        Else
            frmMain.Pointname(56) = TextBox56.Text
        End If

        If TextBox57.Text = "" Then
            frmMain.Pointname(57) = "Point57"
        Else
            frmMain.Pointname(57) = TextBox57.Text
        End If

        If TextBox58.Text = "" Then
            frmMain.Pointname(58) = "Point58"
        Else
            frmMain.Pointname(58) = TextBox58.Text
        End If

        If TextBox59.Text = "" Then
            frmMain.Pointname(59) = "Point59"
        Else
            frmMain.Pointname(59) = TextBox59.Text
        End If

        If TextBox60.Text = "" Then
            frmMain.Pointname(60) = "Point60"
        Else
            frmMain.Pointname(60) = TextBox60.Text
        End If

        If TextBox61.Text = "" Then
            frmMain.Pointname(61) = "Point61"
        Else
            frmMain.Pointname(61) = TextBox61.Text
        End If

        If TextBox62.Text = "" Then
            frmMain.Pointname(62) = "Point62"
        Else
            frmMain.Pointname(62) = TextBox62.Text
        End If

        If TextBox63.Text = "" Then
            frmMain.Pointname(63) = "Point63"
        Else
            frmMain.Pointname(63) = TextBox63.Text
        End If

        If TextBox64.Text = "" Then
            frmMain.Pointname(64) = "Point64"
        Else
            frmMain.Pointname(64) = TextBox64.Text
        End If

        If TextBox65.Text = "" Then
            frmMain.Pointname(65) = "Point65"
        Else
            frmMain.Pointname(65) = TextBox65.Text
        End If

        If TextBox66.Text = "" Then
            frmMain.Pointname(66) = "Point66"
        Else
            frmMain.Pointname(66) = TextBox66.Text
        End If

        If TextBox67.Text = "" Then
            frmMain.Pointname(67) = "Point67"
        Else
            frmMain.Pointname(67) = TextBox67.Text
        End If

        If TextBox68.Text = "" Then
            frmMain.Pointname(68) = "Point68"
        Else
            frmMain.Pointname(68) = TextBox68.Text
        End If

        If TextBox69.Text = "" Then
            frmMain.Pointname(69) = "Point69"
        Else
            frmMain.Pointname(69) = TextBox69.Text
        End If

        ' This handler never reads No_Of_Slave, No_of_Point or sumpointmaim. All 100 slots are
        ' written no matter how many points the slave configuration declares.
        If TextBox70.Text = "" Then
            frmMain.Pointname(70) = "Point70"
        Else
            frmMain.Pointname(70) = TextBox70.Text
        End If

        If TextBox71.Text = "" Then
            frmMain.Pointname(71) = "Point71"
        Else
            frmMain.Pointname(71) = TextBox71.Text
        End If

        If TextBox72.Text = "" Then
            frmMain.Pointname(72) = "Point72"
        Else
            frmMain.Pointname(72) = TextBox72.Text
        End If

        If TextBox73.Text = "" Then
            frmMain.Pointname(73) = "Point73"
        Else
            frmMain.Pointname(73) = TextBox73.Text
        End If

        If TextBox74.Text = "" Then
            frmMain.Pointname(74) = "Point74"
        Else
            frmMain.Pointname(74) = TextBox74.Text
        End If

        If TextBox75.Text = "" Then
            frmMain.Pointname(75) = "Point75"
        Else
            frmMain.Pointname(75) = TextBox75.Text
        End If

        If TextBox76.Text = "" Then
            frmMain.Pointname(76) = "Point76"
        Else
            frmMain.Pointname(76) = TextBox76.Text
        End If

        If TextBox77.Text = "" Then
            frmMain.Pointname(77) = "Point77"
        Else
            frmMain.Pointname(77) = TextBox77.Text
        End If

        If TextBox78.Text = "" Then
            frmMain.Pointname(78) = "Point78"
        Else
            frmMain.Pointname(78) = TextBox78.Text
        End If

        If TextBox79.Text = "" Then
            frmMain.Pointname(79) = "Point79"
        Else
            frmMain.Pointname(79) = TextBox79.Text
        End If

        If TextBox80.Text = "" Then
            frmMain.Pointname(80) = "Point80"
        Else
            frmMain.Pointname(80) = TextBox80.Text
        End If

        If TextBox81.Text = "" Then
            frmMain.Pointname(81) = "Point81"
        Else
            frmMain.Pointname(81) = TextBox81.Text
        End If

        If TextBox82.Text = "" Then
            frmMain.Pointname(82) = "Point82"
        Else
            frmMain.Pointname(82) = TextBox82.Text
        End If

        If TextBox83.Text = "" Then
            frmMain.Pointname(83) = "Point83"
        Else
            frmMain.Pointname(83) = TextBox83.Text
        End If

        If TextBox84.Text = "" Then
            frmMain.Pointname(84) = "Point84"
        Else
            frmMain.Pointname(84) = TextBox84.Text
        End If

        If TextBox85.Text = "" Then
            frmMain.Pointname(85) = "Point85"
        Else
            frmMain.Pointname(85) = TextBox85.Text
        End If

        If TextBox86.Text = "" Then
            frmMain.Pointname(86) = "Point86"
        Else
            frmMain.Pointname(86) = TextBox86.Text
        End If

        If TextBox87.Text = "" Then
            frmMain.Pointname(87) = "Point87"
        Else
            frmMain.Pointname(87) = TextBox87.Text
        End If

        If TextBox88.Text = "" Then
            frmMain.Pointname(88) = "Point88"
        Else
            frmMain.Pointname(88) = TextBox88.Text
        End If

        If TextBox89.Text = "" Then
            frmMain.Pointname(89) = "Point89"
        Else
            frmMain.Pointname(89) = TextBox89.Text
        End If

        ' When a box is not empty, memory and table agree. Example: TextBox90 = "Boiler" gives
        ' Pointname(90) = "Boiler" here and P90_Name = "Boiler" after the statement runs.
        If TextBox90.Text = "" Then
            frmMain.Pointname(90) = "Point90"
        Else
            frmMain.Pointname(90) = TextBox90.Text
        End If

        If TextBox91.Text = "" Then
            frmMain.Pointname(91) = "Point91"
        Else
            frmMain.Pointname(91) = TextBox91.Text
        End If

        If TextBox92.Text = "" Then
            frmMain.Pointname(92) = "Point92"
        Else
            frmMain.Pointname(92) = TextBox92.Text
        End If

        If TextBox93.Text = "" Then
            frmMain.Pointname(93) = "Point93"
        Else
            frmMain.Pointname(93) = TextBox93.Text
        End If

        If TextBox94.Text = "" Then
            frmMain.Pointname(94) = "Point94"
        Else
            frmMain.Pointname(94) = TextBox94.Text
        End If

        If TextBox95.Text = "" Then
            frmMain.Pointname(95) = "Point95"
        Else
            frmMain.Pointname(95) = TextBox95.Text
        End If

        If TextBox96.Text = "" Then
            frmMain.Pointname(96) = "Point96"
        Else
            frmMain.Pointname(96) = TextBox96.Text
        End If

        If TextBox97.Text = "" Then
            frmMain.Pointname(97) = "Point97"
        Else
            frmMain.Pointname(97) = TextBox97.Text
        End If

        If TextBox98.Text = "" Then
            frmMain.Pointname(98) = "Point98"
        Else
            frmMain.Pointname(98) = TextBox98.Text
        End If

        If TextBox99.Text = "" Then
            frmMain.Pointname(99) = "Point99"
        Else
            ' Block 99 follows the same rule as the rest. Only block 100 carries the extra note
            ' about the upper bound.
            frmMain.Pointname(99) = TextBox99.Text
        End If

        ' This is the last slot, so Pointname must allow index 100. Adding a 101st point means a
        ' new text box, a new block here, a new column in both statements and a new parameter.
        If TextBox100.Text = "" Then
            ' "Point100" is the longest default the handler can produce. Any code on the main
            ' screen that shows these names must allow at least its eight characters.
            frmMain.Pointname(100) = "Point100"
        Else
            ' After this block, all of slots 1 to 100 are written, before any database work
            ' begins. A failure further down cannot undo them.
            frmMain.Pointname(100) = TextBox100.Text
        End If

        '------------------save data to sql-------------------------
        connection = New SqlConnection(conStr)
        ' The connection is opened before the command is built because ExecuteNonQuery needs an
        ' open connection.
        If connection.State = ConnectionState.Closed Then
            ' A fresh SqlConnection starts Closed, so this Open always runs. If it throws, nothing
            ' below runs: the table is unchanged and neither message box appears, yet Pointname
            ' already holds the new names.
            connection.Open()
        End If

        ' hasRows decides whether the existing row is rewritten or a first row is inserted. If it
        ' is False while the table already has rows, another row is added.
        If hasRows = True Then 'update
            ' There is no WHERE clause, so every row in TablePointName receives the same 100
            ' names. Column Pn_Name always takes placeholder @Pn, and the statement relies on
            ' columns P1_Name through P100_Name all existing.
            sql = "UPDATE TablePointName " & _
                  "SET P1_Name=@P1,P2_Name=@P2,P3_Name=@P3,P4_Name=@P4,P5_Name=@P5,P6_Name=@P6,P7_Name=@P7,P8_Name=@P8,P9_Name=@P9,P10_Name=@P10," & _
                  "P11_Name=@P11,P12_Name=@P12,P13_Name=@P13,P14_Name=@P14,P15_Name=@P15,P16_Name=@P16,P17_Name=@P17,P18_Name=@P18,P19_Name=@P19,P20_Name=@P20," & _
                  "P21_Name=@P21,P22_Name=@P22,P23_Name=@P23,P24_Name=@P24,P25_Name=@P25,P26_Name=@P26,P27_Name=@P27,P28_Name=@P28,P29_Name=@P29,P30_Name=@P30," & _
                  "P31_Name=@P31,P32_Name=@P32,P33_Name=@P33,P34_Name=@P34,P35_Name=@P35,P36_Name=@P36,P37_Name=@P37,P38_Name=@P38,P39_Name=@P39,P40_Name=@P40," & _
                  "P41_Name=@P41,P42_Name=@P42,P43_Name=@P43,P44_Name=@P44,P45_Name=@P45,P46_Name=@P46,P47_Name=@P47,P48_Name=@P48,P49_Name=@P49,P50_Name=@P50," & _
                  "P51_Name=@P51,P52_Name=@P52,P53_Name=@P53,P54_Name=@P54,P55_Name=@P55,P56_Name=@P56,P57_Name=@P57,P58_Name=@P58,P59_Name=@P59,P60_Name=@P60," & _
                  "P61_Name=@P61,P62_Name=@P62,P63_Name=@P63,P64_Name=@P64,P65_Name=@P65,P66_Name=@P66,P67_Name=@P67,P68_Name=@P68,P69_Name=@P69,P70_Name=@P70," & _
                  "P71_Name=@P71,P72_Name=@P72,P73_Name=@P73,P74_Name=@P74,P75_Name=@P75,P76_Name=@P76,P77_Name=@P77,P78_Name=@P78,P79_Name=@P79,P80_Name=@P80," & _
                  "P81_Name=@P81,P82_Name=@P82,P83_Name=@P83,P84_Name=@P84,P85_Name=@P85,P86_Name=@P86,P87_Name=@P87,P88_Name=@P88,P89_Name=@P89,P90_Name=@P90," & _
                  "P91_Name=@P91,P92_Name=@P92,P93_Name=@P93,P94_Name=@P94,P95_Name=@P95,P96_Name=@P96,P97_Name=@P97,P98_Name=@P98,P99_Name=@P99,P100_Name=@P100"
        Else 'insert

            ' The column list and the VALUES list are matched by position. Both must stay in step
            ' from P1_Name/@P1 through P100_Name/@P100, or names land in the wrong column or the
            ' insert fails on a count mismatch.
            sql = "INSERT INTO TablePointName(P1_Name, P2_Name, P3_Name, P4_Name, P5_Name, P6_Name, P7_Name, P8_Name, P9_Name, P10_Name," & _
                                       "P11_Name, P12_Name, P13_Name, P14_Name, P15_Name, P16_Name, P17_Name, P18_Name, P19_Name, P20_Name," & _
                                       "P21_Name, P22_Name, P23_Name, P24_Name, P25_Name, P26_Name, P27_Name, P28_Name, P29_Name, P30_Name," & _
                                       "P31_Name, P32_Name, P33_Name, P34_Name, P35_Name, P36_Name, P37_Name, P38_Name, P39_Name, P40_Name," & _
                                       "P41_Name, P42_Name, P43_Name, P44_Name, P45_Name, P46_Name, P47_Name, P48_Name, P49_Name, P50_Name," & _
                                       "P51_Name, P52_Name, P53_Name, P54_Name, P55_Name, P56_Name, P57_Name, P58_Name, P59_Name, P60_Name," & _
                                       "P61_Name, P62_Name, P63_Name, P64_Name, P65_Name, P66_Name, P67_Name, P68_Name, P69_Name, P70_Name," & _
                                       "P71_Name, P72_Name, P73_Name, P74_Name, P75_Name, P76_Name, P77_Name, P78_Name, P79_Name, P80_Name," & _
                                       "P81_Name, P82_Name, P83_Name, P84_Name, P85_Name, P86_Name, P87_Name, P88_Name, P89_Name, P90_Name," & _
                                       "P91_Name, P92_Name, P93_Name, P94_Name, P95_Name, P96_Name, P97_Name, P98_Name, P99_Name, P100_Name)" & _
           "VALUES(@P1, @P2, @P3, @P4, @P5, @P6, @P7, @P8, @P9, @P10," & _
                  "@P11, @P12, @P13, @P14, @P15, @P16, @P17, @P18, @P19, @P20," & _
                  "@P21, @P22, @P23, @P24, @P25, @P26, @P27, @P28, @P29, @P30," & _
                  "@P31, @P32, @P33, @P34, @P35, @P36, @P37, @P38, @P39, @P40," & _
                  "@P41, @P42, @P43, @P44, @P45, @P46, @P47, @P48, @P49, @P50," & _
                  "@P51, @P52, @P53, @P54, @P55, @P56, @P57, @P58, @P59, @P60," & _
                  "@P61, @P62, @P63, @P64, @P65, @P66, @P67, @P68, @P69, @P70," & _
                  "@P71, @P72, @P73, @P74, @P75, @P76, @P77, @P78, @P79, @P80," & _
                  "@P81, @P82, @P83, @P84, @P85, @P86, @P87, @P88, @P89, @P90," & _
                  "@P91, @P92, @P93, @P94, @P95, @P96, @P97, @P98, @P99, @P100)"
        End If

        ' The UPDATE and the INSERT use the same 100 placeholder names, so one parameter set
        ' serves whichever statement was chosen above.
        command = New SqlCommand(sql, connection)

        ' The command is new, so its parameter collection starts empty. From here on the
        ' collection holds exactly the 100 entries added below.
        command.Parameters.Clear()
        ' This handler never changes hasRows, so every Save click in the same session takes the
        ' same branch. After a first INSERT into an empty table, a second click inserts another
        ' row instead of updating the first.
        command.CommandText = sql
        ' Parameters are bound by name, not by position. Each name must match a @Pn placeholder in
        ' the statement. The value is the raw box text, not Pointname, so a blank box is stored as
        ' an empty string. Example: a blank TextBox7 leaves Pointname(7) = "Point7" in memory, but
        ' P7_Name is saved as "". AddWithValue on a String sends it as a Unicode string parameter,
        ' and TextBox.Text gives an empty string rather than Nothing, so no column is written as
        ' NULL here.
        command.Parameters.AddWithValue("P1", TextBox1.Text)
        ' The name is given without the @ sign. SqlClient adds the prefix when it sends the
        ' parameter, so "P2" binds to @P2 in either statement.
        command.Parameters.AddWithValue("P2", TextBox2.Text)
        command.Parameters.AddWithValue("P3", TextBox3.Text)
        command.Parameters.AddWithValue("P4", TextBox4.Text)
        command.Parameters.AddWithValue("P5", TextBox5.Text)
        command.Parameters.AddWithValue("P6", TextBox6.Text)
        command.Parameters.AddWithValue("P7", TextBox7.Text)
        command.Parameters.AddWithValue("P8", TextBox8.Text)
        command.Parameters.AddWithValue("P9", TextBox9.Text)
        command.Parameters.AddWithValue("P10", TextBox10.Text)
        ' The handler runs on the UI thread without yielding, so no typing can happen in between.
        ' The text read here is the same text the Pointname blocks read above.
        command.Parameters.AddWithValue("P11", TextBox11.Text)
        command.Parameters.AddWithValue("P12", TextBox12.Text)
        command.Parameters.AddWithValue("P13", TextBox13.Text)
        command.Parameters.AddWithValue("P14", TextBox14.Text)
        command.Parameters.AddWithValue("P15", TextBox15.Text)
        command.Parameters.AddWithValue("P16", TextBox16.Text)
        command.Parameters.AddWithValue("P17", TextBox17.Text)
        command.Parameters.AddWithValue("P18", TextBox18.Text)
        command.Parameters.AddWithValue("P19", TextBox19.Text)
        command.Parameters.AddWithValue("P20", TextBox20.Text)
        command.Parameters.AddWithValue("P21", TextBox21.Text)
        ' Boxes 21 to 40 are bound exactly like the others, even though they are declared Public.
        command.Parameters.AddWithValue("P22", TextBox22.Text)
        command.Parameters.AddWithValue("P23", TextBox23.Text)
        command.Parameters.AddWithValue("P24", TextBox24.Text)
        command.Parameters.AddWithValue("P25", TextBox25.Text)
        command.Parameters.AddWithValue("P26", TextBox26.Text)
        command.Parameters.AddWithValue("P27", TextBox27.Text)
        command.Parameters.AddWithValue("P28", TextBox28.Text)
        command.Parameters.AddWithValue("P29", TextBox29.Text)
        command.Parameters.AddWithValue("P30", TextBox30.Text)
        command.Parameters.AddWithValue("P31", TextBox31.Text)
        command.Parameters.AddWithValue("P32", TextBox32.Text)
        command.Parameters.AddWithValue("P33", TextBox33.Text)
        command.Parameters.AddWithValue("P34", TextBox34.Text)
        command.Parameters.AddWithValue("P35", TextBox35.Text)
        command.Parameters.AddWithValue("P36", TextBox36.Text)
        command.Parameters.AddWithValue("P37", TextBox37.Text)
        command.Parameters.AddWithValue("P38", TextBox38.Text)
        command.Parameters.AddWithValue("P39", TextBox39.Text)
        command.Parameters.AddWithValue("P40", TextBox40.Text)
        ' Every @Pn placeholder in the chosen statement needs a parameter of the same name. If one
        ' of these lines is removed, the server rejects the statement and ExecuteNonQuery throws.
        command.Parameters.AddWithValue("P41", TextBox41.Text)
        command.Parameters.AddWithValue("P42", TextBox42.Text)
        command.Parameters.AddWithValue("P43", TextBox43.Text)
        command.Parameters.AddWithValue("P44", TextBox44.Text)
        command.Parameters.AddWithValue("P45", TextBox45.Text)
        command.Parameters.AddWithValue("P46", TextBox46.Text)
        command.Parameters.AddWithValue("P47", TextBox47.Text)
        command.Parameters.AddWithValue("P48", TextBox48.Text)
        command.Parameters.AddWithValue("P49", TextBox49.Text)
        command.Parameters.AddWithValue("P50", TextBox50.Text)
        command.Parameters.AddWithValue("P51", TextBox51.Text)
        command.Parameters.AddWithValue("P52", TextBox52.Text)
        command.Parameters.AddWithValue("P53", TextBox53.Text)
        command.Parameters.AddWithValue("P54", TextBox54.Text)
        command.Parameters.AddWithValue("P55", TextBox55.Text)
        command.Parameters.AddWithValue("P56", TextBox56.Text)
        command.Parameters.AddWithValue("P57", TextBox57.Text)
        command.Parameters.AddWithValue("P58", TextBox58.Text)
        command.Parameters.AddWithValue("P59", TextBox59.Text)
        command.Parameters.AddWithValue("P60", TextBox60.Text)
        ' A parameter with no placeholder in the statement is sent but not used. A stray extra
        ' line would not change what is written.
        command.Parameters.AddWithValue("P61", TextBox61.Text)
        command.Parameters.AddWithValue("P62", TextBox62.Text)
        command.Parameters.AddWithValue("P63", TextBox63.Text)
        command.Parameters.AddWithValue("P64", TextBox64.Text)
        command.Parameters.AddWithValue("P65", TextBox65.Text)
        command.Parameters.AddWithValue("P66", TextBox66.Text)
        command.Parameters.AddWithValue("P67", TextBox67.Text)
        command.Parameters.AddWithValue("P68", TextBox68.Text)
        command.Parameters.AddWithValue("P69", TextBox69.Text)
        command.Parameters.AddWithValue("P70", TextBox70.Text)
        command.Parameters.AddWithValue("P71", TextBox71.Text)
        command.Parameters.AddWithValue("P72", TextBox72.Text)
        command.Parameters.AddWithValue("P73", TextBox73.Text)
        command.Parameters.AddWithValue("P74", TextBox74.Text)
        command.Parameters.AddWithValue("P75", TextBox75.Text)
        command.Parameters.AddWithValue("P76", TextBox76.Text)
        command.Parameters.AddWithValue("P77", TextBox77.Text)
        command.Parameters.AddWithValue("P78", TextBox78.Text)
        command.Parameters.AddWithValue("P79", TextBox79.Text)
        command.Parameters.AddWithValue("P80", TextBox80.Text)
        ' A hundred parameters is well below SQL Server's limit of 2100 parameters per request, so
        ' the column count could grow a long way before that limit matters.
        command.Parameters.AddWithValue("P81", TextBox81.Text)
        command.Parameters.AddWithValue("P82", TextBox82.Text)
        command.Parameters.AddWithValue("P83", TextBox83.Text)
        command.Parameters.AddWithValue("P84", TextBox84.Text)
        command.Parameters.AddWithValue("P85", TextBox85.Text)
        command.Parameters.AddWithValue("P86", TextBox86.Text)
        command.Parameters.AddWithValue("P87", TextBox87.Text)
        command.Parameters.AddWithValue("P88", TextBox88.Text)
        command.Parameters.AddWithValue("P89", TextBox89.Text)
        command.Parameters.AddWithValue("P90", TextBox90.Text)
        command.Parameters.AddWithValue("P91", TextBox91.Text)
        command.Parameters.AddWithValue("P92", TextBox92.Text)
        command.Parameters.AddWithValue("P93", TextBox93.Text)
        command.Parameters.AddWithValue("P94", TextBox94.Text)
        command.Parameters.AddWithValue("P95", TextBox95.Text)
        command.Parameters.AddWithValue("P96", TextBox96.Text)
        command.Parameters.AddWithValue("P97", TextBox97.Text)
        command.Parameters.AddWithValue("P98", TextBox98.Text)
        command.Parameters.AddWithValue("P99", TextBox99.Text)
        ' P100 closes the set. It must match P100_Name and @P100, which appear in both the UPDATE
        ' and the INSERT text.
        command.Parameters.AddWithValue("P100", TextBox100.Text)

        ' ExecuteNonQuery returns the number of rows affected by an UPDATE or INSERT. An UPDATE
        ' against an empty table returns 0, and that value takes the success branch below.
        Dim rows As Integer
        ' The connection is closed whether the command succeeds or throws.
        Try
            ' Examples of the returned count: with the UPDATE and three rows in the table, rows =
            ' 3. With the INSERT, rows = 1. An exception from the server passes through the
            ' Finally and out of the handler, so neither message box is shown.
            rows = command.ExecuteNonQuery()
        Finally
            ' Close runs before any exception leaves the handler, so a failed save does not leave
            ' this connection open. The field keeps the closed object until the next click
            ' replaces it.
            connection.Close()
        End Try
        ' -1 is what SqlClient returns when no row count is reported, for example when the server
        ' has SET NOCOUNT ON. A failure during execution surfaces as an exception, not as this
        ' value.
        If rows = -1 Then
            ' The message reads "An error occurred".
            MessageBox.Show("เกิดข้อผิดพลาด")
        Else
            ' The message reads "Saved successfully". The same Pointname values reach the main
            ' screen whichever branch runs, since the array was filled earlier.
            MessageBox.Show("บันทึกสำเร็จ")
        End If


    End Sub

End Class
