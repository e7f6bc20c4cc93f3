Partial Module Module1

    ''' <summary>
    ''' Loads the saved device and point layout into the configuration forms and into frmMain. The
    ''' order of steps matters. TablePointSetting is read first because SumPoint, Row and Column,
    ''' which drive the panel layout, all come from controls that the first query fills. Point names
    ''' come last and do not depend on the layout. Both queries use the one connection object
    ''' created here.
    ''' </summary>
    Public Sub InitialValue()
        ' No_Of_Slave is both the count of enabled addresses and the next free index into
        ' No_of_Point and Scan_Addr, so those arrays are packed with no gaps. Example: with
        ' addresses 1, 4 and 7 enabled, Scan_Addr(0..2) holds 1, 4, 7 and No_Of_Slave ends at 3.
        ' Zeroing it here makes a repeated call rebuild the list from index 0. SumPoint and point_c
        ' are added to below, so they are zeroed for the same reason.
        frmMain.No_Of_Slave = 0
        ' SumPoint is a member of frmSlaveConfig rather than a local, so the total built below
        ' stays on that form after the call. It is also copied to frmMain.sumpointmaim once all
        ' twenty addresses are summed. If Open or a query below throws, SumPoint is left at 0.
        frmSlaveConfig.SumPoint = 0
        ' point_c is not declared in this method, so its value outlives the call. After the panel
        ' pass it equals the number of panels shown. That is SumPoint when SumPoint is 100 or
        ' less, and 100 otherwise. Example: SumPoint = 24 leaves point_c = 24.
        point_c = 0

        ' Grid cursor for the panel layout. point_Column is the column the next visible panel goes
        ' into and point_Row is its row. Both start at the top-left cell on every call.
        Dim point_Row As Integer = 0
        ' point_Row grows only when point_Column wraps. After k panels with Column = C (C at least
        ' 1), point_Row equals k \ C and point_Column equals k Mod C. Example: 7 panels with C = 3
        ' leave point_Row = 2 and point_Column = 1, so an eighth panel would go to column 1, row
        ' 2.
        Dim point_Column As Integer = 0
        ' Each call builds a new SqlConnection from conStr and stores it in the shared connection
        ' variable.
        connection = New SqlClient.SqlConnection(conStr)

        ' A newly constructed SqlConnection is always in the Closed state, so this opens it on
        ' every call.
        If connection.State = ConnectionState.Closed Then connection.Open()
        ' Columns are read by name below, so their order in the table does not matter. Every named
        ' column must exist, or reader.Item throws IndexOutOfRangeException.
        sql = "SELECT * FROM TablePointSetting"
        ' The command is bound to the connection created just above. sql and command are shared
        ' variables rather than locals, and both are replaced again before the TablePointname
        ' query, so after the method they refer to that second query.
        command = New SqlClient.SqlCommand(sql, connection)
        ' ExecuteReader sends the SELECT and returns a forward-only reader positioned before the
        ' first row, so no values can be read until Read returns True. A missing table or a failed
        ' query throws SqlException here and the rest of the method does not run, so every form
        ' control keeps its state from before the call.
        reader = command.ExecuteReader()
        ' HasRows is available before the first Read and tells whether the result set has at least
        ' one row. The value is kept in the shared hasRows variable. The While loop below decides
        ' on its own whether any control is filled, by whether Read returns True.
        hasRows = reader.HasRows
        ' Every row overwrites the same controls, so if the table holds several rows only the last
        ' one takes effect. With no rows the loop body never runs, and the controls keep whatever
        ' they held before the call.
        While reader.Read()
            ' reader.Item returns Object, and assigning it to Checked converts it to Boolean at
            ' run time. A NULL in the column arrives as DBNull, which cannot be converted to
            ' Boolean and raises InvalidCastException.
            frmSlaveConfig.Chkaddr1.Checked = reader.Item("Addr1_E_D")
            ' The point-count box of an address can be edited only while that address is checked,
            ' and this mirrors the enable flag just read from the table.
            If frmSlaveConfig.Chkaddr1.Checked = True Then
                ' The count box follows the flag as it now stands in the checkbox. A box that is
                ' checked on load is therefore editable at once, without the user having to toggle
                ' the checkbox.
                frmSlaveConfig.NumericUpDown1.Enabled = True
            Else
                ' A disabled NumericUpDown still shows its number and still accepts values
                ' assigned from code. That is why PointNO_Addr1 can be loaded into it further down
                ' in this loop even when address 1 is off.
                frmSlaveConfig.NumericUpDown1.Enabled = False
            End If

            ' Assigning Checked raises the checkbox's CheckedChanged event whenever the stored
            ' flag differs from the current state. Any handler attached on frmSlaveConfig
            ' therefore runs here, in the middle of the row, before the twenty point counts of
            ' this row have been loaded.
            frmSlaveConfig.Chkaddr2.Checked = reader.Item("Addr2_E_D")
            ' The test reads Checked back from the control instead of the column value. The enable
            ' state therefore follows whatever the checkbox holds after the assignment, including
            ' any change a CheckedChanged handler made to it.
            If frmSlaveConfig.Chkaddr2.Checked = True Then
                frmSlaveConfig.NumericUpDown2.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown2.Enabled = False
            End If

            ' Within each address the flag is assigned before the enable test. Swapping the two
            ' steps would set the count box from the checkbox state left over from before this
            ' row, not from Addr3_E_D.
            frmSlaveConfig.Chkaddr3.Checked = reader.Item("Addr3_E_D")
            If frmSlaveConfig.Chkaddr3.Checked = True Then
                frmSlaveConfig.NumericUpDown3.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown3.Enabled = False
            End If

            ' A flag column of SQL type bit arrives as Boolean and is assigned as is. Under
            ' late-bound conversion an integer flag also works, with 0 giving False and any other
            ' value True. Text that VB cannot read as a Boolean throws InvalidCastException.
            frmSlaveConfig.Chkaddr4.Checked = reader.Item("Addr4_E_D")
            If frmSlaveConfig.Chkaddr4.Checked = True Then
                frmSlaveConfig.NumericUpDown4.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown4.Enabled = False
            End If

            ' Addresses are processed in fixed order from 1 to 20. If reading Addr5_E_D throws,
            ' addresses 1 to 4 of this row are already applied to the form. Addresses 5 to 20 and
            ' all point counts keep their earlier values.
            frmSlaveConfig.Chkaddr5.Checked = reader.Item("Addr5_E_D")
            If frmSlaveConfig.Chkaddr5.Checked = True Then
                frmSlaveConfig.NumericUpDown5.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown5.Enabled = False
            End If

            ' Only the enable state of NumericUpDown6 is set here. Its number is loaded later in
            ' the same row from PointNO_Addr6, so until then an enabled box may still show the
            ' count it held before the call.
            frmSlaveConfig.Chkaddr6.Checked = reader.Item("Addr6_E_D")
            If frmSlaveConfig.Chkaddr6.Checked = True Then
                frmSlaveConfig.NumericUpDown6.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown6.Enabled = False
            End If

            ' Example: Addr7_E_D = True checks Chkaddr7 and enables NumericUpDown7. False unchecks
            ' it and disables the box, so the user cannot edit its count until the box is enabled
            ' again.
            frmSlaveConfig.Chkaddr7.Checked = reader.Item("Addr7_E_D")
            If frmSlaveConfig.Chkaddr7.Checked = True Then
                frmSlaveConfig.NumericUpDown7.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown7.Enabled = False
            End If

            ' Example: a row with Addr8_E_D = False and PointNO_Addr8 = 12 leaves Chkaddr8
            ' unchecked and NumericUpDown8 disabled but showing 12. Address 8 then gets no entry
            ' in Scan_Addr and adds nothing to SumPoint.
            frmSlaveConfig.Chkaddr8.Checked = reader.Item("Addr8_E_D")
            If frmSlaveConfig.Chkaddr8.Checked = True Then
                frmSlaveConfig.NumericUpDown8.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown8.Enabled = False
            End If

            ' The flag decides two things later in this method: whether NumericUpDown9 is enabled,
            ' and whether address 9 gets an index in No_of_Point and Scan_Addr. Its count box is
            ' loaded in both cases.
            frmSlaveConfig.Chkaddr9.Checked = reader.Item("Addr9_E_D")
            If frmSlaveConfig.Chkaddr9.Checked = True Then
                frmSlaveConfig.NumericUpDown9.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown9.Enabled = False
            End If

            frmSlaveConfig.Chkaddr10.Checked = reader.Item("Addr10_E_D")
            If frmSlaveConfig.Chkaddr10.Checked = True Then
                frmSlaveConfig.NumericUpDown10.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown10.Enabled = False
            End If

            frmSlaveConfig.Chkaddr11.Checked = reader.Item("Addr11_E_D")
            If frmSlaveConfig.Chkaddr11.Checked = True Then
                frmSlaveConfig.NumericUpDown11.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown11.Enabled = False
            End If

            ' An address whose flag is False is still fully processed in this loop. Its checkbox
            ' is unchecked, its count box is disabled and, further down, its count is loaded. Only
            ' the summing after the loop skips it.
            frmSlaveConfig.Chkaddr12.Checked = reader.Item("Addr12_E_D")
            If frmSlaveConfig.Chkaddr12.Checked = True Then
                frmSlaveConfig.NumericUpDown12.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown12.Enabled = False
            End If

            ' A flag read from the table replaces any checkbox change made on frmSlaveConfig
            ' before the call, whenever at least one row is read.
            frmSlaveConfig.Chkaddr13.Checked = reader.Item("Addr13_E_D")
            If frmSlaveConfig.Chkaddr13.Checked = True Then
                frmSlaveConfig.NumericUpDown13.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown13.Enabled = False
            End If

            ' Each checkbox is paired with exactly one count box by number. Chkaddr14 controls
            ' NumericUpDown14 here, and the same pair is used again in the summing block for
            ' address 14 after the loop.
            frmSlaveConfig.Chkaddr14.Checked = reader.Item("Addr14_E_D")
            If frmSlaveConfig.Chkaddr14.Checked = True Then
                frmSlaveConfig.NumericUpDown14.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown14.Enabled = False
            End If

            frmSlaveConfig.Chkaddr15.Checked = reader.Item("Addr15_E_D")
            If frmSlaveConfig.Chkaddr15.Checked = True Then
                frmSlaveConfig.NumericUpDown15.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown15.Enabled = False
            End If

            frmSlaveConfig.Chkaddr16.Checked = reader.Item("Addr16_E_D")
            If frmSlaveConfig.Chkaddr16.Checked = True Then
                frmSlaveConfig.NumericUpDown16.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown16.Enabled = False
            End If

            ' Flags are applied before the counts within the same row. If a PointNO read later in
            ' this row throws, the twenty flags of the row are already on the form, but the counts
            ' are not.
            frmSlaveConfig.Chkaddr17.Checked = reader.Item("Addr17_E_D")
            If frmSlaveConfig.Chkaddr17.Checked = True Then
                frmSlaveConfig.NumericUpDown17.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown17.Enabled = False
            End If

            frmSlaveConfig.Chkaddr18.Checked = reader.Item("Addr18_E_D")
            If frmSlaveConfig.Chkaddr18.Checked = True Then
                frmSlaveConfig.NumericUpDown18.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown18.Enabled = False
            End If

            frmSlaveConfig.Chkaddr19.Checked = reader.Item("Addr19_E_D")
            If frmSlaveConfig.Chkaddr19.Checked = True Then
                frmSlaveConfig.NumericUpDown19.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown19.Enabled = False
            End If

            ' Address 20 is the highest address read. There is no Addr21_E_D column and no
            ' twenty-first checkbox.
            frmSlaveConfig.Chkaddr20.Checked = reader.Item("Addr20_E_D")
            ' Address 20 follows the same enable rule as the other addresses. When at least one
            ' row is read, the twenty count boxes end up enabled exactly where their checkboxes
            ' are checked.
            If frmSlaveConfig.Chkaddr20.Checked = True Then
                frmSlaveConfig.NumericUpDown20.Enabled = True
            Else
                frmSlaveConfig.NumericUpDown20.Enabled = False
            End If
            'FRM
            frmSlaveConfig.NumericUpDown1.Value = reader.Item("PointNO_Addr1")
            ' The NumericUpDown Value setter throws ArgumentOutOfRangeException when a value lies
            ' outside the control's Minimum..Maximum, so every PointNO column must hold a value
            ' inside its control's range. Counts are loaded for disabled addresses too. They are
            ' shown on the form but not added to SumPoint below.
            frmSlaveConfig.NumericUpDown2.Value = reader.Item("PointNO_Addr2")
            ' Value is a Decimal, and the Object from reader.Item is converted at run time. An
            ' integer or decimal column converts directly, and a numeric string also converts. A
            ' NULL (DBNull) or non-numeric text throws InvalidCastException and stops the load at
            ' this address.
            frmSlaveConfig.NumericUpDown3.Value = reader.Item("PointNO_Addr3")
            ' The counts are loaded only after all twenty flags have been set. A CheckedChanged
            ' handler that ran above therefore still saw the count boxes as they were before this
            ' row.
            frmSlaveConfig.NumericUpDown4.Value = reader.Item("PointNO_Addr4")
            ' Setting Value raises the control's ValueChanged event when the number changes. Any
            ' handler on frmSlaveConfig therefore runs once for each changed address in this
            ' block.
            frmSlaveConfig.NumericUpDown5.Value = reader.Item("PointNO_Addr5")
            frmSlaveConfig.NumericUpDown6.Value = reader.Item("PointNO_Addr6")
            ' Example: PointNO_Addr7 = 16 shows 16 in NumericUpDown7. The number reaches
            ' No_of_Point only later, through the box, and only when Chkaddr7 is checked at that
            ' point.
            frmSlaveConfig.NumericUpDown7.Value = reader.Item("PointNO_Addr7")
            frmSlaveConfig.NumericUpDown8.Value = reader.Item("PointNO_Addr8")
            frmSlaveConfig.NumericUpDown9.Value = reader.Item("PointNO_Addr9")
            frmSlaveConfig.NumericUpDown10.Value = reader.Item("PointNO_Addr10")
            ' This method keeps no other copy of the table value. The summing after the loop reads
            ' NumericUpDown11.Value back, so the control is the only path from PointNO_Addr11 to
            ' No_of_Point.
            frmSlaveConfig.NumericUpDown11.Value = reader.Item("PointNO_Addr11")
            frmSlaveConfig.NumericUpDown12.Value = reader.Item("PointNO_Addr12")
            frmSlaveConfig.NumericUpDown13.Value = reader.Item("PointNO_Addr13")
            frmSlaveConfig.NumericUpDown14.Value = reader.Item("PointNO_Addr14")
            frmSlaveConfig.NumericUpDown15.Value = reader.Item("PointNO_Addr15")
            frmSlaveConfig.NumericUpDown16.Value = reader.Item("PointNO_Addr16")
            frmSlaveConfig.NumericUpDown17.Value = reader.Item("PointNO_Addr17")
            frmSlaveConfig.NumericUpDown18.Value = reader.Item("PointNO_Addr18")
            ' Example: all twenty counts at 5 with every address enabled give SumPoint = 20 × 5 =
            ' 100, exactly enough to show every panel.
            frmSlaveConfig.NumericUpDown19.Value = reader.Item("PointNO_Addr19")
            ' Each count sits in its own column, separate from the enable flag of the same
            ' address. Address 20 pairs Addr20_E_D with PointNO_Addr20.
            frmSlaveConfig.NumericUpDown20.Value = reader.Item("PointNO_Addr20")

            ' Column, not Row, decides where panels wrap. Row only sets the height of GroupBox1
            ' and the positions of the controls under it.
            frmSlaveConfig.NumericUpDownROW.Value = reader.Item("PointRows")
            ' The column is read as PointColumms, and this string must match the table column
            ' exactly.
            frmSlaveConfig.NumericUpDownColum.Value = reader.Item("PointColumms")
        End While
        ' The reader must be closed before the second ExecuteReader on this connection. Unless the
        ' connection string enables multiple active result sets, a SqlConnection allows only one
        ' open reader at a time.
        reader.Close()
        'en FRM
        'slave1
        If frmSlaveConfig.Chkaddr1.Checked = True Then
            ' Enabling the count box again matches what the loop already did when it read at least
            ' one row. It matters when the table had no rows: the checkbox then kept its earlier
            ' state, and this line gives a checked address an editable count box.
            frmSlaveConfig.NumericUpDown1.Enabled = True
            ' Convert.ToByte rounds a fractional Decimal to the nearest whole number, with halves
            ' going to the even neighbour. It throws OverflowException outside 0..255, so one
            ' address can contribute at most 255 points.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown1.Value)
            ' SumPoint starts at zero on every call. Example: address 1 with 8 points and address
            ' 3 with 16 points give No_of_Point(0) = 8, No_of_Point(1) = 16 and SumPoint = 24.
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            ' Scan_Addr keeps the real address number 1..20, not the index, because indexes shift
            ' whenever a lower address is disabled.
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 1
            ' The increment comes last because the three writes above must all use the same index.
            frmMain.No_Of_Slave += 1
        End If

        ' Address 2 lands at index 0 when address 1 is off and at index 1 when it is on.
        If frmSlaveConfig.Chkaddr2.Checked = True Then
            frmSlaveConfig.NumericUpDown2.Enabled = True
            ' Worked rounding: a Value of 12.5 gives 12 and 13.5 gives 14, since halves go to the
            ' even number, and 7.4 gives 7. Whole-number values pass through unchanged.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown2.Value)
            ' The add reads back the Byte just stored rather than the control's Value, so SumPoint
            ' receives the rounded count. Example: a Value of 7.6 stores 8 in No_of_Point and adds
            ' 8, not 7.6.
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            ' Only indexes 0 to No_Of_Slave − 1 are written by this call. Entries a previous call
            ' left at higher indexes are not cleared here, so No_Of_Slave is what marks where the
            ' current list ends.
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 2
            frmMain.No_Of_Slave += 1
        End If

        ' Address 3 lands at index 0, 1 or 2, depending on how many of addresses 1 and 2 are
        ' enabled.
        If frmSlaveConfig.Chkaddr3.Checked = True Then
            frmSlaveConfig.NumericUpDown3.Enabled = True
            ' Example: address 3 with NumericUpDown3 = 32, and only address 1 (8 points) enabled
            ' below it, gives No_of_Point(1) = 32 and raises SumPoint from 8 to 40.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown3.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 3
            frmMain.No_Of_Slave += 1
        End If

        ' Address 4 goes to the index equal to the number of enabled addresses among 1..3. With
        ' only address 2 enabled below it, that is index 1.
        If frmSlaveConfig.Chkaddr4.Checked = True Then
            frmSlaveConfig.NumericUpDown4.Enabled = True
            ' Example: with only address 2 (10 points) enabled below it and NumericUpDown4 = 6,
            ' this stores No_of_Point(1) = 6 and SumPoint becomes 16.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown4.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 4
            frmMain.No_Of_Slave += 1
        End If

        ' Address 5 with addresses 1, 3 and 4 enabled below it lands at index 3.
        If frmSlaveConfig.Chkaddr5.Checked = True Then
            frmSlaveConfig.NumericUpDown5.Enabled = True
            ' Example: addresses 1, 3 and 4 enabled below it with 8, 16 and 4 points, and
            ' NumericUpDown5 = 10, give No_of_Point(3) = 10. SumPoint goes from 28 to 38.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown5.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 5
            frmMain.No_Of_Slave += 1
        End If

        ' Address 6 can land anywhere from index 0 to 5. Index 5 needs all of 1..5 enabled.
        If frmSlaveConfig.Chkaddr6.Checked = True Then
            frmSlaveConfig.NumericUpDown6.Enabled = True
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown6.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            ' Scan_Addr and No_of_Point share the index: Scan_Addr(i) names the address whose
            ' count sits in No_of_Point(i). Example: Scan_Addr(2) = 6 with No_of_Point(2) = 12
            ' means address 6 has 12 points.
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 6
            frmMain.No_Of_Slave += 1
        End If

        ' Address 7 alone, with nothing lower enabled, lands at index 0, so Scan_Addr(0) = 7.
        If frmSlaveConfig.Chkaddr7.Checked = True Then
            frmSlaveConfig.NumericUpDown7.Enabled = True
            ' Example: address 7 alone with 20 points gives No_of_Point(0) = 20 and SumPoint = 20,
            ' so panels 1 to 20 are shown later.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown7.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 7
            frmMain.No_Of_Slave += 1
        End If

        ' Address 8 with addresses 2 and 5 enabled below it lands at index 2.
        If frmSlaveConfig.Chkaddr8.Checked = True Then
            frmSlaveConfig.NumericUpDown8.Enabled = True
            ' Example: a Value of 255 stores 255, the largest Byte. A Value of 256 throws
            ' OverflowException here, after addresses 1 to 7 have already been added to the arrays
            ' and to SumPoint.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown8.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 8
            frmMain.No_Of_Slave += 1
        End If

        ' Address 9 lands at index 8 only when addresses 1..8 are all enabled.
        If frmSlaveConfig.Chkaddr9.Checked = True Then
            frmSlaveConfig.NumericUpDown9.Enabled = True
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown9.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 9
            frmMain.No_Of_Slave += 1
        End If

        ' Address 10 with every odd address below it enabled (1, 3, 5, 7, 9) lands at index 5.
        If frmSlaveConfig.Chkaddr10.Checked = True Then
            frmSlaveConfig.NumericUpDown10.Enabled = True
            ' Disabled addresses leave no entry in the arrays. Example: addresses 1, 3, 5, 7, 9
            ' and 10 enabled give Scan_Addr(0..5) = 1, 3, 5, 7, 9, 10 and No_Of_Slave = 6 after
            ' this block.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown10.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 10
            frmMain.No_Of_Slave += 1
        End If

        ' Address 11 with addresses 10 and 1 enabled below it lands at index 2. The order comes
        ' from the address numbers, not from the order the flags were set.
        If frmSlaveConfig.Chkaddr11.Checked = True Then
            frmSlaveConfig.NumericUpDown11.Enabled = True
            ' Example: addresses 1 and 10 enabled with 4 and 6 points, and NumericUpDown11 = 2,
            ' give No_of_Point(2) = 2 and SumPoint = 12.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown11.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 11
            frmMain.No_Of_Slave += 1
        End If

        ' Address 12: each enabled address below it shifts it up by one index.
        If frmSlaveConfig.Chkaddr12.Checked = True Then
            frmSlaveConfig.NumericUpDown12.Enabled = True
            ' SumPoint keeps growing across these blocks and is compared with point_c in each
            ' panel block later. Its value after address 20 is the one that fixes how many panels
            ' are shown.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown12.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 12
            frmMain.No_Of_Slave += 1
        End If

        ' Address 13 with addresses 1..12 all disabled lands at index 0. SumPoint then equals its
        ' count alone, if SumPoint started at 0.
        If frmSlaveConfig.Chkaddr13.Checked = True Then
            frmSlaveConfig.NumericUpDown13.Enabled = True
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown13.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 13
            frmMain.No_Of_Slave += 1
        End If

        ' Address 14 lands at index 13 only with all lower addresses enabled.
        If frmSlaveConfig.Chkaddr14.Checked = True Then
            frmSlaveConfig.NumericUpDown14.Enabled = True
            ' Example: addresses 1 to 14 all enabled with 4 points each give No_of_Point(13) = 4
            ' and SumPoint = 56 after this block, which later shows panels 1 to 56.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown14.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 14
            frmMain.No_Of_Slave += 1
        End If

        ' Address 15 with addresses 5, 10 and 14 enabled below it lands at index 3.
        If frmSlaveConfig.Chkaddr15.Checked = True Then
            frmSlaveConfig.NumericUpDown15.Enabled = True
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown15.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 15
            frmMain.No_Of_Slave += 1
        End If

        ' Address 16 with a count of 0 still takes an index and advances No_Of_Slave, but it adds
        ' nothing to SumPoint.
        If frmSlaveConfig.Chkaddr16.Checked = True Then
            frmSlaveConfig.NumericUpDown16.Enabled = True
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown16.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 16
            frmMain.No_Of_Slave += 1
        End If

        ' Address 17 with addresses 16 and 18 enabled lands after 16 and before 18 in the packed
        ' arrays.
        If frmSlaveConfig.Chkaddr17.Checked = True Then
            frmSlaveConfig.NumericUpDown17.Enabled = True
            ' Example: addresses 16, 17 and 18 enabled with nothing lower give Scan_Addr(0) = 16,
            ' Scan_Addr(1) = 17 and Scan_Addr(2) = 18.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown17.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 17
            frmMain.No_Of_Slave += 1
        End If

        ' Address 18 with only address 20 also enabled lands at index 0, and address 20 then goes
        ' to index 1.
        If frmSlaveConfig.Chkaddr18.Checked = True Then
            frmSlaveConfig.NumericUpDown18.Enabled = True
            ' Example: address 18 with 30 points and address 20 with 40 give No_of_Point(0) = 30,
            ' No_of_Point(1) = 40 and SumPoint = 70.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown18.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 18
            frmMain.No_Of_Slave += 1
        End If

        ' Address 19 lands at index 18 when all lower addresses are enabled.
        If frmSlaveConfig.Chkaddr19.Checked = True Then
            frmSlaveConfig.NumericUpDown19.Enabled = True
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown19.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            ' After this block No_Of_Slave is at most 19, since only nineteen address blocks have
            ' run. Only address 20 can raise it to 20.
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 19
            frmMain.No_Of_Slave += 1
        End If

        ' Address 20 is the last one. With all twenty enabled it takes index 19 and No_Of_Slave
        ' ends at 20, so No_of_Point and Scan_Addr need indexes 0..19. With at most 255 points per
        ' address the total can reach 20 × 255 = 5100.
        If frmSlaveConfig.Chkaddr20.Checked = True Then
            frmSlaveConfig.NumericUpDown20.Enabled = True
            ' An OverflowException here leaves address 20 unadded, with addresses 1 to 19 already
            ' in the arrays and in SumPoint. sumpointmaim, Row, Column and the panels are then not
            ' updated by this call.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(frmSlaveConfig.NumericUpDown20.Value)
            frmSlaveConfig.SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            ' SumPoint can exceed 100 at this point. For instance, 20 addresses with 8 points each
            ' give 160, and the panel pass still stops after panel 100.
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 20
            frmMain.No_Of_Slave += 1
        End If
        ' This is set only after all twenty addresses have been added, so frmMain sees the final
        ' total.
        frmMain.sumpointmaim = frmSlaveConfig.SumPoint

        ' Row and Column go through the same Byte conversion as the point counts, so the same
        ' rounding and 0..255 range apply.
        Row = Convert.ToByte(frmSlaveConfig.NumericUpDownROW.Value)
        ' Column is the wrap width for every panel block below, so it must be set before the first
        ' panel is placed. Example: NumericUpDownColum = 6 gives Column = 6, so panels 1 to 6 fill
        ' row 0 and panel 7 starts row 1.
        Column = Convert.ToByte(frmSlaveConfig.NumericUpDownColum.Value)

        ' Panels are visited in fixed order from 1 to 100, and each one takes the next grid cell
        ' if fewer than SumPoint panels have been placed so far. point_c is zeroed at the top of
        ' this method, so exactly the first min(SumPoint, 100) panels are shown and every later
        ' one is hidden, because point_c grows only when a panel is placed. Since placed panels
        ' have no gaps, a shown panel N sits at column (N - 1) Mod Column and row (N - 1) \ Column.
        If point_c < frmSlaveConfig.SumPoint Then
            ' Both branches of each panel block write Visible and Enabled, so each panel's
            ' visibility and enabled state are set on every call and neither depends on what a
            ' previous call left.
            frmMain.Panel1.Visible = True
            ' Enabled is set back to True because a previous call may have disabled this panel in
            ' the hidden branch. Disabling a container disables its child controls, so setting
            ' Visible alone would show a panel whose children stay disabled.
            frmMain.Panel1.Enabled = True
            ' Cell origin: x = StartX1 + Pitch * column and y = StartY1 + Pitch * row. Neighbouring
            ' cells are Pitch pixels apart, and the grid starts 20 pixels in from the parent's
            ' top-left corner.
            frmMain.Panel1.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            ' The column advances before the wrap test, so point_Column already counts the cell
            ' just used when it is compared. Example with Column = 2: after panel 1 it becomes 1,
            ' the test is false, and panel 2 goes to column 1 of row 0.
            point_Column += 1
            ' The panel wraps when the column reaches Column. With Column = 0 this test is true
            ' after every panel, so the panels stack in one column with one panel per row.
            If point_Column >= Column Then
                point_Column = 0
                ' Row never limits placement. When SumPoint is greater than Row × Column, the
                ' extra panels go on rows below the height that GroupBox1 is given after the
                ' layout.
                point_Row += 1
            End If
            point_c += 1
        Else
            ' Hidden panels are also disabled, and they keep their previous Location.
            frmMain.Panel1.Visible = False
            ' Disabling the hidden panel disables the controls inside it as well.
            frmMain.Panel1.Enabled = False
        End If

        ' Panel 2 takes the second cell. With Column = 1 the first panel has already wrapped the
        ' cursor, so panel 2 sits at column 0, row 1.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel2.Visible = True
            frmMain.Panel2.Enabled = True
            ' Example with Column = 3: panel 2 is at column 1, row 0, so x = StartX1 + Pitch and y
            ' = StartY1.
            frmMain.Panel2.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            ' Example with Column = 2: after panel 2 point_Column becomes 2, which equals Column,
            ' so the cursor resets to column 0 and point_Row becomes 1.
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel2.Visible = False
            frmMain.Panel2.Enabled = False
        End If

        ' Panel 3 with Column = 2 starts the second row at column 0, row 1.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel3.Visible = True
            frmMain.Panel3.Enabled = True
            ' With Column = 3, panel 3 fills column 2 of row 0 at x = StartX1 + 2 × Pitch. The
            ' wrap test below then moves the cursor to column 0 of row 1.
            frmMain.Panel3.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel3.Visible = False
            frmMain.Panel3.Enabled = False
        End If

        ' Panel 4 is the first hidden panel when SumPoint = 3. With Column = 3 and SumPoint at
        ' least 4 it opens row 1 at column 0, so y = StartY1 + Pitch.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel4.Visible = True
            frmMain.Panel4.Enabled = True
            frmMain.Panel4.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel4.Visible = False
            frmMain.Panel4.Enabled = False
        End If

        ' Panel 5 with Column = 4 sits at column 0, row 1, since index 4 divided by 4 gives row 1,
        ' remainder 0.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel5.Visible = True
            frmMain.Panel5.Enabled = True
            frmMain.Panel5.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel5.Visible = False
            frmMain.Panel5.Enabled = False
        End If

        ' Panel 6 with Column = 4: index 5 gives column 1, row 1, placing it at x = StartX1 +
        ' Pitch, y = StartY1 + Pitch.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel6.Visible = True
            frmMain.Panel6.Enabled = True
            frmMain.Panel6.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel6.Visible = False
            frmMain.Panel6.Enabled = False
        End If

        ' Panel 7 with Column = 0 sits at column 0, row 6, because each earlier panel wrapped the
        ' cursor to a new row. Its y is StartY1 + 6 × Pitch.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel7.Visible = True
            frmMain.Panel7.Enabled = True
            frmMain.Panel7.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel7.Visible = False
            frmMain.Panel7.Enabled = False
        End If

        ' Panel 8 with Column = 8 takes column 7, the last cell of row 0, and the wrap that
        ' follows sends panel 9 to row 1.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel8.Visible = True
            frmMain.Panel8.Enabled = True
            frmMain.Panel8.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel8.Visible = False
            frmMain.Panel8.Enabled = False
        End If

        ' Panel 9 with Column = 1 sits at column 0, row 8. With one panel per row, the row equals
        ' the panel's index.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel9.Visible = True
            frmMain.Panel9.Enabled = True
            frmMain.Panel9.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel9.Visible = False
            frmMain.Panel9.Enabled = False
        End If

        ' Panel 10 with Column = 10 fills the last cell of row 0 at column 9. The wrap below moves
        ' the cursor to row 1.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel10.Visible = True
            frmMain.Panel10.Enabled = True
            frmMain.Panel10.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel10.Visible = False
            frmMain.Panel10.Enabled = False
        End If

        ' Panel 11 with Column = 10 therefore opens row 1 at column 0.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel11.Visible = True
            frmMain.Panel11.Enabled = True
            frmMain.Panel11.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel11.Visible = False
            frmMain.Panel11.Enabled = False
        End If

        ' Panel 12 with Column = 5: index 11 gives column 1, row 2.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel12.Visible = True
            frmMain.Panel12.Enabled = True
            frmMain.Panel12.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel12.Visible = False
            frmMain.Panel12.Enabled = False
        End If

        ' Panel 13 with Column = 6: index 12 gives column 0, row 2. It is shown only when SumPoint
        ' is at least 13, for instance 8 + 5 from two enabled addresses.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel13.Visible = True
            frmMain.Panel13.Enabled = True
            frmMain.Panel13.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel13.Visible = False
            frmMain.Panel13.Enabled = False
        End If

        ' Panel 14 with Column = 4: index 13 gives column 1, row 3, at x = StartX1 + Pitch, y =
        ' StartY1 + 3 × Pitch.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel14.Visible = True
            frmMain.Panel14.Enabled = True
            frmMain.Panel14.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel14.Visible = False
            frmMain.Panel14.Enabled = False
        End If

        ' Panel 15 with Column = 3: index 14 gives column 2, row 4, the last cell of a grid three
        ' columns wide and five rows deep.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel15.Visible = True
            frmMain.Panel15.Enabled = True
            frmMain.Panel15.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel15.Visible = False
            frmMain.Panel15.Enabled = False
        End If

        ' Panel 16 with Column = 5 sits at column 0, row 3. With Column = 8 it sits at column 7,
        ' row 1.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel16.Visible = True
            frmMain.Panel16.Enabled = True
            frmMain.Panel16.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel16.Visible = False
            frmMain.Panel16.Enabled = False
        End If

        ' Panel 17 with Column = 16: index 16 gives column 0, row 1, so it is the first panel of
        ' the second row.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel17.Visible = True
            frmMain.Panel17.Enabled = True
            frmMain.Panel17.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel17.Visible = False
            frmMain.Panel17.Enabled = False
        End If

        ' Panel 18 with Column = 10: index 17 gives column 7, row 1.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel18.Visible = True
            frmMain.Panel18.Enabled = True
            frmMain.Panel18.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel18.Visible = False
            frmMain.Panel18.Enabled = False
        End If

        ' Panel 19 with Column = 9: index 18 gives column 0, row 2. With SumPoint = 18 it is the
        ' first hidden panel, and every later panel also takes the Else branch.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel19.Visible = True
            frmMain.Panel19.Enabled = True
            frmMain.Panel19.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel19.Visible = False
            frmMain.Panel19.Enabled = False
        End If

        ' Panel 20 with Column = 6: index 19 gives column 19 Mod 6 = 1 and row 19 \ 6 = 3.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel20.Visible = True
            frmMain.Panel20.Enabled = True
            frmMain.Panel20.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel20.Visible = False
            frmMain.Panel20.Enabled = False
        End If

        ' Panel 21 with Column = 20: index 20 gives column 0, row 1.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel21.Visible = True
            frmMain.Panel21.Enabled = True
            frmMain.Panel21.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel21.Visible = False
            frmMain.Panel21.Enabled = False
        End If

        ' Panel 22 with Column = 7: index 21 gives column 0, row 3.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel22.Visible = True
            frmMain.Panel22.Enabled = True
            frmMain.Panel22.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel22.Visible = False
            frmMain.Panel22.Enabled = False
        End If

        ' Panel 23 with Column = 11: index 22 gives column 0, row 2.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel23.Visible = True
            frmMain.Panel23.Enabled = True
            frmMain.Panel23.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel23.Visible = False
            frmMain.Panel23.Enabled = False
        End If

        ' Panel 24 with Column = 12: index 23 gives column 11, row 1, the last cell of a grid
        ' twelve columns wide and two rows deep.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel24.Visible = True
            frmMain.Panel24.Enabled = True
            frmMain.Panel24.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel24.Visible = False
            frmMain.Panel24.Enabled = False
        End If

        ' Panel 25 with Column = 5 sits at column 4, row 4, the last cell of a 5 × 5 grid.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel25.Visible = True
            frmMain.Panel25.Enabled = True
            frmMain.Panel25.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel25.Visible = False
            frmMain.Panel25.Enabled = False
        End If

        ' Panel 26 with Column = 5 goes to column 0, row 5. If Row is also 5, the group box height
        ' set after the layout is StartY1 + 5 × Pitch, the same value as this panel's y.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel26.Visible = True
            frmMain.Panel26.Enabled = True
            frmMain.Panel26.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel26.Visible = False
            frmMain.Panel26.Enabled = False
        End If

        ' Panel 27 with Column = 13: index 26 gives column 0, row 2.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel27.Visible = True
            frmMain.Panel27.Enabled = True
            frmMain.Panel27.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel27.Visible = False
            frmMain.Panel27.Enabled = False
        End If

        ' Panel 28 with Column = 9: index 27 gives column 0, row 3.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel28.Visible = True
            frmMain.Panel28.Enabled = True
            frmMain.Panel28.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel28.Visible = False
            frmMain.Panel28.Enabled = False
        End If

        ' Panel 29 with Column = 14: index 28 gives column 0, row 2.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel29.Visible = True
            frmMain.Panel29.Enabled = True
            frmMain.Panel29.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel29.Visible = False
            frmMain.Panel29.Enabled = False
        End If

        ' Panel 30 with Column = 6: index 29 gives column 5, row 4, the last cell of a grid six
        ' columns wide and five rows deep.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel30.Visible = True
            frmMain.Panel30.Enabled = True
            frmMain.Panel30.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel30.Visible = False
            frmMain.Panel30.Enabled = False
        End If

        ' Panel 31 with Column = 10: index 30 gives column 0, row 3.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel31.Visible = True
            frmMain.Panel31.Enabled = True
            frmMain.Panel31.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel31.Visible = False
            frmMain.Panel31.Enabled = False
        End If

        ' Panel 32 with Column = 8 sits at column 7, row 3, ending the fourth row.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel32.Visible = True
            frmMain.Panel32.Enabled = True
            frmMain.Panel32.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel32.Visible = False
            frmMain.Panel32.Enabled = False
        End If

        ' Panel 33 with Column = 16: index 32 gives column 0, row 2.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel33.Visible = True
            frmMain.Panel33.Enabled = True
            frmMain.Panel33.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel33.Visible = False
            frmMain.Panel33.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel34.Visible = True
            frmMain.Panel34.Enabled = True
            frmMain.Panel34.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel34.Visible = False
            frmMain.Panel34.Enabled = False
        End If

        ' Panel 35 with Column = 7: index 34 gives column 6, row 4, the last cell of a grid seven
        ' columns wide and five rows deep.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel35.Visible = True
            frmMain.Panel35.Enabled = True
            frmMain.Panel35.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel35.Visible = False
            frmMain.Panel35.Enabled = False
        End If

        ' Panel 36 with Column = 6: index 35 gives column 5, row 5, the last cell of a 6 × 6 grid.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel36.Visible = True
            frmMain.Panel36.Enabled = True
            frmMain.Panel36.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel36.Visible = False
            frmMain.Panel36.Enabled = False
        End If

        ' Panel 37 with Column = 12: index 36 gives column 0, row 3.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel37.Visible = True
            frmMain.Panel37.Enabled = True
            frmMain.Panel37.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel37.Visible = False
            frmMain.Panel37.Enabled = False
        End If

        ' With Column = 255, the largest value a Byte holds, the wrap test never comes true within
        ' 100 panels. Every shown panel then shares row 0, and panel 38 sits at column 37.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel38.Visible = True
            frmMain.Panel38.Enabled = True
            frmMain.Panel38.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel38.Visible = False
            frmMain.Panel38.Enabled = False
        End If

        ' Panel 39 with Column = 39 is the last cell of row 0, at column 38. With SumPoint = 39 it
        ' is also the last panel shown, and panel 40 takes the Else branch.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel39.Visible = True
            frmMain.Panel39.Enabled = True
            frmMain.Panel39.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel39.Visible = False
            frmMain.Panel39.Enabled = False
        End If

        ' Panel 40 with Column = 7: index 39 gives column 4, row 5.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel40.Visible = True
            frmMain.Panel40.Enabled = True
            frmMain.Panel40.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel40.Visible = False
            frmMain.Panel40.Enabled = False
        End If

        ' Panel 41 with Column = 8: index 40 gives column 0, row 5.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel41.Visible = True
            frmMain.Panel41.Enabled = True
            frmMain.Panel41.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel41.Visible = False
            frmMain.Panel41.Enabled = False
        End If

        ' Panel 42 with Column = 20: index 41 gives column 1, row 2.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel42.Visible = True
            frmMain.Panel42.Enabled = True
            frmMain.Panel42.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel42.Visible = False
            frmMain.Panel42.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel43.Visible = True
            frmMain.Panel43.Enabled = True
            frmMain.Panel43.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel43.Visible = False
            frmMain.Panel43.Enabled = False
        End If

        ' With SumPoint = 43 this is the first hidden panel. point_c stops at 43, so this test and
        ' every later one are false.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel44.Visible = True
            frmMain.Panel44.Enabled = True
            frmMain.Panel44.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel44.Visible = False
            frmMain.Panel44.Enabled = False
        End If

        ' Panel 45 with Column = 9: index 44 gives column 8, row 4, the last cell of a grid nine
        ' columns wide and five rows deep.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel45.Visible = True
            frmMain.Panel45.Enabled = True
            frmMain.Panel45.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel45.Visible = False
            frmMain.Panel45.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel46.Visible = True
            frmMain.Panel46.Enabled = True
            frmMain.Panel46.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel46.Visible = False
            frmMain.Panel46.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel47.Visible = True
            frmMain.Panel47.Enabled = True
            frmMain.Panel47.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel47.Visible = False
            frmMain.Panel47.Enabled = False
        End If

        ' Panel 48 with Column = 16: index 47 gives column 15, row 2, the last cell of a grid
        ' sixteen columns wide and three rows deep.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel48.Visible = True
            frmMain.Panel48.Enabled = True
            frmMain.Panel48.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel48.Visible = False
            frmMain.Panel48.Enabled = False
        End If

        ' Panel 49 with Column = 7 sits at column 6, row 6, the last cell of a 7 × 7 grid.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel49.Visible = True
            frmMain.Panel49.Enabled = True
            frmMain.Panel49.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel49.Visible = False
            frmMain.Panel49.Enabled = False
        End If

        ' Panel 50 is the first hidden panel when SumPoint = 49 and point_c started at 0. Every
        ' panel after it is hidden too.
        If point_c < frmSlaveConfig.SumPoint Then
            ' With Column = 10, panel 50 sits at column 9, row 4, so x = StartX1 + 9 × Pitch and y
            ' = StartY1 + 4 × Pitch.
            frmMain.Panel50.Visible = True
            frmMain.Panel50.Enabled = True
            frmMain.Panel50.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel50.Visible = False
            frmMain.Panel50.Enabled = False
        End If

        ' Panel 51 with Column = 10: index 50 gives column 0, row 5.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel51.Visible = True
            frmMain.Panel51.Enabled = True
            frmMain.Panel51.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel51.Visible = False
            frmMain.Panel51.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel52.Visible = True
            frmMain.Panel52.Enabled = True
            frmMain.Panel52.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel52.Visible = False
            frmMain.Panel52.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel53.Visible = True
            frmMain.Panel53.Enabled = True
            frmMain.Panel53.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel53.Visible = False
            frmMain.Panel53.Enabled = False
        End If

        ' Panel 54 with Column = 9: index 53 gives column 8, row 5, the last cell of a grid nine
        ' columns wide and six rows deep.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel54.Visible = True
            frmMain.Panel54.Enabled = True
            frmMain.Panel54.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel54.Visible = False
            frmMain.Panel54.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel55.Visible = True
            frmMain.Panel55.Enabled = True
            frmMain.Panel55.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel55.Visible = False
            frmMain.Panel55.Enabled = False
        End If

        ' Panel 56 with Column = 11: index 55 gives column 0, row 5.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel56.Visible = True
            frmMain.Panel56.Enabled = True
            frmMain.Panel56.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel56.Visible = False
            frmMain.Panel56.Enabled = False
        End If

        ' Panel 57 with Column = 0 sits at column 0, row 56, so its y is StartY1 + 56 × Pitch.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel57.Visible = True
            frmMain.Panel57.Enabled = True
            frmMain.Panel57.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel57.Visible = False
            frmMain.Panel57.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel58.Visible = True
            frmMain.Panel58.Enabled = True
            frmMain.Panel58.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel58.Visible = False
            frmMain.Panel58.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel59.Visible = True
            frmMain.Panel59.Enabled = True
            frmMain.Panel59.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel59.Visible = False
            frmMain.Panel59.Enabled = False
        End If

        ' Panel 60 with Column = 15: index 59 gives column 14, row 3, the last cell of a grid
        ' fifteen columns wide and four rows deep.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel60.Visible = True
            frmMain.Panel60.Enabled = True
            frmMain.Panel60.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel60.Visible = False
            frmMain.Panel60.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel61.Visible = True
            frmMain.Panel61.Enabled = True
            frmMain.Panel61.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel61.Visible = False
            frmMain.Panel61.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel62.Visible = True
            frmMain.Panel62.Enabled = True
            frmMain.Panel62.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel62.Visible = False
            frmMain.Panel62.Enabled = False
        End If

        ' Panel 63 with Column = 7: index 62 gives column 6, row 8, the last cell of a grid seven
        ' columns wide and nine rows deep.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel63.Visible = True
            frmMain.Panel63.Enabled = True
            frmMain.Panel63.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel63.Visible = False
            frmMain.Panel63.Enabled = False
        End If

        ' Panel 64 with Column = 8 sits at column 7, row 7, the last cell of an 8 × 8 grid.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel64.Visible = True
            frmMain.Panel64.Enabled = True
            frmMain.Panel64.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel64.Visible = False
            frmMain.Panel64.Enabled = False
        End If

        ' Panel 65 with Column = 8: index 64 gives column 0, row 8, the first cell past an 8 × 8
        ' grid.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel65.Visible = True
            frmMain.Panel65.Enabled = True
            frmMain.Panel65.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel65.Visible = False
            frmMain.Panel65.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel66.Visible = True
            frmMain.Panel66.Enabled = True
            frmMain.Panel66.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel66.Visible = False
            frmMain.Panel66.Enabled = False
        End If

        ' Panel 67 with Column = 3: index 66 gives column 0, row 22, because 66 = 22 × 3.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel67.Visible = True
            frmMain.Panel67.Enabled = True
            frmMain.Panel67.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel67.Visible = False
            frmMain.Panel67.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel68.Visible = True
            frmMain.Panel68.Enabled = True
            frmMain.Panel68.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel68.Visible = False
            frmMain.Panel68.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel69.Visible = True
            frmMain.Panel69.Enabled = True
            frmMain.Panel69.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel69.Visible = False
            frmMain.Panel69.Enabled = False
        End If

        ' Panel 70 with Column = 10: index 69 gives column 9, row 6.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel70.Visible = True
            frmMain.Panel70.Enabled = True
            frmMain.Panel70.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel70.Visible = False
            frmMain.Panel70.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel71.Visible = True
            frmMain.Panel71.Enabled = True
            frmMain.Panel71.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel71.Visible = False
            frmMain.Panel71.Enabled = False
        End If

        ' Panel 72 with Column = 12: index 71 gives column 11, row 5, the last cell of a grid
        ' twelve columns wide and six rows deep.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel72.Visible = True
            frmMain.Panel72.Enabled = True
            frmMain.Panel72.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel72.Visible = False
            frmMain.Panel72.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel73.Visible = True
            frmMain.Panel73.Enabled = True
            frmMain.Panel73.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel73.Visible = False
            frmMain.Panel73.Enabled = False
        End If

        ' Panel 74 with Column = 100 sits at column 73 of row 0. Any Column of 100 or more gives
        ' the same single row for all 100 panels.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel74.Visible = True
            frmMain.Panel74.Enabled = True
            frmMain.Panel74.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel74.Visible = False
            frmMain.Panel74.Enabled = False
        End If

        ' Panel 75 with Column = 25: index 74 gives column 24, row 2, the last cell of a grid 25
        ' columns wide and three rows deep.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel75.Visible = True
            frmMain.Panel75.Enabled = True
            frmMain.Panel75.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel75.Visible = False
            frmMain.Panel75.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel76.Visible = True
            frmMain.Panel76.Enabled = True
            frmMain.Panel76.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel76.Visible = False
            frmMain.Panel76.Enabled = False
        End If

        ' Panel 77 with Column = 19: index 76 gives column 0, row 4, since 76 is exactly 4 × 19.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel77.Visible = True
            frmMain.Panel77.Enabled = True
            frmMain.Panel77.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel77.Visible = False
            frmMain.Panel77.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel78.Visible = True
            frmMain.Panel78.Enabled = True
            frmMain.Panel78.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel78.Visible = False
            frmMain.Panel78.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel79.Visible = True
            frmMain.Panel79.Enabled = True
            frmMain.Panel79.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel79.Visible = False
            frmMain.Panel79.Enabled = False
        End If

        ' Panel 80 with Column = 9: index 79 gives column 7, row 8, because 79 = 8 × 9 + 7.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel80.Visible = True
            frmMain.Panel80.Enabled = True
            frmMain.Panel80.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel80.Visible = False
            frmMain.Panel80.Enabled = False
        End If

        ' PanelP81 is the 81st panel in this sequence despite its name. With Column = 9 it sits at
        ' column 8, row 8, the last cell of a 9 × 9 grid.
        If point_c < frmSlaveConfig.SumPoint Then
            ' PanelP81 is shown under the same test as its neighbours. With SumPoint = 81 it is
            ' the last panel shown, and Panel82 is the first hidden one.
            frmMain.PanelP81.Visible = True
            frmMain.PanelP81.Enabled = True
            frmMain.PanelP81.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.PanelP81.Visible = False
            frmMain.PanelP81.Enabled = False
        End If

        ' Panel 82 follows PanelP81 in the sequence. With Column = 9, index 81 = 9 × 9 opens row 9
        ' at column 0.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel82.Visible = True
            frmMain.Panel82.Enabled = True
            frmMain.Panel82.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel82.Visible = False
            frmMain.Panel82.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel83.Visible = True
            frmMain.Panel83.Enabled = True
            frmMain.Panel83.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel83.Visible = False
            frmMain.Panel83.Enabled = False
        End If

        ' Panel 84 with Column = 14: index 83 gives column 13, row 5, because 83 = 5 × 14 + 13.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel84.Visible = True
            frmMain.Panel84.Enabled = True
            frmMain.Panel84.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel84.Visible = False
            frmMain.Panel84.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel85.Visible = True
            frmMain.Panel85.Enabled = True
            frmMain.Panel85.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel85.Visible = False
            frmMain.Panel85.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel86.Visible = True
            frmMain.Panel86.Enabled = True
            frmMain.Panel86.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel86.Visible = False
            frmMain.Panel86.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel87.Visible = True
            frmMain.Panel87.Enabled = True
            frmMain.Panel87.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel87.Visible = False
            frmMain.Panel87.Enabled = False
        End If

        ' Panel 88 with Column = 11: index 87 gives column 10, row 7, because 87 = 7 × 11 + 10.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel88.Visible = True
            frmMain.Panel88.Enabled = True
            frmMain.Panel88.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel88.Visible = False
            frmMain.Panel88.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel89.Visible = True
            frmMain.Panel89.Enabled = True
            frmMain.Panel89.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel89.Visible = False
            frmMain.Panel89.Enabled = False
        End If

        ' Panel 90 with Column = 30: index 89 gives column 29, row 2, because 89 = 2 × 30 + 29.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel90.Visible = True
            frmMain.Panel90.Enabled = True
            frmMain.Panel90.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel90.Visible = False
            frmMain.Panel90.Enabled = False
        End If

        ' Panel 91 with Column = 10: index 90 gives column 0, row 9, the start of the tenth row.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel91.Visible = True
            frmMain.Panel91.Enabled = True
            frmMain.Panel91.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel91.Visible = False
            frmMain.Panel91.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel92.Visible = True
            frmMain.Panel92.Enabled = True
            frmMain.Panel92.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel92.Visible = False
            frmMain.Panel92.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel93.Visible = True
            frmMain.Panel93.Enabled = True
            frmMain.Panel93.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel93.Visible = False
            frmMain.Panel93.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel94.Visible = True
            frmMain.Panel94.Enabled = True
            frmMain.Panel94.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel94.Visible = False
            frmMain.Panel94.Enabled = False
        End If

        ' Panel 95 with Column = 6: index 94 gives column 4, row 15, because 94 = 15 × 6 + 4.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel95.Visible = True
            frmMain.Panel95.Enabled = True
            frmMain.Panel95.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel95.Visible = False
            frmMain.Panel95.Enabled = False
        End If

        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel96.Visible = True
            frmMain.Panel96.Enabled = True
            frmMain.Panel96.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel96.Visible = False
            frmMain.Panel96.Enabled = False
        End If

        ' Panel 97 with Column = 8: index 96 gives column 0, row 12, because 96 = 12 × 8.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel97.Visible = True
            frmMain.Panel97.Enabled = True
            frmMain.Panel97.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel97.Visible = False
            frmMain.Panel97.Enabled = False
        End If

        ' Panel 98 with Column = 7: index 97 gives column 6, row 13, because 97 = 13 × 7 + 6.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel98.Visible = True
            frmMain.Panel98.Enabled = True
            frmMain.Panel98.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel98.Visible = False
            frmMain.Panel98.Enabled = False
        End If

        ' Panel 99 with Column = 12: index 98 gives column 2, row 8.
        If point_c < frmSlaveConfig.SumPoint Then
            frmMain.Panel99.Visible = True
            frmMain.Panel99.Enabled = True
            frmMain.Panel99.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel99.Visible = False
            frmMain.Panel99.Enabled = False
        End If

        ' Panel 100 is the last panel. With Column = 10 it sits at column 9, row 9. A SumPoint
        ' above 100 shows all 100 panels and nothing more, since no further panels are visited.
        If point_c < frmSlaveConfig.SumPoint Then
            ' With SumPoint at 100 or more, this branch runs and point_c reaches 100 after this
            ' block.
            frmMain.Panel100.Visible = True
            frmMain.Panel100.Enabled = True
            ' With Column = 25, panel 100 has index 99, which gives column 24, row 3, the last
            ' cell of a grid 25 columns wide and four rows deep.
            frmMain.Panel100.Location = New Point(StartX1 + Pitch * point_Column, StartY1 + Pitch * point_Row)
            point_Column += 1
            If point_Column >= Column Then
                point_Column = 0
                point_Row += 1
            End If
            point_c += 1
        Else
            frmMain.Panel100.Visible = False
            frmMain.Panel100.Enabled = False
        End If
        ' The group box is sized from the configured Row and Column, not from the panels actually
        ' placed. Example: Column = 5 and Row = 4 give a width of 20 + 5 × Pitch and a height of
        ' 20 + 4 × Pitch.
        frmMain.GroupBox1.Size = New Size(StartX1 + Pitch * Column, StartY1 + Pitch * Row)
        ' TextBox1 and ClrText_btn move down by Pitch for each configured row. The button always
        ' sits 130 pixels below the text box, since 270 - 140 = 130.
        frmMain.TextBox1.Location = New Point(40, 140 + Pitch * Row)
        ' Both controls keep x = 40 whatever Column is, so only their vertical position follows
        ' the grid. Example: Row = 3 gives the text box y = 140 + 3 × Pitch and the button y = 270
        ' + 3 × Pitch.
        frmMain.ClrText_btn.Location = New Point(40, Pitch * Row + 270)

        ' Closing the reader above leaves the connection open, so this Open is skipped unless
        ' something closed the connection in between.
        If connection.State = ConnectionState.Closed Then connection.Open()
        ' This follows the same pattern as TablePointSetting. Columns P1_Name..P100_Name are read
        ' by name, a missing column throws, and if there are several rows the last one wins.
        sql = "SELECT * FROM TablePointname"
        ' A new command replaces the previous one in the shared command variable. It is bound to
        ' the same connection and to the TablePointname query text.
        command = New SqlClient.SqlCommand(sql, connection)
        ' ExecuteReader returns the TablePointname rows. A missing table throws SqlException at
        ' this point, after the counts, SumPoint and the panel layout have already been applied.
        reader = command.ExecuteReader()
        ' hasRows is overwritten with the result of this second query, so after the method it
        ' tells whether TablePointname had rows, not TablePointSetting.
        hasRows = reader.HasRows
        While reader.Read()
            ' TextBoxN receives column PN_Name. Pointname is filled from these text boxes
            ' afterwards, not from the reader, so the text boxes are the only path from the table
            ' to Pointname.
            frmPointnameSetting.TextBox1.Text = reader.Item("P1_Name")
            ' A NULL name column arrives as DBNull, and assigning it to Text throws
            ' InvalidCastException. The load then stops at that name, and this call sets no
            ' Pointname entry, since names are resolved only after the loop.
            frmPointnameSetting.TextBox2.Text = reader.Item("P2_Name")
            ' Setting Text raises TextChanged on each box whose text changes, so any handler on
            ' frmPointnameSetting runs once for each changed name during loading.
            frmPointnameSetting.TextBox3.Text = reader.Item("P3_Name")
            ' A non-string column such as a number also converts under late binding, so the box
            ' shows the number's string form.
            frmPointnameSetting.TextBox4.Text = reader.Item("P4_Name")
            frmPointnameSetting.TextBox5.Text = reader.Item("P5_Name")
            frmPointnameSetting.TextBox6.Text = reader.Item("P6_Name")
            frmPointnameSetting.TextBox7.Text = reader.Item("P7_Name")
            frmPointnameSetting.TextBox8.Text = reader.Item("P8_Name")
            frmPointnameSetting.TextBox9.Text = reader.Item("P9_Name")
            frmPointnameSetting.TextBox10.Text = reader.Item("P10_Name")
            frmPointnameSetting.TextBox11.Text = reader.Item("P11_Name")
            frmPointnameSetting.TextBox12.Text = reader.Item("P12_Name")
            frmPointnameSetting.TextBox13.Text = reader.Item("P13_Name")
            frmPointnameSetting.TextBox14.Text = reader.Item("P14_Name")
            frmPointnameSetting.TextBox15.Text = reader.Item("P15_Name")
            frmPointnameSetting.TextBox16.Text = reader.Item("P16_Name")
            frmPointnameSetting.TextBox17.Text = reader.Item("P17_Name")
            frmPointnameSetting.TextBox18.Text = reader.Item("P18_Name")
            frmPointnameSetting.TextBox19.Text = reader.Item("P19_Name")
            frmPointnameSetting.TextBox20.Text = reader.Item("P20_Name")
            frmPointnameSetting.TextBox21.Text = reader.Item("P21_Name")
            frmPointnameSetting.TextBox22.Text = reader.Item("P22_Name")
            frmPointnameSetting.TextBox23.Text = reader.Item("P23_Name")
            frmPointnameSetting.TextBox24.Text = reader.Item("P24_Name")
            frmPointnameSetting.TextBox25.Text = reader.Item("P25_Name")
            frmPointnameSetting.TextBox26.Text = reader.Item("P26_Name")
            frmPointnameSetting.TextBox27.Text = reader.Item("P27_Name")
            frmPointnameSetting.TextBox28.Text = reader.Item("P28_Name")
            frmPointnameSetting.TextBox29.Text = reader.Item("P29_Name")
            frmPointnameSetting.TextBox30.Text = reader.Item("P30_Name")
            frmPointnameSetting.TextBox31.Text = reader.Item("P31_Name")
            frmPointnameSetting.TextBox32.Text = reader.Item("P32_Name")
            frmPointnameSetting.TextBox33.Text = reader.Item("P33_Name")
            frmPointnameSetting.TextBox34.Text = reader.Item("P34_Name")
            frmPointnameSetting.TextBox35.Text = reader.Item("P35_Name")
            frmPointnameSetting.TextBox36.Text = reader.Item("P36_Name")
            frmPointnameSetting.TextBox37.Text = reader.Item("P37_Name")
            frmPointnameSetting.TextBox38.Text = reader.Item("P38_Name")
            frmPointnameSetting.TextBox39.Text = reader.Item("P39_Name")
            frmPointnameSetting.TextBox40.Text = reader.Item("P40_Name")
            frmPointnameSetting.TextBox41.Text = reader.Item("P41_Name")
            frmPointnameSetting.TextBox42.Text = reader.Item("P42_Name")
            frmPointnameSetting.TextBox43.Text = reader.Item("P43_Name")
            frmPointnameSetting.TextBox44.Text = reader.Item("P44_Name")
            frmPointnameSetting.TextBox45.Text = reader.Item("P45_Name")
            frmPointnameSetting.TextBox46.Text = reader.Item("P46_Name")
            frmPointnameSetting.TextBox47.Text = reader.Item("P47_Name")
            frmPointnameSetting.TextBox48.Text = reader.Item("P48_Name")
            frmPointnameSetting.TextBox49.Text = reader.Item("P49_Name")
            frmPointnameSetting.TextBox50.Text = reader.Item("P50_Name")
            frmPointnameSetting.TextBox51.Text = reader.Item("P51_Name")
            frmPointnameSetting.TextBox52.Text = reader.Item("P52_Name")
            frmPointnameSetting.TextBox53.Text = reader.Item("P53_Name")
            frmPointnameSetting.TextBox54.Text = reader.Item("P54_Name")
            frmPointnameSetting.TextBox55.Text = reader.Item("P55_Name")
            frmPointnameSetting.TextBox56.Text = reader.Item("P56_Name")
            frmPointnameSetting.TextBox57.Text = reader.Item("P57_Name")
            frmPointnameSetting.TextBox58.Text = reader.Item("P58_Name")
            frmPointnameSetting.TextBox59.Text = reader.Item("P59_Name")
            frmPointnameSetting.TextBox60.Text = reader.Item("P60_Name")
            frmPointnameSetting.TextBox61.Text = reader.Item("P61_Name")
            frmPointnameSetting.TextBox62.Text = reader.Item("P62_Name")
            frmPointnameSetting.TextBox63.Text = reader.Item("P63_Name")
            frmPointnameSetting.TextBox64.Text = reader.Item("P64_Name")
            frmPointnameSetting.TextBox65.Text = reader.Item("P65_Name")
            frmPointnameSetting.TextBox66.Text = reader.Item("P66_Name")
            frmPointnameSetting.TextBox67.Text = reader.Item("P67_Name")
            frmPointnameSetting.TextBox68.Text = reader.Item("P68_Name")
            frmPointnameSetting.TextBox69.Text = reader.Item("P69_Name")
            frmPointnameSetting.TextBox70.Text = reader.Item("P70_Name")
            frmPointnameSetting.TextBox71.Text = reader.Item("P71_Name")
            frmPointnameSetting.TextBox72.Text = reader.Item("P72_Name")
            frmPointnameSetting.TextBox73.Text = reader.Item("P73_Name")
            frmPointnameSetting.TextBox74.Text = reader.Item("P74_Name")
            frmPointnameSetting.TextBox75.Text = reader.Item("P75_Name")
            frmPointnameSetting.TextBox76.Text = reader.Item("P76_Name")
            frmPointnameSetting.TextBox77.Text = reader.Item("P77_Name")
            frmPointnameSetting.TextBox78.Text = reader.Item("P78_Name")
            frmPointnameSetting.TextBox79.Text = reader.Item("P79_Name")
            frmPointnameSetting.TextBox80.Text = reader.Item("P80_Name")
            frmPointnameSetting.TextBox81.Text = reader.Item("P81_Name")
            frmPointnameSetting.TextBox82.Text = reader.Item("P82_Name")
            frmPointnameSetting.TextBox83.Text = reader.Item("P83_Name")
            frmPointnameSetting.TextBox84.Text = reader.Item("P84_Name")
            frmPointnameSetting.TextBox85.Text = reader.Item("P85_Name")
            frmPointnameSetting.TextBox86.Text = reader.Item("P86_Name")
            frmPointnameSetting.TextBox87.Text = reader.Item("P87_Name")
            frmPointnameSetting.TextBox88.Text = reader.Item("P88_Name")
            frmPointnameSetting.TextBox89.Text = reader.Item("P89_Name")
            frmPointnameSetting.TextBox90.Text = reader.Item("P90_Name")
            frmPointnameSetting.TextBox91.Text = reader.Item("P91_Name")
            frmPointnameSetting.TextBox92.Text = reader.Item("P92_Name")
            frmPointnameSetting.TextBox93.Text = reader.Item("P93_Name")
            frmPointnameSetting.TextBox94.Text = reader.Item("P94_Name")
            frmPointnameSetting.TextBox95.Text = reader.Item("P95_Name")
            frmPointnameSetting.TextBox96.Text = reader.Item("P96_Name")
            frmPointnameSetting.TextBox97.Text = reader.Item("P97_Name")
            frmPointnameSetting.TextBox98.Text = reader.Item("P98_Name")
            frmPointnameSetting.TextBox99.Text = reader.Item("P99_Name")
            ' P100_Name is the last column, which gives 100 name entries, the same as the number
            ' of panels.
            frmPointnameSetting.TextBox100.Text = reader.Item("P100_Name")
        End While
        ' Names are resolved after the reader closes and from the text boxes. An empty table
        ' therefore still yields default names for every box that is empty.
        reader.Close()
        ' Closing the connection here ends its use by both queries. The name pass below reads only
        ' the text boxes of frmPointnameSetting, so it runs with the connection closed.
        connection.Close()
        '1
        If frmPointnameSetting.TextBox1.Text = "" Then
            ' An empty text box yields the default name "Point1". Only the exact empty string
            ' triggers the default, so text made of spaces is kept as the name. Pointname is
            ' indexed from 1 here, and index 0 is never written by this method.
            frmMain.Pointname(1) = "Point1"
        Else
            ' Names are assigned for all 100 points regardless of SumPoint, so hidden panels still
            ' get a name.
            frmMain.Pointname(1) = frmPointnameSetting.TextBox1.Text
        End If
        '2
        If frmPointnameSetting.TextBox2.Text = "" Then
            ' The default name always carries the point number, so point 2 becomes "Point2".
            frmMain.Pointname(2) = "Point2"
        Else
            ' The text is stored as it stands, without trimming, so a name with leading or
            ' trailing spaces keeps them in Pointname(2).
            frmMain.Pointname(2) = frmPointnameSetting.TextBox2.Text
        End If
        '3
        If frmPointnameSetting.TextBox3.Text = "" Then
            ' In VB the = comparison with "" is also true for Nothing, so a box whose Text was set
            ' to Nothing in code gets the default as well.
            frmMain.Pointname(3) = "Point3"
        Else
            ' Example: P3_Name = Inlet fills TextBox3 with Inlet and gives Pointname(3) = Inlet. A
            ' P3_Name stored as an empty string gives Point3.
            frmMain.Pointname(3) = frmPointnameSetting.TextBox3.Text
        End If
        '4
        If frmPointnameSetting.TextBox4.Text = "" Then
            frmMain.Pointname(4) = "Point4"
        Else
            ' If TablePointname had no rows, TextBox4 still holds the text it had before the call.
            ' That text, not a table value, becomes Pointname(4).
            frmMain.Pointname(4) = frmPointnameSetting.TextBox4.Text
        End If
        '5
        If frmPointnameSetting.TextBox5.Text = "" Then
            frmMain.Pointname(5) = "Point5"
        Else
            frmMain.Pointname(5) = frmPointnameSetting.TextBox5.Text
        End If
        '6
        If frmPointnameSetting.TextBox6.Text = "" Then
            frmMain.Pointname(6) = "Point6"
        Else
            frmMain.Pointname(6) = frmPointnameSetting.TextBox6.Text
        End If
        '7
        If frmPointnameSetting.TextBox7.Text = "" Then
            frmMain.Pointname(7) = "Point7"
        Else
            frmMain.Pointname(7) = frmPointnameSetting.TextBox7.Text
        End If
        '8
        If frmPointnameSetting.TextBox8.Text = "" Then
            frmMain.Pointname(8) = "Point8"
        Else
            frmMain.Pointname(8) = frmPointnameSetting.TextBox8.Text
        End If
        '9
        If frmPointnameSetting.TextBox9.Text = "" Then
            frmMain.Pointname(9) = "Point9"
        Else
            frmMain.Pointname(9) = frmPointnameSetting.TextBox9.Text
        End If
        '10
        If frmPointnameSetting.TextBox10.Text = "" Then
            ' Point 10 follows the same rule: TextBox10 empty gives "Point10", otherwise its text
            ' is used.
            frmMain.Pointname(10) = "Point10"
        Else
            frmMain.Pointname(10) = frmPointnameSetting.TextBox10.Text
        End If
        '11
        If frmPointnameSetting.TextBox11.Text = "" Then
            frmMain.Pointname(11) = "Point11"
        Else
            frmMain.Pointname(11) = frmPointnameSetting.TextBox11.Text
        End If
        '12
        If frmPointnameSetting.TextBox12.Text = "" Then
            frmMain.Pointname(12) = "Point12"
        Else
            frmMain.Pointname(12) = frmPointnameSetting.TextBox12.Text
        End If
        '13
        If frmPointnameSetting.TextBox13.Text = "" Then
            frmMain.Pointname(13) = "Point13"
        Else
            frmMain.Pointname(13) = frmPointnameSetting.TextBox13.Text
        End If
        '14
        If frmPointnameSetting.TextBox14.Text = "" Then
            frmMain.Pointname(14) = "Point14"
        Else
            frmMain.Pointname(14) = frmPointnameSetting.TextBox14.Text
        End If
        '15
        If frmPointnameSetting.TextBox15.Text = "" Then
            frmMain.Pointname(15) = "Point15"
        Else
            frmMain.Pointname(15) = frmPointnameSetting.TextBox15.Text
        End If
        '16
        If frmPointnameSetting.TextBox16.Text = "" Then
            frmMain.Pointname(16) = "Point16"
        Else
            frmMain.Pointname(16) = frmPointnameSetting.TextBox16.Text
        End If
        '17
        If frmPointnameSetting.TextBox17.Text = "" Then
            frmMain.Pointname(17) = "Point17"
        Else
            frmMain.Pointname(17) = frmPointnameSetting.TextBox17.Text
        End If
        '18
        If frmPointnameSetting.TextBox18.Text = "" Then
            frmMain.Pointname(18) = "Point18"
        Else
            frmMain.Pointname(18) = frmPointnameSetting.TextBox18.Text
        End If
        '19
        If frmPointnameSetting.TextBox19.Text = "" Then
            frmMain.Pointname(19) = "Point19"
        Else
            frmMain.Pointname(19) = frmPointnameSetting.TextBox19.Text
        End If
        '20
        If frmPointnameSetting.TextBox20.Text = "" Then
            frmMain.Pointname(20) = "Point20"
        Else
            frmMain.Pointname(20) = frmPointnameSetting.TextBox20.Text
        End If
        '21
        If frmPointnameSetting.TextBox21.Text = "" Then
            frmMain.Pointname(21) = "Point21"
        Else
            frmMain.Pointname(21) = frmPointnameSetting.TextBox21.Text
        End If
        '22
        If frmPointnameSetting.TextBox22.Text = "" Then
            frmMain.Pointname(22) = "Point22"
        Else
            frmMain.Pointname(22) = frmPointnameSetting.TextBox22.Text
        End If
        '23
        If frmPointnameSetting.TextBox23.Text = "" Then
            frmMain.Pointname(23) = "Point23"
        Else
            frmMain.Pointname(23) = frmPointnameSetting.TextBox23.Text
        End If
        '24
        If frmPointnameSetting.TextBox24.Text = "" Then
            frmMain.Pointname(24) = "Point24"
        Else
            frmMain.Pointname(24) = frmPointnameSetting.TextBox24.Text
        End If
        '25
        If frmPointnameSetting.TextBox25.Text = "" Then
            frmMain.Pointname(25) = "Point25"
        Else
            frmMain.Pointname(25) = frmPointnameSetting.TextBox25.Text
        End If
        '26
        If frmPointnameSetting.TextBox26.Text = "" Then
            frmMain.Pointname(26) = "Point26"
        Else
            frmMain.Pointname(26) = frmPointnameSetting.TextBox26.Text
        End If
        '27
        If frmPointnameSetting.TextBox27.Text = "" Then
            frmMain.Pointname(27) = "Point27"
        Else
            frmMain.Pointname(27) = frmPointnameSetting.TextBox27.Text
        End If
        '28
        If frmPointnameSetting.TextBox28.Text = "" Then
            frmMain.Pointname(28) = "Point28"
        Else
            frmMain.Pointname(28) = frmPointnameSetting.TextBox28.Text
        End If
        '29
        If frmPointnameSetting.TextBox29.Text = "" Then
            frmMain.Pointname(29) = "Point29"
        Else
            frmMain.Pointname(29) = frmPointnameSetting.TextBox29.Text
        End If
        '30
        If frmPointnameSetting.TextBox30.Text = "" Then
            frmMain.Pointname(30) = "Point30"
        Else
            frmMain.Pointname(30) = frmPointnameSetting.TextBox30.Text
        End If
        '31
        If frmPointnameSetting.TextBox31.Text = "" Then
            frmMain.Pointname(31) = "Point31"
        Else
            frmMain.Pointname(31) = frmPointnameSetting.TextBox31.Text
        End If
        '32
        If frmPointnameSetting.TextBox32.Text = "" Then
            frmMain.Pointname(32) = "Point32"
        Else
            frmMain.Pointname(32) = frmPointnameSetting.TextBox32.Text
        End If
        '33
        If frmPointnameSetting.TextBox33.Text = "" Then
            frmMain.Pointname(33) = "Point33"
        Else
            frmMain.Pointname(33) = frmPointnameSetting.TextBox33.Text
        End If
        '34
        If frmPointnameSetting.TextBox34.Text = "" Then
            frmMain.Pointname(34) = "Point34"
        Else
            frmMain.Pointname(34) = frmPointnameSetting.TextBox34.Text
        End If
        '35
        If frmPointnameSetting.TextBox35.Text = "" Then
            frmMain.Pointname(35) = "Point35"
        Else
            frmMain.Pointname(35) = frmPointnameSetting.TextBox35.Text
        End If
        '36
        If frmPointnameSetting.TextBox36.Text = "" Then
            frmMain.Pointname(36) = "Point36"
        Else
            frmMain.Pointname(36) = frmPointnameSetting.TextBox36.Text
        End If
        '37
        If frmPointnameSetting.TextBox37.Text = "" Then
            frmMain.Pointname(37) = "Point37"
        Else
            frmMain.Pointname(37) = frmPointnameSetting.TextBox37.Text
        End If
        '38
        If frmPointnameSetting.TextBox38.Text = "" Then
            ' Each point's name is decided on its own. An empty TextBox38 gets Point38 while
            ' neighbouring points keep their custom text, and defaults are not renumbered.
            frmMain.Pointname(38) = "Point38"
        Else
            frmMain.Pointname(38) = frmPointnameSetting.TextBox38.Text
        End If
        '39
        If frmPointnameSetting.TextBox39.Text = "" Then
            frmMain.Pointname(39) = "Point39"
        Else
            frmMain.Pointname(39) = frmPointnameSetting.TextBox39.Text
        End If
        '40
        If frmPointnameSetting.TextBox40.Text = "" Then
            frmMain.Pointname(40) = "Point40"
        Else
            frmMain.Pointname(40) = frmPointnameSetting.TextBox40.Text
        End If
        '41
        If frmPointnameSetting.TextBox41.Text = "" Then
            frmMain.Pointname(41) = "Point41"
        Else
            frmMain.Pointname(41) = frmPointnameSetting.TextBox41.Text
        End If
        '42
        If frmPointnameSetting.TextBox42.Text = "" Then
            frmMain.Pointname(42) = "Point42"
        Else
            frmMain.Pointname(42) = frmPointnameSetting.TextBox42.Text
        End If
        '43
        If frmPointnameSetting.TextBox43.Text = "" Then
            frmMain.Pointname(43) = "Point43"
        Else
            frmMain.Pointname(43) = frmPointnameSetting.TextBox43.Text
        End If
        '44
        If frmPointnameSetting.TextBox44.Text = "" Then
            frmMain.Pointname(44) = "Point44"
        Else
            frmMain.Pointname(44) = frmPointnameSetting.TextBox44.Text
        End If
        '45
        If frmPointnameSetting.TextBox45.Text = "" Then
            frmMain.Pointname(45) = "Point45"
        Else
            frmMain.Pointname(45) = frmPointnameSetting.TextBox45.Text
        End If
        '46
        If frmPointnameSetting.TextBox46.Text = "" Then
            frmMain.Pointname(46) = "Point46"
        Else
            frmMain.Pointname(46) = frmPointnameSetting.TextBox46.Text
        End If
        '47
        If frmPointnameSetting.TextBox47.Text = "" Then
            frmMain.Pointname(47) = "Point47"
        Else
            frmMain.Pointname(47) = frmPointnameSetting.TextBox47.Text
        End If
        '48
        If frmPointnameSetting.TextBox48.Text = "" Then
            frmMain.Pointname(48) = "Point48"
        Else
            frmMain.Pointname(48) = frmPointnameSetting.TextBox48.Text
        End If
        '49
        If frmPointnameSetting.TextBox49.Text = "" Then
            frmMain.Pointname(49) = "Point49"
        Else
            frmMain.Pointname(49) = frmPointnameSetting.TextBox49.Text
        End If
        '50
        If frmPointnameSetting.TextBox50.Text = "" Then
            frmMain.Pointname(50) = "Point50"
        Else
            frmMain.Pointname(50) = frmPointnameSetting.TextBox50.Text
        End If
        '51
        If frmPointnameSetting.TextBox51.Text = "" Then
            frmMain.Pointname(51) = "Point51"
        Else
            ' This method applies no length check of its own, so the full text of TextBox51
            ' becomes Pointname(51).
            frmMain.Pointname(51) = frmPointnameSetting.TextBox51.Text
        End If
        '52
        If frmPointnameSetting.TextBox52.Text = "" Then
            frmMain.Pointname(52) = "Point52"
        Else
            frmMain.Pointname(52) = frmPointnameSetting.TextBox52.Text
        End If
        '53
        If frmPointnameSetting.TextBox53.Text = "" Then
            frmMain.Pointname(53) = "Point53"
        Else
            frmMain.Pointname(53) = frmPointnameSetting.TextBox53.Text
        End If
        '54
        If frmPointnameSetting.TextBox54.Text = "" Then
            frmMain.Pointname(54) = "Point54"
        Else
            frmMain.Pointname(54) = frmPointnameSetting.TextBox54.Text
        End If
        '55
        If frmPointnameSetting.TextBox55.Text = "" Then
            frmMain.Pointname(55) = "Point55"
        Else
            frmMain.Pointname(55) = frmPointnameSetting.TextBox55.Text
        End If
        '56
        If frmPointnameSetting.TextBox56.Text = "" Then
            frmMain.Pointname(56) = "Point56"
        Else
            ' Example: P56_Name = Tank A gives Pointname(56) = Tank A. If TextBox56 were empty at
            ' this point, the value would be Point56.
            frmMain.Pointname(56) = frmPointnameSetting.TextBox56.Text
        End If
        '57
        If frmPointnameSetting.TextBox57.Text = "" Then
            frmMain.Pointname(57) = "Point57"
        Else
            frmMain.Pointname(57) = frmPointnameSetting.TextBox57.Text
        End If
        '58
        If frmPointnameSetting.TextBox58.Text = "" Then
            frmMain.Pointname(58) = "Point58"
        Else
            frmMain.Pointname(58) = frmPointnameSetting.TextBox58.Text
        End If
        '59
        If frmPointnameSetting.TextBox59.Text = "" Then
            frmMain.Pointname(59) = "Point59"
        Else
            frmMain.Pointname(59) = frmPointnameSetting.TextBox59.Text
        End If
        '60
        If frmPointnameSetting.TextBox60.Text = "" Then
            frmMain.Pointname(60) = "Point60"
        Else
            frmMain.Pointname(60) = frmPointnameSetting.TextBox60.Text
        End If
        '61
        If frmPointnameSetting.TextBox61.Text = "" Then
            frmMain.Pointname(61) = "Point61"
        Else
            frmMain.Pointname(61) = frmPointnameSetting.TextBox61.Text
        End If
        '62
        If frmPointnameSetting.TextBox62.Text = "" Then
            frmMain.Pointname(62) = "Point62"
        Else
            frmMain.Pointname(62) = frmPointnameSetting.TextBox62.Text
        End If
        '63
        If frmPointnameSetting.TextBox63.Text = "" Then
            frmMain.Pointname(63) = "Point63"
        Else
            frmMain.Pointname(63) = frmPointnameSetting.TextBox63.Text
        End If
        '64
        If frmPointnameSetting.TextBox64.Text = "" Then
            frmMain.Pointname(64) = "Point64"
        Else
            frmMain.Pointname(64) = frmPointnameSetting.TextBox64.Text
        End If
        '65
        If frmPointnameSetting.TextBox65.Text = "" Then
            frmMain.Pointname(65) = "Point65"
        Else
            frmMain.Pointname(65) = frmPointnameSetting.TextBox65.Text
        End If
        '66
        If frmPointnameSetting.TextBox66.Text = "" Then
            frmMain.Pointname(66) = "Point66"
        Else
            ' Pointname(66) comes from TextBox66, which the loop above filled from P66_Name, so
            ' the index, the box number and the column number are the same.
            frmMain.Pointname(66) = frmPointnameSetting.TextBox66.Text
        End If
        '67
        If frmPointnameSetting.TextBox67.Text = "" Then
            frmMain.Pointname(67) = "Point67"
        Else
            frmMain.Pointname(67) = frmPointnameSetting.TextBox67.Text
        End If
        '68
        If frmPointnameSetting.TextBox68.Text = "" Then
            frmMain.Pointname(68) = "Point68"
        Else
            frmMain.Pointname(68) = frmPointnameSetting.TextBox68.Text
        End If
        '69
        If frmPointnameSetting.TextBox69.Text = "" Then
            frmMain.Pointname(69) = "Point69"
        Else
            frmMain.Pointname(69) = frmPointnameSetting.TextBox69.Text
        End If
        '70
        If frmPointnameSetting.TextBox70.Text = "" Then
            frmMain.Pointname(70) = "Point70"
        Else
            frmMain.Pointname(70) = frmPointnameSetting.TextBox70.Text
        End If
        '71
        If frmPointnameSetting.TextBox71.Text = "" Then
            frmMain.Pointname(71) = "Point71"
        Else
            frmMain.Pointname(71) = frmPointnameSetting.TextBox71.Text
        End If
        '72
        If frmPointnameSetting.TextBox72.Text = "" Then
            frmMain.Pointname(72) = "Point72"
        Else
            frmMain.Pointname(72) = frmPointnameSetting.TextBox72.Text
        End If
        '73
        If frmPointnameSetting.TextBox73.Text = "" Then
            frmMain.Pointname(73) = "Point73"
        Else
            frmMain.Pointname(73) = frmPointnameSetting.TextBox73.Text
        End If
        '74
        If frmPointnameSetting.TextBox74.Text = "" Then
            frmMain.Pointname(74) = "Point74"
        Else
            frmMain.Pointname(74) = frmPointnameSetting.TextBox74.Text
        End If
        '75
        If frmPointnameSetting.TextBox75.Text = "" Then
            frmMain.Pointname(75) = "Point75"
        Else
            frmMain.Pointname(75) = frmPointnameSetting.TextBox75.Text
        End If
        '76
        If frmPointnameSetting.TextBox76.Text = "" Then
            frmMain.Pointname(76) = "Point76"
        Else
            frmMain.Pointname(76) = frmPointnameSetting.TextBox76.Text
        End If
        '77
        If frmPointnameSetting.TextBox77.Text = "" Then
            frmMain.Pointname(77) = "Point77"
        Else
            frmMain.Pointname(77) = frmPointnameSetting.TextBox77.Text
        End If
        '78
        If frmPointnameSetting.TextBox78.Text = "" Then
            frmMain.Pointname(78) = "Point78"
        Else
            frmMain.Pointname(78) = frmPointnameSetting.TextBox78.Text
        End If
        '79
        If frmPointnameSetting.TextBox79.Text = "" Then
            frmMain.Pointname(79) = "Point79"
        Else
            frmMain.Pointname(79) = frmPointnameSetting.TextBox79.Text
        End If
        '80
        If frmPointnameSetting.TextBox80.Text = "" Then
            frmMain.Pointname(80) = "Point80"
        Else
            frmMain.Pointname(80) = frmPointnameSetting.TextBox80.Text
        End If
        '81
        If frmPointnameSetting.TextBox81.Text = "" Then
            ' Point 81 reads TextBox81 and column P81_Name, although its panel is named PanelP81.
            frmMain.Pointname(81) = "Point81"
        Else
            frmMain.Pointname(81) = frmPointnameSetting.TextBox81.Text
        End If
        '82
        If frmPointnameSetting.TextBox82.Text = "" Then
            frmMain.Pointname(82) = "Point82"
        Else
            frmMain.Pointname(82) = frmPointnameSetting.TextBox82.Text
        End If
        '83
        If frmPointnameSetting.TextBox83.Text = "" Then
            frmMain.Pointname(83) = "Point83"
        Else
            frmMain.Pointname(83) = frmPointnameSetting.TextBox83.Text
        End If
        '84
        If frmPointnameSetting.TextBox84.Text = "" Then
            frmMain.Pointname(84) = "Point84"
        Else
            frmMain.Pointname(84) = frmPointnameSetting.TextBox84.Text
        End If
        '85
        If frmPointnameSetting.TextBox85.Text = "" Then
            frmMain.Pointname(85) = "Point85"
        Else
            frmMain.Pointname(85) = frmPointnameSetting.TextBox85.Text
        End If
        '86
        If frmPointnameSetting.TextBox86.Text = "" Then
            frmMain.Pointname(86) = "Point86"
        Else
            frmMain.Pointname(86) = frmPointnameSetting.TextBox86.Text
        End If
        '87
        If frmPointnameSetting.TextBox87.Text = "" Then
            frmMain.Pointname(87) = "Point87"
        Else
            frmMain.Pointname(87) = frmPointnameSetting.TextBox87.Text
        End If
        '88
        If frmPointnameSetting.TextBox88.Text = "" Then
            frmMain.Pointname(88) = "Point88"
        Else
            frmMain.Pointname(88) = frmPointnameSetting.TextBox88.Text
        End If
        '89
        If frmPointnameSetting.TextBox89.Text = "" Then
            frmMain.Pointname(89) = "Point89"
        Else
            frmMain.Pointname(89) = frmPointnameSetting.TextBox89.Text
        End If
        '90
        If frmPointnameSetting.TextBox90.Text = "" Then
            frmMain.Pointname(90) = "Point90"
        Else
            frmMain.Pointname(90) = frmPointnameSetting.TextBox90.Text
        End If
        '91
        If frmPointnameSetting.TextBox91.Text = "" Then
            frmMain.Pointname(91) = "Point91"
        Else
            frmMain.Pointname(91) = frmPointnameSetting.TextBox91.Text
        End If
        '92
        If frmPointnameSetting.TextBox92.Text = "" Then
            frmMain.Pointname(92) = "Point92"
        Else
            frmMain.Pointname(92) = frmPointnameSetting.TextBox92.Text
        End If
        '93
        If frmPointnameSetting.TextBox93.Text = "" Then
            frmMain.Pointname(93) = "Point93"
        Else
            frmMain.Pointname(93) = frmPointnameSetting.TextBox93.Text
        End If
        '94
        If frmPointnameSetting.TextBox94.Text = "" Then
            frmMain.Pointname(94) = "Point94"
        Else
            frmMain.Pointname(94) = frmPointnameSetting.TextBox94.Text
        End If
        '95
        If frmPointnameSetting.TextBox95.Text = "" Then
            frmMain.Pointname(95) = "Point95"
        Else
            frmMain.Pointname(95) = frmPointnameSetting.TextBox95.Text
        End If
        '96
        If frmPointnameSetting.TextBox96.Text = "" Then
            frmMain.Pointname(96) = "Point96"
        Else
            frmMain.Pointname(96) = frmPointnameSetting.TextBox96.Text
        End If
        '97
        If frmPointnameSetting.TextBox97.Text = "" Then
            frmMain.Pointname(97) = "Point97"
        Else
            frmMain.Pointname(97) = frmPointnameSetting.TextBox97.Text
        End If
        '98
        If frmPointnameSetting.TextBox98.Text = "" Then
            frmMain.Pointname(98) = "Point98"
        Else
            frmMain.Pointname(98) = frmPointnameSetting.TextBox98.Text
        End If
        '99
        If frmPointnameSetting.TextBox99.Text = "" Then
            frmMain.Pointname(99) = "Point99"
        Else
            frmMain.Pointname(99) = frmPointnameSetting.TextBox99.Text
        End If
        '100
        If frmPointnameSetting.TextBox100.Text = "" Then
            ' Index 100 is the highest one written, so Pointname needs indexes up to 100.
            frmMain.Pointname(100) = "Point100"
        Else
            ' After this block, each index from 1 to 100 of Pointname holds a value set by this
            ' call, either the box text or the default.
            frmMain.Pointname(100) = frmPointnameSetting.TextBox100.Text
        End If
    End Sub
End Module
