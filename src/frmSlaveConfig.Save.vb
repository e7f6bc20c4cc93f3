Partial Public Class frmSlaveConfig
    Inherits Form

    ''' <summary>
    ''' Rebuilds the polling list from the twenty address checkboxes, lays out one panel per reading
    ''' on frmMain, then saves the settings. The steps must run in this order: SumPoint has to be
    ''' final before the layout starts, because every panel block compares against it. frmMain is
    ''' already rearranged before the database write, so a failed or throwing save still leaves the
    ''' new layout on screen.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' a counts the panels placed so far and n receives the row count from ExecuteNonQuery. X
        ' is only the clearing loop index.
        Dim X, a, n As Integer

        point_c = 0
        ' No_Of_Slave is both the number of enabled addresses and the next free slot in
        ' No_of_Point and Scan_Addr. It has to start at zero so the checkbox blocks below fill the
        ' slots from index 0.
        frmMain.No_Of_Slave = 0

        ' VB For loops include the upper bound, so this clears 21 entries (indices 0 to 20).
        ' No_of_Point therefore needs an upper bound of at least 20. Clearing it means slots past
        ' the new No_Of_Slave hold zero instead of counts left over from an earlier click.
        For X = 0 To 20
            ' Each pass zeroes one slot. The fill below writes at most slots 0 to 19, so slot 20
            ' is zero after every click, and every slot past the new No_Of_Slave reads as zero
            ' points.
            frmMain.No_of_Point(X) = 0
        Next

        ' Starting a at zero makes the Panel1 block compare 0 against SumPoint, so Panel1 is shown
        ' exactly when at least one reading is configured. With every box unchecked, SumPoint
        ' stays 0 and all hundred panels are hidden.
        a = 0
        ' IX and IY are the grid column and row of the next panel. They are reset so that every
        ' click lays the grid out again from the top-left cell. SumPoint is zeroed just below for
        ' the same reason, since it is accumulated with +=.
        Xx = 0 : Yy = 0 : IX = 0 : IY = 0
        '-----================================================SET=& Check ===================================================
        SumPoint = 0
        '-----================================================SET=& Check ==================================================
        If Chkaddr1.Checked = True Then
            ' Slots are filled by No_Of_Slave, not by the address number, so enabled addresses are
            ' packed to the front with no gaps. For example, if only boxes 3 and 7 are checked,
            ' slot 0 gets address 3, slot 1 gets address 7, and No_Of_Slave ends at 2.
            ' Convert.ToByte throws OverflowException for a value outside 0 to 255. If that
            ' happens, the handler stops with the arrays only partly rebuilt.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown1.Value)
            ' SumPoint is the total number of readings over all checked addresses, and it decides
            ' how many panels are shown. For example, address 1 with 4 points plus address 3 with
            ' 6 points gives SumPoint 10.
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            ' Scan_Addr holds the real address number (1 to 20) for each packed slot. This handler
            ' never clears it, so only the first No_Of_Slave entries reflect this click.
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 1
            ' The increment comes after the three writes so that all three use the same slot.
            ' Moving it earlier would shift the count and the address into different slots.
            frmMain.No_Of_Slave += 1
        End If

        ' Address 2 uses the same four steps as address 1. If box 1 is unchecked, No_Of_Slave is
        ' still 0 here, so address 2 takes slot 0 and becomes the first entry in Scan_Addr.
        If Chkaddr2.Checked = True Then
            ' Convert.ToByte rounds a Decimal to the nearest whole number and sends halves to the
            ' even neighbour, so 4.5 gives 4 and 5.5 gives 6. A value that rounds outside 0 to 255
            ' throws instead.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown2.Value)
            ' SumPoint adds the Byte just stored rather than the control's Decimal value, so the
            ' panel count below follows any rounding done by Convert.ToByte.
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 2
            frmMain.No_Of_Slave += 1
        End If
        ' Address 3 can land in slot 0, 1 or 2, depending on how many of boxes 1 and 2 are
        ' checked. In every block the slot is at most the address number minus one.
        If Chkaddr3.Checked = True Then
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown3.Value)
            ' Adding before the increment keeps SumPoint equal to the total of No_of_Point(0)
            ' through No_of_Point(No_Of_Slave - 1) at the end of every block, which is the figure
            ' the panel blocks compare against.
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 3
            frmMain.No_Of_Slave += 1
        End If
        ' Before this block, No_Of_Slave equals the number of checked boxes among 1 to 3. It is
        ' therefore at most 3, and address 4 takes that slot.
        If Chkaddr4.Checked = True Then
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown4.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            ' Scan_Addr maps a slot back to its address. With only boxes 2 and 4 checked, slot 0
            ' holds 2, slot 1 holds 4, and No_of_Point(1) holds the count read from
            ' NumericUpDown4.
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 4
            frmMain.No_Of_Slave += 1
        End If
        If Chkaddr5.Checked = True Then
            ' A value above 255 in NumericUpDown5 throws only when box 5 is checked. With the box
            ' unchecked, this block is skipped, and the same value is still written to the
            ' database later as a raw Decimal.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown5.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 5
            frmMain.No_Of_Slave += 1
        End If
        ' Each block tests only its own box, so any mix of checked addresses is accepted. Gaps
        ' between checked addresses never leave empty slots, because the slot comes from
        ' No_Of_Slave and not from the address.
        If Chkaddr6.Checked = True Then
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown6.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 6
            frmMain.No_Of_Slave += 1
        End If
        If Chkaddr7.Checked = True Then
            ' For example, with boxes 1, 4 and 7 checked at 5, 3 and 8 points, address 7 takes
            ' slot 2, and SumPoint goes from 8 to 16 in this step.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown7.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 7
            frmMain.No_Of_Slave += 1
        End If
        ' Before this block, No_Of_Slave is the count of checked boxes among 1 to 7, and SumPoint
        ' is the total of their converted counts.
        If Chkaddr8.Checked = True Then
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown8.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 8
            frmMain.No_Of_Slave += 1
        End If
        If Chkaddr9.Checked = True Then
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown9.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 9
            frmMain.No_Of_Slave += 1
        End If
        ' With boxes 1 to 10 all checked at 10 points each, SumPoint reaches 100 after this block,
        ' which fills every one of the hundred panels. Points from any later checked address then
        ' get no panel.
        If Chkaddr10.Checked = True Then
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown10.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 10
            frmMain.No_Of_Slave += 1
        End If
        If Chkaddr11.Checked = True Then
            ' The slot written here is at most index 10, and by the last block it is at most 19.
            ' No_of_Point and Scan_Addr therefore need room for index 19.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown11.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 11
            frmMain.No_Of_Slave += 1
        End If
        ' A checked address with 0 points still takes a slot and raises No_Of_Slave, but it adds
        ' nothing to SumPoint, so it gets no panel.
        If Chkaddr12.Checked = True Then
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown12.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 12
            frmMain.No_Of_Slave += 1
        End If
        If Chkaddr13.Checked = True Then
            ' Rounding feeds the count as well. NumericUpDown13 at 0.4 would store 0, so address
            ' 13 would appear in Scan_Addr but contribute no panel.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown13.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 13
            frmMain.No_Of_Slave += 1
        End If
        If Chkaddr14.Checked = True Then
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown14.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 14
            frmMain.No_Of_Slave += 1
        End If
        ' If Convert.ToByte throws in any block, the handler stops with No_Of_Slave and SumPoint
        ' covering only the earlier addresses. The panels, the window sizes and the database are
        ' then left as they were before the click.
        If Chkaddr15.Checked = True Then
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown15.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 15
            frmMain.No_Of_Slave += 1
        End If
        If Chkaddr16.Checked = True Then
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown16.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 16
            frmMain.No_Of_Slave += 1
        End If
        If Chkaddr17.Checked = True Then
            ' Addresses are read in ascending order, so the lower of two checked addresses gets
            ' the lower slot. For example, boxes 5 and 17 give slot 0 to address 5 and slot 1 to
            ' address 17.
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown17.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 17
            frmMain.No_Of_Slave += 1
        End If
        If Chkaddr18.Checked = True Then
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown18.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 18
            frmMain.No_Of_Slave += 1
        End If
        ' By this block, every slot from 0 to No_Of_Slave - 1 has been written during this click,
        ' so Scan_Addr holds no leftover entry below No_Of_Slave.
        If Chkaddr19.Checked = True Then
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown19.Value)
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 19
            frmMain.No_Of_Slave += 1
        End If
        ' This is the last address, and the blocks run in address order, so Scan_Addr ends up in
        ' ascending order. With all twenty checked, No_Of_Slave reaches 20 and slots 0 to 19 are
        ' used.
        If Chkaddr20.Checked = True Then
            frmMain.No_of_Point(frmMain.No_Of_Slave) = Convert.ToByte(NumericUpDown20.Value)
            ' With only box 20 checked at 12 points, slot 0 gets count 12 and address 20,
            ' No_Of_Slave becomes 1, and SumPoint becomes 12.
            SumPoint += frmMain.No_of_Point(frmMain.No_Of_Slave)
            frmMain.Scan_Addr(frmMain.No_Of_Slave) = 20
            frmMain.No_Of_Slave += 1
        End If
        '--------
        Row = Convert.ToByte(NumericUpDownROW.Value)
        ' Column is the only value that controls wrapping in the layout below. Row, read just
        ' above, never stops placement; it is used only to size the group box and window at the
        ' end. With Column = 0, the check IX >= Column is true after every panel, so each panel
        ' gets a row of its own.
        Column = Convert.ToByte(NumericUpDownColum.Value)
        ' Each of the following blocks handles one panel, from Panel1 to Panel100, in a fixed
        ' order. The first SumPoint panels are shown and moved into the grid, and the rest are
        ' hidden. Panel k always becomes the k-th cell in row-major order. Reordering the blocks
        ' would change which panel lands in which cell.
        If a < SumPoint Then
            ' Each block sets Visible and Enabled to the same value, so a panel is either active
            ' in the grid or hidden and disabled.
            frmMain.Panel1.Visible = True
            frmMain.Panel1.Enabled = True
            ' The position is the StartX1, StartY1 margin of 20 pixels plus Pitch times the cell
            ' index. For example, cell IX = 2, IY = 1 is placed at (20 + 2 * Pitch, 20 + Pitch).
            frmMain.Panel1.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            ' If the increment came before the Location in a block, that panel would be drawn one
            ' Pitch to the right of the cell it claims. IX must name the current cell while the
            ' position is computed.
            IX += 1
            ' This wraps to the next row after Column panels. For example, with Column = 4, panels
            ' 1 to 4 fill IY = 0 and panel 5 starts IY = 1 at IX = 0.
            If IX >= Column Then
                ' This check runs after every shown panel. With Column at 1 or more, IX therefore
                ' counts 0 to Column - 1 and resets here, and it never reaches past the last
                ' column.
                IX = 0
                ' IY grows by one each time a row fills, so after the last shown panel it equals
                ' the number of completed rows. For example, 10 panels with Column = 4 leave IY =
                ' 2 and IX = 2.
                IY += 1
            End If
            ' a only advances for shown panels. Once it reaches SumPoint, every block after that
            ' takes the hide branch.
            a += 1
        Else
            ' Hidden panels are also disabled, and their Location is left as it was. A panel that
            ' becomes visible again on a later click gets a new position in the other branch.
            frmMain.Panel1.Visible = False
            ' When SumPoint is 0 this is the branch Panel1 takes, and every later block takes its
            ' own hide branch too, because a never moves off 0.
            frmMain.Panel1.Enabled = False
        End If

        ' The same rule applies to the next panel in sequence. At this point a equals the number
        ' of panels shown so far.
        If a < SumPoint Then
            frmMain.Panel2.Visible = True
            frmMain.Panel2.Enabled = True
            ' Panel2 goes to the second cell in reading order: IX = 1, IY = 0 when Column is 2 or
            ' more, but IX = 0, IY = 1 when Column is 1 or 0, because Panel1 has already wrapped
            ' the row.
            frmMain.Panel2.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            ' After this increment, a is 2 whenever SumPoint is 2 or more. Below that, a stays
            ' equal to SumPoint and every later panel is hidden.
            a += 1
        Else
            frmMain.Panel2.Visible = False
            ' Panel2 hides when SumPoint is 0 or 1, since in those cases a arrives here as 0 or 1.
            frmMain.Panel2.Enabled = False
        End If

        ' With Column = 2, Panel3 opens the second row at (StartX1, StartY1 + Pitch).
        If a < SumPoint Then
            frmMain.Panel3.Visible = True
            frmMain.Panel3.Enabled = True
            frmMain.Panel3.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel3.Visible = False
            frmMain.Panel3.Enabled = False
        End If

        ' With Column = 3, Panel4 is the first panel of the second row, at IX = 0, IY = 1.
        If a < SumPoint Then
            frmMain.Panel4.Visible = True
            frmMain.Panel4.Enabled = True
            frmMain.Panel4.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel4.Visible = False
            frmMain.Panel4.Enabled = False
        End If

        ' With Column = 2, Panel5 starts the third row, at IX = 0, IY = 2.
        If a < SumPoint Then
            frmMain.Panel5.Visible = True
            frmMain.Panel5.Enabled = True
            frmMain.Panel5.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel5.Visible = False
            frmMain.Panel5.Enabled = False
        End If

        ' With Column = 5, Panel6 is the first panel of the second row.
        If a < SumPoint Then
            frmMain.Panel6.Visible = True
            frmMain.Panel6.Enabled = True
            frmMain.Panel6.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel6.Visible = False
            frmMain.Panel6.Enabled = False
        End If

        ' With Column = 3, Panel7 begins the third row, at IX = 0, IY = 2.
        If a < SumPoint Then
            frmMain.Panel7.Visible = True
            frmMain.Panel7.Enabled = True
            ' Pitch multiplies both IX and IY, so neighbouring cells are Pitch apart across and
            ' down. StartX1 and StartY1 shift the whole grid, not single panels.
            frmMain.Panel7.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel7.Visible = False
            frmMain.Panel7.Enabled = False
        End If

        ' With Column = 5, Panel8 lands at IX = 2, IY = 1, the third cell of the second row.
        If a < SumPoint Then
            frmMain.Panel8.Visible = True
            frmMain.Panel8.Enabled = True
            frmMain.Panel8.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel8.Visible = False
            frmMain.Panel8.Enabled = False
        End If

        ' With Column = 8, Panel9 is the first panel of the second row.
        If a < SumPoint Then
            frmMain.Panel9.Visible = True
            frmMain.Panel9.Enabled = True
            frmMain.Panel9.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel9.Visible = False
            frmMain.Panel9.Enabled = False
        End If

        ' With Column = 3, Panel10 sits alone at IX = 0, IY = 3. With SumPoint = 10 it is the last
        ' panel shown.
        If a < SumPoint Then
            frmMain.Panel10.Visible = True
            frmMain.Panel10.Enabled = True
            frmMain.Panel10.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel10.Visible = False
            frmMain.Panel10.Enabled = False
        End If

        ' With Column = 10, Panel11 wraps to the second row at IX = 0, IY = 1.
        If a < SumPoint Then
            frmMain.Panel11.Visible = True
            frmMain.Panel11.Enabled = True
            frmMain.Panel11.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel11.Visible = False
            frmMain.Panel11.Enabled = False
        End If

        ' With Column = 5, Panel12 lands at IX = 1, IY = 2.
        If a < SumPoint Then
            frmMain.Panel12.Visible = True
            frmMain.Panel12.Enabled = True
            frmMain.Panel12.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel12.Visible = False
            frmMain.Panel12.Enabled = False
        End If

        ' With Column = 4, Panel13 begins the fourth row, at IX = 0, IY = 3.
        If a < SumPoint Then
            frmMain.Panel13.Visible = True
            frmMain.Panel13.Enabled = True
            frmMain.Panel13.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel13.Visible = False
            frmMain.Panel13.Enabled = False
        End If

        ' With Column = 6, Panel14 lands at IX = 1, IY = 2.
        If a < SumPoint Then
            frmMain.Panel14.Visible = True
            frmMain.Panel14.Enabled = True
            frmMain.Panel14.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel14.Visible = False
            frmMain.Panel14.Enabled = False
        End If

        ' With Column = 7, Panel15 begins the third row, at IX = 0, IY = 2.
        If a < SumPoint Then
            frmMain.Panel15.Visible = True
            frmMain.Panel15.Enabled = True
            frmMain.Panel15.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel15.Visible = False
            frmMain.Panel15.Enabled = False
        End If

        ' With Column = 4, Panel16 takes IX = 3, IY = 3, the last cell of a four-by-four grid, and
        ' the wrap after it sets IY to 4.
        If a < SumPoint Then
            frmMain.Panel16.Visible = True
            frmMain.Panel16.Enabled = True
            frmMain.Panel16.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel16.Visible = False
            frmMain.Panel16.Enabled = False
        End If

        ' With Row = 4 and Column = 4, Panel17 is placed at IX = 0, IY = 4. That is StartY1 + 4 *
        ' Pitch, the same height the group box is given at the end, because Row never limits
        ' placement.
        If a < SumPoint Then
            frmMain.Panel17.Visible = True
            frmMain.Panel17.Enabled = True
            frmMain.Panel17.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel17.Visible = False
            frmMain.Panel17.Enabled = False
        End If

        ' Panel18 is shown only when SumPoint is 18 or more, for example three checked addresses
        ' at 6 points each.
        If a < SumPoint Then
            frmMain.Panel18.Visible = True
            frmMain.Panel18.Enabled = True
            frmMain.Panel18.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            ' Once any block takes this branch, a already equals SumPoint, so every following
            ' panel is hidden too. A shown panel never follows a hidden one.
            frmMain.Panel18.Visible = False
            frmMain.Panel18.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel19.Visible = True
            frmMain.Panel19.Enabled = True
            frmMain.Panel19.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel19.Visible = False
            frmMain.Panel19.Enabled = False
        End If

        ' With Column = 5, Panel20 takes IX = 4, IY = 3, the last cell of a five-wide, four-high
        ' grid.
        If a < SumPoint Then
            frmMain.Panel20.Visible = True
            frmMain.Panel20.Enabled = True
            frmMain.Panel20.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel20.Visible = False
            frmMain.Panel20.Enabled = False
        End If

        ' With Column = 10, Panel21 begins the third row, at IX = 0, IY = 2.
        If a < SumPoint Then
            frmMain.Panel21.Visible = True
            frmMain.Panel21.Enabled = True
            frmMain.Panel21.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel21.Visible = False
            frmMain.Panel21.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel22.Visible = True
            frmMain.Panel22.Enabled = True
            frmMain.Panel22.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                ' With Column = 1, this wrap fires after every panel and gives a single column.
                ' Column = 0 produces the same layout.
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel22.Visible = False
            frmMain.Panel22.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel23.Visible = True
            frmMain.Panel23.Enabled = True
            frmMain.Panel23.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel23.Visible = False
            frmMain.Panel23.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel24.Visible = True
            frmMain.Panel24.Enabled = True
            frmMain.Panel24.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel24.Visible = False
            frmMain.Panel24.Enabled = False
        End If

        ' With Column = 5, Panel25 takes IX = 4, IY = 4, closing a five-by-five grid.
        If a < SumPoint Then
            frmMain.Panel25.Visible = True
            frmMain.Panel25.Enabled = True
            frmMain.Panel25.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel25.Visible = False
            frmMain.Panel25.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel26.Visible = True
            frmMain.Panel26.Enabled = True
            frmMain.Panel26.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel26.Visible = False
            frmMain.Panel26.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel27.Visible = True
            frmMain.Panel27.Enabled = True
            frmMain.Panel27.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel27.Visible = False
            frmMain.Panel27.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel28.Visible = True
            frmMain.Panel28.Enabled = True
            frmMain.Panel28.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel28.Visible = False
            frmMain.Panel28.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel29.Visible = True
            frmMain.Panel29.Enabled = True
            frmMain.Panel29.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel29.Visible = False
            frmMain.Panel29.Enabled = False
        End If

        ' With Column = 6, Panel30 takes IX = 5, IY = 4.
        If a < SumPoint Then
            frmMain.Panel30.Visible = True
            frmMain.Panel30.Enabled = True
            frmMain.Panel30.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel30.Visible = False
            frmMain.Panel30.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel31.Visible = True
            frmMain.Panel31.Enabled = True
            frmMain.Panel31.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel31.Visible = False
            frmMain.Panel31.Enabled = False
        End If

        ' With Column = 8, Panel32 takes IX = 7, IY = 3, closing a grid of four rows of eight.
        If a < SumPoint Then
            frmMain.Panel32.Visible = True
            frmMain.Panel32.Enabled = True
            frmMain.Panel32.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel32.Visible = False
            frmMain.Panel32.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel33.Visible = True
            frmMain.Panel33.Enabled = True
            frmMain.Panel33.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel33.Visible = False
            frmMain.Panel33.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel34.Visible = True
            frmMain.Panel34.Enabled = True
            frmMain.Panel34.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel34.Visible = False
            frmMain.Panel34.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel35.Visible = True
            frmMain.Panel35.Enabled = True
            frmMain.Panel35.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel35.Visible = False
            frmMain.Panel35.Enabled = False
        End If

        ' With Column = 6, Panel36 takes IX = 5, IY = 5, closing a six-by-six grid.
        If a < SumPoint Then
            frmMain.Panel36.Visible = True
            frmMain.Panel36.Enabled = True
            frmMain.Panel36.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel36.Visible = False
            frmMain.Panel36.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel37.Visible = True
            frmMain.Panel37.Enabled = True
            frmMain.Panel37.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            ' After this increment, a equals 37 when Panel37 was shown, so a always names the last
            ' panel placed.
            a += 1
        Else
            frmMain.Panel37.Visible = False
            frmMain.Panel37.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel38.Visible = True
            frmMain.Panel38.Enabled = True
            frmMain.Panel38.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel38.Visible = False
            frmMain.Panel38.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel39.Visible = True
            frmMain.Panel39.Enabled = True
            frmMain.Panel39.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel39.Visible = False
            frmMain.Panel39.Enabled = False
        End If

        ' With Column = 10, Panel40 takes IX = 9, IY = 3, the end of the fourth row.
        If a < SumPoint Then
            frmMain.Panel40.Visible = True
            frmMain.Panel40.Enabled = True
            frmMain.Panel40.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel40.Visible = False
            frmMain.Panel40.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel41.Visible = True
            frmMain.Panel41.Enabled = True
            frmMain.Panel41.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel41.Visible = False
            frmMain.Panel41.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel42.Visible = True
            frmMain.Panel42.Enabled = True
            frmMain.Panel42.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel42.Visible = False
            frmMain.Panel42.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel43.Visible = True
            frmMain.Panel43.Enabled = True
            frmMain.Panel43.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel43.Visible = False
            frmMain.Panel43.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel44.Visible = True
            frmMain.Panel44.Enabled = True
            frmMain.Panel44.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel44.Visible = False
            frmMain.Panel44.Enabled = False
        End If

        ' With Column = 9, Panel45 takes IX = 8, IY = 4, closing a five-row grid of nine.
        If a < SumPoint Then
            frmMain.Panel45.Visible = True
            frmMain.Panel45.Enabled = True
            frmMain.Panel45.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel45.Visible = False
            frmMain.Panel45.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel46.Visible = True
            frmMain.Panel46.Enabled = True
            frmMain.Panel46.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel46.Visible = False
            frmMain.Panel46.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel47.Visible = True
            frmMain.Panel47.Enabled = True
            frmMain.Panel47.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel47.Visible = False
            frmMain.Panel47.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel48.Visible = True
            frmMain.Panel48.Enabled = True
            frmMain.Panel48.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel48.Visible = False
            frmMain.Panel48.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel49.Visible = True
            frmMain.Panel49.Enabled = True
            frmMain.Panel49.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel49.Visible = False
            frmMain.Panel49.Enabled = False
        End If

        ' With Column = 7, Panel50 starts the eighth row, at IX = 0, IY = 7.
        If a < SumPoint Then
            frmMain.Panel50.Visible = True
            frmMain.Panel50.Enabled = True
            frmMain.Panel50.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel50.Visible = False
            frmMain.Panel50.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel51.Visible = True
            frmMain.Panel51.Enabled = True
            frmMain.Panel51.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel51.Visible = False
            frmMain.Panel51.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel52.Visible = True
            frmMain.Panel52.Enabled = True
            frmMain.Panel52.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel52.Visible = False
            frmMain.Panel52.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel53.Visible = True
            frmMain.Panel53.Enabled = True
            frmMain.Panel53.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel53.Visible = False
            frmMain.Panel53.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel54.Visible = True
            frmMain.Panel54.Enabled = True
            frmMain.Panel54.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel54.Visible = False
            frmMain.Panel54.Enabled = False
        End If

        ' With Column = 11, Panel55 takes IX = 10, IY = 4.
        If a < SumPoint Then
            frmMain.Panel55.Visible = True
            frmMain.Panel55.Enabled = True
            frmMain.Panel55.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel55.Visible = False
            frmMain.Panel55.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel56.Visible = True
            frmMain.Panel56.Enabled = True
            frmMain.Panel56.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel56.Visible = False
            frmMain.Panel56.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel57.Visible = True
            frmMain.Panel57.Enabled = True
            frmMain.Panel57.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel57.Visible = False
            frmMain.Panel57.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel58.Visible = True
            frmMain.Panel58.Enabled = True
            frmMain.Panel58.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel58.Visible = False
            frmMain.Panel58.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel59.Visible = True
            frmMain.Panel59.Enabled = True
            frmMain.Panel59.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel59.Visible = False
            frmMain.Panel59.Enabled = False
        End If

        ' With Column = 12, Panel60 takes IX = 11, IY = 4.
        If a < SumPoint Then
            frmMain.Panel60.Visible = True
            frmMain.Panel60.Enabled = True
            frmMain.Panel60.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel60.Visible = False
            frmMain.Panel60.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel61.Visible = True
            frmMain.Panel61.Enabled = True
            frmMain.Panel61.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel61.Visible = False
            frmMain.Panel61.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel62.Visible = True
            frmMain.Panel62.Enabled = True
            frmMain.Panel62.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel62.Visible = False
            frmMain.Panel62.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel63.Visible = True
            frmMain.Panel63.Enabled = True
            frmMain.Panel63.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel63.Visible = False
            frmMain.Panel63.Enabled = False
        End If

        ' With Column = 8, Panel64 takes IX = 7, IY = 7, closing an eight-by-eight grid.
        If a < SumPoint Then
            frmMain.Panel64.Visible = True
            frmMain.Panel64.Enabled = True
            frmMain.Panel64.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel64.Visible = False
            frmMain.Panel64.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel65.Visible = True
            frmMain.Panel65.Enabled = True
            frmMain.Panel65.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel65.Visible = False
            frmMain.Panel65.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel66.Visible = True
            frmMain.Panel66.Enabled = True
            frmMain.Panel66.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel66.Visible = False
            frmMain.Panel66.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel67.Visible = True
            frmMain.Panel67.Enabled = True
            frmMain.Panel67.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel67.Visible = False
            frmMain.Panel67.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel68.Visible = True
            frmMain.Panel68.Enabled = True
            frmMain.Panel68.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel68.Visible = False
            frmMain.Panel68.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel69.Visible = True
            frmMain.Panel69.Enabled = True
            frmMain.Panel69.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel69.Visible = False
            frmMain.Panel69.Enabled = False
        End If

        ' With Column = 10, Panel70 takes IX = 9, IY = 6.
        If a < SumPoint Then
            frmMain.Panel70.Visible = True
            frmMain.Panel70.Enabled = True
            frmMain.Panel70.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel70.Visible = False
            frmMain.Panel70.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel71.Visible = True
            frmMain.Panel71.Enabled = True
            frmMain.Panel71.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel71.Visible = False
            frmMain.Panel71.Enabled = False
        End If
        ' With Column = 9, Panel72 takes IX = 8, IY = 7, closing eight rows of nine.
        If a < SumPoint Then
            frmMain.Panel72.Visible = True
            frmMain.Panel72.Enabled = True
            frmMain.Panel72.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel72.Visible = False
            frmMain.Panel72.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel73.Visible = True
            frmMain.Panel73.Enabled = True
            frmMain.Panel73.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel73.Visible = False
            frmMain.Panel73.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel74.Visible = True
            frmMain.Panel74.Enabled = True
            frmMain.Panel74.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel74.Visible = False
            frmMain.Panel74.Enabled = False
        End If

        ' With Column = 15, Panel75 takes IX = 14, IY = 4.
        If a < SumPoint Then
            frmMain.Panel75.Visible = True
            frmMain.Panel75.Enabled = True
            frmMain.Panel75.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel75.Visible = False
            frmMain.Panel75.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel76.Visible = True
            frmMain.Panel76.Enabled = True
            frmMain.Panel76.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel76.Visible = False
            frmMain.Panel76.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel77.Visible = True
            frmMain.Panel77.Enabled = True
            frmMain.Panel77.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel77.Visible = False
            frmMain.Panel77.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel78.Visible = True
            frmMain.Panel78.Enabled = True
            frmMain.Panel78.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel78.Visible = False
            frmMain.Panel78.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel79.Visible = True
            frmMain.Panel79.Enabled = True
            frmMain.Panel79.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel79.Visible = False
            frmMain.Panel79.Enabled = False
        End If

        ' With Column = 16, Panel80 takes IX = 15, IY = 4. Four addresses at 20 points each give
        ' SumPoint = 80, which makes this the last panel shown.
        If a < SumPoint Then
            frmMain.Panel80.Visible = True
            frmMain.Panel80.Enabled = True
            frmMain.Panel80.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel80.Visible = False
            frmMain.Panel80.Enabled = False
        End If

        ' PanelP81 fills the 81st slot in the sequence, even though its name breaks the PanelN
        ' pattern. Renaming it means changing all three references in this block.
        If a < SumPoint Then
            frmMain.PanelP81.Visible = True
            frmMain.PanelP81.Enabled = True
            ' With Column = 9, PanelP81 takes IX = 8, IY = 8, closing a nine-by-nine grid.
            frmMain.PanelP81.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.PanelP81.Visible = False
            frmMain.PanelP81.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel82.Visible = True
            frmMain.Panel82.Enabled = True
            frmMain.Panel82.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel82.Visible = False
            frmMain.Panel82.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel83.Visible = True
            frmMain.Panel83.Enabled = True
            frmMain.Panel83.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel83.Visible = False
            frmMain.Panel83.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel84.Visible = True
            frmMain.Panel84.Enabled = True
            frmMain.Panel84.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel84.Visible = False
            frmMain.Panel84.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel85.Visible = True
            frmMain.Panel85.Enabled = True
            frmMain.Panel85.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel85.Visible = False
            frmMain.Panel85.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel86.Visible = True
            frmMain.Panel86.Enabled = True
            frmMain.Panel86.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel86.Visible = False
            frmMain.Panel86.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel87.Visible = True
            frmMain.Panel87.Enabled = True
            frmMain.Panel87.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel87.Visible = False
            frmMain.Panel87.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel88.Visible = True
            frmMain.Panel88.Enabled = True
            frmMain.Panel88.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel88.Visible = False
            frmMain.Panel88.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel89.Visible = True
            frmMain.Panel89.Enabled = True
            frmMain.Panel89.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel89.Visible = False
            frmMain.Panel89.Enabled = False
        End If

        ' With Column = 10, Panel90 takes IX = 9, IY = 8.
        If a < SumPoint Then
            frmMain.Panel90.Visible = True
            frmMain.Panel90.Enabled = True
            frmMain.Panel90.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel90.Visible = False
            frmMain.Panel90.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel91.Visible = True
            frmMain.Panel91.Enabled = True
            frmMain.Panel91.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel91.Visible = False
            frmMain.Panel91.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel92.Visible = True
            frmMain.Panel92.Enabled = True
            frmMain.Panel92.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel92.Visible = False
            frmMain.Panel92.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel93.Visible = True
            frmMain.Panel93.Enabled = True
            frmMain.Panel93.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel93.Visible = False
            frmMain.Panel93.Enabled = False
        End If
        If a < SumPoint Then
            frmMain.Panel94.Visible = True
            frmMain.Panel94.Enabled = True
            frmMain.Panel94.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel94.Visible = False
            frmMain.Panel94.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel95.Visible = True
            frmMain.Panel95.Enabled = True
            frmMain.Panel95.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel95.Visible = False
            frmMain.Panel95.Enabled = False
        End If

        ' With Column = 12, Panel96 takes IX = 11, IY = 7, closing eight rows of twelve.
        If a < SumPoint Then
            frmMain.Panel96.Visible = True
            frmMain.Panel96.Enabled = True
            frmMain.Panel96.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel96.Visible = False
            frmMain.Panel96.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel97.Visible = True
            frmMain.Panel97.Enabled = True
            frmMain.Panel97.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel97.Visible = False
            frmMain.Panel97.Enabled = False
        End If

        If a < SumPoint Then
            frmMain.Panel98.Visible = True
            frmMain.Panel98.Enabled = True
            frmMain.Panel98.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel98.Visible = False
            frmMain.Panel98.Enabled = False
        End If

        ' With Column = 11, Panel99 takes IX = 10, IY = 8.
        If a < SumPoint Then
            frmMain.Panel99.Visible = True
            frmMain.Panel99.Enabled = True
            frmMain.Panel99.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel99.Visible = False
            frmMain.Panel99.Enabled = False
        End If
        ' This is the last panel, so at most 100 are shown. A SumPoint above 100 leaves readings
        ' beyond the hundredth with no panel, and a stays at 100.
        If a < SumPoint Then
            frmMain.Panel100.Visible = True
            frmMain.Panel100.Enabled = True
            ' With Column = 10, Panel100 takes IX = 9, IY = 9, the corner of a ten-by-ten grid.
            ' With Column = 0 it lands at IY = 99, far below the sized group box.
            frmMain.Panel100.Location = New Point(StartX1 + Pitch * IX, StartY1 + Pitch * IY)
            IX += 1
            If IX >= Column Then
                IX = 0
                IY += 1
            End If
            a += 1
        Else
            frmMain.Panel100.Visible = False
            frmMain.Panel100.Enabled = False
        End If

        ' The group box is sized from Row and Column, not from SumPoint. It spans Row full rows of
        ' Pitch whether or not those rows are filled. For example, Row = 3 and Column = 4 give 20
        ' + 4 * Pitch by 20 + 3 * Pitch.
        frmMain.GroupBox1.Size = New Size(StartX1 + Pitch * Column, StartY1 + Pitch * Row)
        ' The text box follows the grid height. It is placed 140 pixels plus Row rows of Pitch
        ' down from the top, so it moves with Row but not with SumPoint.
        frmMain.TextBox1.Location = New Point(40, 140 + Pitch * Row)
        ' The clear button sits 130 pixels below the text box, using the same Row-based offset.
        frmMain.ClrText_btn.Location = New Point(40, 270 + Pitch * Row)

        ' frmMain gets the total reading count before the save is attempted, so it is updated even
        ' if the database write fails.
        frmMain.sumpointmaim = SumPoint

        ' hasRows is not set in this handler. It chooses between rewriting the stored settings and
        ' creating them. Both statements use the same placeholder names, so the one parameter list
        ' below serves either one.
        If hasRows = True Then
            ' This UPDATE has no WHERE clause, so it writes these values into every row of
            ' TablePointSetting. If the table is empty, it affects zero rows.
            sql = "UPDATE TablePointSetting SET Addr1_E_D=@p1E_D, Addr2_E_D=@p2E_D, Addr3_E_D=@p3E_D, Addr4_E_D=@p4E_D, " &
                  "Addr5_E_D=@p5E_D, Addr6_E_D=@p6E_D, Addr7_E_D=@p7E_D, Addr8_E_D=@p8E_D, " &
                  "Addr9_E_D=@p9E_D, Addr10_E_D=@p10E_D,Addr11_E_D=@p11E_D, Addr12_E_D=@p12E_D, " &
                  "Addr13_E_D=@p13E_D, Addr14_E_D=@p14E_D, Addr15_E_D=@p15E_D, Addr16_E_D=@p16E_D, " &
                  "Addr17_E_D=@p17E_D, Addr18_E_D=@p18E_D, Addr19_E_D=@p19E_D, Addr20_E_D=@p20E_D," &
                  "PointNO_Addr1=@P1_No, PointNO_Addr2=@P2_No, PointNO_Addr3=@P3_No, PointNO_Addr4=@P4_No, " &
                  "PointNO_Addr5=@P5_No, PointNO_Addr6=@P6_No, PointNO_Addr7=@P7_No, PointNO_Addr8=@P8_No, " &
                  "PointNO_Addr9=@P9_No, PointNO_Addr10=@P10_No,PointNO_Addr11=@P11_No, PointNO_Addr12=@P12_No, " &
                  "PointNO_Addr13=@P13_No, PointNO_Addr14=@P14_No, PointNO_Addr15=@P15_No, PointNO_Addr16=@P16_No, " &
                  "PointNO_Addr17=@P17_No, PointNO_Addr18=@P18_No, PointNO_Addr19=@P19_No, PointNO_Addr20=@P20_No," &
                  "PointRows=@Prows, PointColumms=@Pcolumms"
        Else
            ' The column list and the VALUES list are matched by position: twenty enable flags,
            ' then twenty point counts, then rows and columns. Adding or moving a column means
            ' editing both lists in the same place.
            sql = "INSERT INTO TablePointSetting(Addr1_E_D, Addr2_E_D, Addr3_E_D, Addr4_E_D, Addr5_E_D, Addr6_E_D, " &
                  "Addr7_E_D, Addr8_E_D, Addr9_E_D, Addr10_E_D, Addr11_E_D, Addr12_E_D, Addr13_E_D, Addr14_E_D, " &
                  "Addr15_E_D, Addr16_E_D, Addr17_E_D, Addr18_E_D, Addr19_E_D, Addr20_E_D,PointNO_Addr1, " &
                  "PointNO_Addr2, PointNO_Addr3, PointNO_Addr4, PointNO_Addr5, PointNO_Addr6, PointNO_Addr7, " &
                  "PointNO_Addr8, PointNO_Addr9, PointNO_Addr10, PointNO_Addr11, PointNO_Addr12, PointNO_Addr13, " &
                  "PointNO_Addr14, PointNO_Addr15, PointNO_Addr16, PointNO_Addr17, PointNO_Addr18, PointNO_Addr19, " &
                  "PointNO_Addr20, PointRows, PointColumms )VALUES(@p1E_D, @p2E_D, @p3E_D, @p4E_D, @p5E_D, @p6E_D, " &
                  "@p7E_D, @p8E_D, @p9E_D, @p10E_D, @p11E_D, @p12E_D, @p13E_D, @p14E_D, @p15E_D, @p16E_D, @p17E_D, " &
                  "@p18E_D, @p19E_D, @p20E_D,@P1_No, @P2_No, @P3_No, @P4_No, @P5_No, @P6_No, @P7_No, @P8_No, @P9_No, " &
                  "@P10_No, @P11_No, @P12_No, @P13_No, @P14_No, @P15_No, @P16_No, @P17_No, @P18_No, @P19_No, @P20_No, " &
                  "@Prows, @Pcolumms)"
        End If


        ' Load and every save close the connection, so it is opened again here.
        If connection.State = ConnectionState.Closed Then connection.Open()
        ' A new command is built on each click against the form-level connection. The sql text
        ' chosen above decides whether it updates the stored settings or inserts them.
        command = New SqlClient.SqlCommand(sql, connection)
        ' ExecuteNonQuery needs the connection open, which is why the Closed check just above
        ' opens it before the command is used.
        command.Parameters.Clear()
        ' All twenty checkbox states and all twenty point counts are saved, including those for
        ' unchecked addresses. The No_of_Point array above only holds the checked ones. Checkbox
        ' states go in as Boolean values.
        command.CommandText = sql
        'เก็บกลุ่ม สถานะ
        command.Parameters.AddWithValue("p1E_D", Chkaddr1.Checked)
        ' Each flag name matches a @pNE_D placeholder in both statements. SqlClient binds
        ' parameters by name, so the order of these calls does not have to follow the column
        ' order.
        command.Parameters.AddWithValue("p2E_D", Chkaddr2.Checked)
        command.Parameters.AddWithValue("p3E_D", Chkaddr3.Checked)
        command.Parameters.AddWithValue("p4E_D", Chkaddr4.Checked)
        command.Parameters.AddWithValue("p5E_D", Chkaddr5.Checked)
        command.Parameters.AddWithValue("p6E_D", Chkaddr6.Checked)
        command.Parameters.AddWithValue("p7E_D", Chkaddr7.Checked)
        command.Parameters.AddWithValue("p8E_D", Chkaddr8.Checked)
        command.Parameters.AddWithValue("p9E_D", Chkaddr9.Checked)
        command.Parameters.AddWithValue("p10E_D", Chkaddr10.Checked)
        command.Parameters.AddWithValue("p11E_D", Chkaddr11.Checked)
        command.Parameters.AddWithValue("p12E_D", Chkaddr12.Checked)
        command.Parameters.AddWithValue("p13E_D", Chkaddr13.Checked)
        command.Parameters.AddWithValue("p14E_D", Chkaddr14.Checked)
        command.Parameters.AddWithValue("p15E_D", Chkaddr15.Checked)
        command.Parameters.AddWithValue("p16E_D", Chkaddr16.Checked)
        command.Parameters.AddWithValue("p17E_D", Chkaddr17.Checked)
        command.Parameters.AddWithValue("p18E_D", Chkaddr18.Checked)
        command.Parameters.AddWithValue("p19E_D", Chkaddr19.Checked)
        ' AddWithValue takes the SQL type from the Boolean value, so the twenty flags go to the
        ' server as bit parameters.
        command.Parameters.AddWithValue("p20E_D", Chkaddr20.Checked)
        'เก็บข้อมูลจำนวน point
        command.Parameters.AddWithValue("P1_No", NumericUpDown1.Value)
        ' The counts are saved as the raw NumericUpDown Decimal values, not the Byte conversions
        ' used for No_of_Point. An out-of-range value would already have thrown above, before
        ' reaching this line.
        command.Parameters.AddWithValue("P2_No", NumericUpDown2.Value)
        ' AddWithValue takes the SQL type from the Decimal value, so each count is sent as a
        ' decimal parameter, whatever the type of its column.
        command.Parameters.AddWithValue("P3_No", NumericUpDown3.Value)
        command.Parameters.AddWithValue("P4_No", NumericUpDown4.Value)
        command.Parameters.AddWithValue("P5_No", NumericUpDown5.Value)
        command.Parameters.AddWithValue("P6_No", NumericUpDown6.Value)
        command.Parameters.AddWithValue("P7_No", NumericUpDown7.Value)
        ' A count for an unchecked address is still stored, even though it takes no slot in
        ' No_of_Point or Scan_Addr during this click.
        command.Parameters.AddWithValue("P8_No", NumericUpDown8.Value)
        command.Parameters.AddWithValue("P9_No", NumericUpDown9.Value)
        command.Parameters.AddWithValue("P10_No", NumericUpDown10.Value)
        command.Parameters.AddWithValue("P11_No", NumericUpDown11.Value)
        command.Parameters.AddWithValue("P12_No", NumericUpDown12.Value)
        command.Parameters.AddWithValue("P13_No", NumericUpDown13.Value)
        command.Parameters.AddWithValue("P14_No", NumericUpDown14.Value)
        command.Parameters.AddWithValue("P15_No", NumericUpDown15.Value)
        command.Parameters.AddWithValue("P16_No", NumericUpDown16.Value)
        command.Parameters.AddWithValue("P17_No", NumericUpDown17.Value)
        command.Parameters.AddWithValue("P18_No", NumericUpDown18.Value)
        command.Parameters.AddWithValue("P19_No", NumericUpDown19.Value)
        ' P20_No is the last count. Together with the twenty flags and the two grid sizes, this
        ' makes 42 parameters, one for each placeholder in either statement.
        command.Parameters.AddWithValue("P20_No", NumericUpDown20.Value)

        ' Rows and columns are saved exactly as shown in their boxes, independent of how many
        ' panels were actually placed.
        command.Parameters.AddWithValue("Prows", NumericUpDownROW.Value)
        ' The name Pcolumms must match the @Pcolumms placeholder in both statements. An unmatched
        ' placeholder is left unbound, and the server rejects the command.
        command.Parameters.AddWithValue("Pcolumms", NumericUpDownColum.Value)

        ' For an INSERT or UPDATE, ExecuteNonQuery returns the number of rows affected. A
        ' SqlException from the server propagates out of the handler, skipping both message boxes
        ' and the window resize.
        Try
            ' n takes the affected-row count. With the INSERT it is normally 1, and with the
            ' UPDATE it equals the number of rows in TablePointSetting, since the statement has no
            ' filter.
            n = command.ExecuteNonQuery()
        Finally
            ' The Finally block runs before any exception leaves the handler, so a failing command
            ' does not leave the connection open.
            connection.Close()
        End Try
        ' Only -1 is handled as a failure. A count of 0, as from the UPDATE on an empty table,
        ' goes to the success branch.
        If (n = -1) Then
            ' ExecuteNonQuery returns -1 when the server reports no row count, for example when
            ' SET NOCOUNT is on for the session. This branch can therefore be reached without an
            ' exception.
            MessageBox.Show("เกิดข้อผิดพลาด")
        Else
            ' The window is resized only after a successful save, and its height always follows
            ' Row. A group box narrower than 340 pixels, meaning Pitch * Column below 320, gets a
            ' fixed window width of 450.
            If frmMain.GroupBox1.Size.Width < 340 Then
                ' For example, Column = 3 and Pitch = 100 give a 320-wide group box, so the window
                ' is 450 wide. With Row = 2 it is 550 tall, 80 pixels below the top of the clear
                ' button at 470.
                frmMain.Size = New Size(450, 350 + Pitch * Row)
            Else
                ' Wider grids get a 100-pixel margin around the grid width. For example, if Pitch
                ' * Column is 400, the group box is 420 wide and the window is 500 wide.
                frmMain.Size = New Size(100 + Pitch * Column, 350 + Pitch * Row)
            End If

            ' The success message is shown only after the resize, once the save has returned a
            ' count other than -1.
            MessageBox.Show("บันทึกสำเร็จ")

        End If

    End Sub
End Class
