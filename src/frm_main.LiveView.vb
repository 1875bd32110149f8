' Refreshes the live-status trees of the configuration window shown in the active dock bar. It
' reads module-level status arrays (RT_routes, BVR_comms, BVR_faults, LS_faults, SWS_status) and
' 10-byte text labels from that window's SYSCONFIG byte array. Only the page being shown is
' updated: three sub-views when the main tab is 9, and the switch test list when it is 10. A
' session counts as connected only when lbl_USBlink shows the localized connected string;
' otherwise rows are marked offline. The switch list keeps test progress in its own cell text from
' one call to the next.
Partial Public Class frm_main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm


    ''' <summary>
    ''' Takes no arguments and returns nothing, so all input comes from shared fields and the
    ''' window's controls. Every tree write sits between BeginUpdate and EndUpdate so the tree
    ''' repaints once per call.
    ''' </summary>
    Sub updaterealtimevalues()
        ' Byte counters are wide enough here because the largest row index used is 146. j is
        ' reused both as a character counter and as a route-derived offset.
        Dim i, j As Byte
        ' Holds a SYSCONFIG address in the name and fault-label reads, and a single-bit mask in
        ' the LS_faults view.
        Dim temp As Integer
        ' Byte index into LS_faults or SWS_status, stepped once for every eight rows.
        Dim m As Byte
        Dim strtemp As String
        ' Running SYSCONFIG offset across rows while names are read, and a single-bit mask over
        ' SWS_status bytes in the switch list.
        Dim k As Integer
        Dim activebar = GetActiveBar()
        ' Nothing to refresh when no dock bar is active.
        If activebar Is Nothing Then Exit Sub
        If activebar.SelectedDockContainerItem.Tag <> 1 Then Exit Sub 'Not a config window...
        ' CType throws if the control is not an mdi_Config, so the Tag check above must stay ahead
        ' of it.
        Dim tempform = CType(activebar.SelectedDockContainerItem.Control, mdi_Config)

        'Get lookup table of current values in EEROM.
        If tempform.TabControl1.SelectedTabIndex = 9 Then
            ' Only the selected sub-tab is rebuilt. The other trees keep whatever they last showed
            ' until their tab is chosen again.
            Select Case tempform.TabControl3.SelectedTabIndex
                Case 0
                    ' Suspends repainting for the 126-row rebuild; the matching EndUpdate closes
                    ' this case.
                    tempform.AdvTree2.BeginUpdate()
                    i = 0
                    k = 0
                    ' One pass per row for 126 rows. k is never reset between rows, so row i's
                    ' name is always the 10 bytes at SYSCONFIG(1216 + 10*i); for example, row 3
                    ' reads 1246 to 1255.
                    Do Until i = 126
                        strtemp = ""
                        j = 0
                        Do Until j = 10
                            ' Each byte becomes one character through Chr. Nothing is trimmed, so
                            ' padding bytes stay in the cell text.
                            strtemp = strtemp & Chr(tempform.SYSCONFIG(1216 + k))
                            j += 1
                            k += 1
                        Loop
                        ' A row is live only while connected and when its index is below
                        ' MaxZoneNum. VB's And evaluates both sides here.
                        If (lbl_USBlink.Text = MyRS.GetString("Z_Connectedstr") And i < MaxZoneNum) Then
                            tempform.AdvTree2.Nodes(i).Visible = True
                            ' A zero route entry means nothing is routed; such rows get the "---"
                            ' placeholders in the Else branch.
                            If RT_routes(i) <> 0 Then
                                tempform.AdvTree2.Nodes(i).Image = My.Resources._10
                                tempform.AdvTree2.Nodes(i).Cells(1).Text = strtemp
                                ' The raw route number goes into the second column. The routed
                                ' target's own label is looked up next.
                                tempform.AdvTree2.Nodes(i).Cells(2).Text = CStr(RT_routes(i))
                                strtemp = ""
                                ' j now becomes the label slot for the route, replacing its
                                ' earlier role as a character counter.
                                j = RT_routes(i)
                                ' When SYSCONFIG(65) is below 2, route numbers above 20 are moved
                                ' up by 60 slots before the next adjustment.
                                If (tempform.SYSCONFIG(65) < 2) Then
                                    If j > 20 Then j += 60
                                End If
                                ' Any slot above 80 is pulled back by 4. For example, route 25
                                ' with SYSCONFIG(65) = 0 becomes 85 and then 81, while the same
                                ' route with SYSCONFIG(65) = 2 stays 25.
                                If j > 80 Then j -= 4
                                ' The address is built as 2486 + 10*j by repeated addition. Slot
                                ' 81 gives 3296 and slot 5 gives 2536.
                                temp = 2486  'First written at 2486.
                                ' The countdown leaves j at exactly 0, which the following read
                                ' loop depends on as its starting count.
                                Do Until j = 0
                                    j -= 1
                                    temp += 10
                                Loop
                                ' Reads the 10-byte label that starts at the computed address.
                                Do Until j = 10
                                    strtemp = strtemp & Chr(tempform.SYSCONFIG(temp))
                                    j += 1
                                    temp += 1
                                Loop
                                tempform.AdvTree2.Nodes(i).Cells(3).Text = strtemp
                            Else
                                ' Zero route: the zone name is still shown, with placeholders
                                ' instead of route details.
                                tempform.AdvTree2.Nodes(i).Image = My.Resources._12
                                tempform.AdvTree2.Nodes(i).Cells(1).Text = strtemp
                                tempform.AdvTree2.Nodes(i).Cells(2).Text = "---"
                                tempform.AdvTree2.Nodes(i).Cells(3).Text = "---"
                            End If
                        Else
                            ' Only rows at or beyond MaxZoneNum are hidden. Rows below it keep
                            ' their current Visible state while disconnected, but still show the
                            ' offline text.
                            If i > (MaxZoneNum - 1) Then
                                tempform.AdvTree2.Nodes(i).Visible = False
                            End If
                            tempform.AdvTree2.Nodes(i).Image = My.Resources._56
                            tempform.AdvTree2.Nodes(i).Cells(1).Text = strtemp
                            tempform.AdvTree2.Nodes(i).Cells(2).Text = "---"
                            tempform.AdvTree2.Nodes(i).Cells(3).Text = MyRS.GetString("Z_Offline")
                        End If
                        i += 1
                    Loop
                    tempform.AdvTree2.EndUpdate()
                ' Module fault view with 128 parent rows, each holding nine child rows: child 0
                ' for communications and children 1 to 8 for fault bits 1 to 128.
                Case 1
                    'Need to decode BVR fault buffers.
                    tempform.AdvTree1.BeginUpdate()
                    i = 0
                    k = 0
                    ' Row i is live while connected and i is no greater than SYSCONFIG(69), so
                    ' SYSCONFIG(69) acts as the highest module index in use.
                    Do Until i = 128
                        If (lbl_USBlink.Text = MyRS.GetString("Z_Connectedstr") And i < (tempform.SYSCONFIG(69) + 1)) Then
                            tempform.AdvTree1.Nodes(i).Visible = True
                            ' A module gets the fault treatment when its comms value is 10 or when
                            ' any fault value is set. Otherwise it is shown healthy.
                            If BVR_comms(i) = 10 Or BVR_faults(i) > 0 Then 'Is this module live at all?
                                tempform.AdvTree1.Nodes(i).Image = My.Resources._50
                                ' Expanded so the child rows carrying the per-fault icons are
                                ' visible.
                                tempform.AdvTree1.Nodes(i).Expanded = True
                                'Need to decode faults here.
                                If BVR_faults(i) And 128 Then   'AC power fail
                                    ' Bits are tested from 128 down to 1, and each set bit marks
                                    ' child (bit position + 1). Each hit also loads temp with that
                                    ' child's label address, 3256 + 10 * child index. Later hits
                                    ' overwrite earlier ones, so the label finally shown belongs
                                    ' to the last hit in this order.
                                    temp = 3336
                                    tempform.AdvTree1.Nodes(i).Nodes(8).Image = My.Resources._50
                                Else
                                    tempform.AdvTree1.Nodes(i).Nodes(8).Image = My.Resources._10
                                End If
                                If BVR_faults(i) And 64 Then   'Battery fault
                                    temp = 3326
                                    tempform.AdvTree1.Nodes(i).Nodes(7).Image = My.Resources._50
                                Else
                                    tempform.AdvTree1.Nodes(i).Nodes(7).Image = My.Resources._10
                                End If
                                If BVR_faults(i) And 32 Then   'Charger fault
                                    temp = 3316
                                    tempform.AdvTree1.Nodes(i).Nodes(6).Image = My.Resources._50
                                Else
                                    tempform.AdvTree1.Nodes(i).Nodes(6).Image = My.Resources._10
                                End If
                                If BVR_faults(i) And 16 Then   'Ground fault
                                    temp = 3306
                                    tempform.AdvTree1.Nodes(i).Nodes(5).Image = My.Resources._50
                                Else
                                    tempform.AdvTree1.Nodes(i).Nodes(5).Image = My.Resources._10
                                End If
                                If BVR_faults(i) And 8 Then   'Gas fault
                                    temp = 3296
                                    tempform.AdvTree1.Nodes(i).Nodes(4).Image = My.Resources._50
                                Else
                                    tempform.AdvTree1.Nodes(i).Nodes(4).Image = My.Resources._10
                                End If
                                ' Bit 4 drives child 3, whose label is at 3286.
                                If BVR_faults(i) And 4 Then
                                    temp = 3286
                                    tempform.AdvTree1.Nodes(i).Nodes(3).Image = My.Resources._50
                                Else
                                    tempform.AdvTree1.Nodes(i).Nodes(3).Image = My.Resources._10
                                End If
                                If BVR_faults(i) And 2 Then   'Bell open circuit.
                                    temp = 3276
                                    tempform.AdvTree1.Nodes(i).Nodes(2).Image = My.Resources._50
                                Else
                                    tempform.AdvTree1.Nodes(i).Nodes(2).Image = My.Resources._10
                                End If
                                If BVR_faults(i) And 1 Then   'Short-circuit
                                    temp = 3266
                                    tempform.AdvTree1.Nodes(i).Nodes(1).Image = My.Resources._50
                                Else
                                    tempform.AdvTree1.Nodes(i).Nodes(1).Image = My.Resources._10
                                End If
                                ' Tested last, so a comms value of 10 overrides any fault bit when
                                ' the label address is chosen.
                                If BVR_comms(i) = 10 Then
                                    temp = 3256
                                    tempform.AdvTree1.Nodes(i).Nodes(0).Image = My.Resources._50
                                Else
                                    tempform.AdvTree1.Nodes(i).Nodes(0).Image = My.Resources._10
                                End If
                                ' For example, faults = 72 (64 + 8) with comms not 10: temp
                                ' becomes 3326, then 3296, and the cell shows SYSCONFIG(3296) to
                                ' (3305).
                                strtemp = ""
                                j = 0
                                Do Until j = 10
                                    strtemp = strtemp & Chr(tempform.SYSCONFIG(temp))
                                    j += 1
                                    temp += 1
                                Loop
                                tempform.AdvTree1.Nodes(i).Cells(1).Text = strtemp
                            Else
                                ' Neither condition holds, so every icon is reset to the healthy
                                ' image. This clears faults set on an earlier call.
                                tempform.AdvTree1.Nodes(i).Image = My.Resources._10
                                tempform.AdvTree1.Nodes(i).Nodes(0).Image = My.Resources._10
                                tempform.AdvTree1.Nodes(i).Nodes(1).Image = My.Resources._10
                                tempform.AdvTree1.Nodes(i).Nodes(2).Image = My.Resources._10
                                tempform.AdvTree1.Nodes(i).Nodes(3).Image = My.Resources._10
                                tempform.AdvTree1.Nodes(i).Nodes(4).Image = My.Resources._10
                                tempform.AdvTree1.Nodes(i).Nodes(5).Image = My.Resources._10
                                tempform.AdvTree1.Nodes(i).Nodes(6).Image = My.Resources._10
                                tempform.AdvTree1.Nodes(i).Nodes(7).Image = My.Resources._10
                                tempform.AdvTree1.Nodes(i).Nodes(8).Image = My.Resources._10
                                tempform.AdvTree1.Nodes(i).Cells(1).Text = MyRS.GetString("Z_Healthy")
                            End If
                        Else
                            ' Rows beyond SYSCONFIG(69) are hidden. Rows within range keep their
                            ' visibility while disconnected but are greyed out with the offline
                            ' text.
                            If i > tempform.SYSCONFIG(69) Then
                                tempform.AdvTree1.Nodes(i).Visible = False
                            End If
                            tempform.AdvTree1.Nodes(i).Image = My.Resources._56
                            tempform.AdvTree1.Nodes(i).Nodes(0).Image = My.Resources._56
                            tempform.AdvTree1.Nodes(i).Nodes(1).Image = My.Resources._56
                            tempform.AdvTree1.Nodes(i).Nodes(2).Image = My.Resources._56
                            tempform.AdvTree1.Nodes(i).Nodes(3).Image = My.Resources._56
                            tempform.AdvTree1.Nodes(i).Nodes(4).Image = My.Resources._56
                            tempform.AdvTree1.Nodes(i).Nodes(5).Image = My.Resources._56
                            tempform.AdvTree1.Nodes(i).Nodes(6).Image = My.Resources._56
                            tempform.AdvTree1.Nodes(i).Nodes(7).Image = My.Resources._56
                            tempform.AdvTree1.Nodes(i).Nodes(8).Image = My.Resources._56
                            tempform.AdvTree1.Nodes(i).Cells(1).Text = MyRS.GetString("Z_Offline")
                        End If
                        i += 1
                    Loop
                    tempform.AdvTree1.EndUpdate()
                ' Per-zone fault view over 126 rows, sharing the same SYSCONFIG(1216 + 10*i) name
                ' table as case 0.
                Case 2
                    tempform.AdvTree3.BeginUpdate()
                    i = 0
                    k = 0
                    m = 0
                    ' temp is a one-bit mask and m a byte index, so row i tests bit (i Mod 8) of
                    ' LS_faults(i \ 8). For example, row 10 tests mask 4 of LS_faults(1).
                    temp = 1
                    Do Until i = 126
                        strtemp = ""
                        j = 0
                        Do Until j = 10
                            strtemp = strtemp & Chr(tempform.SYSCONFIG(1216 + k))
                            j += 1
                            k += 1
                        Loop
                        ' The name is written whether or not the row is live.
                        tempform.AdvTree3.Nodes(i).Cells(1).Text = strtemp
                        If (lbl_USBlink.Text = MyRS.GetString("Z_Connectedstr") And i < MaxZoneNum) Then 'Is this module live at all?
                            tempform.AdvTree3.Nodes(i).Visible = True
                            ' A nonzero result of the bitwise And counts as True, marking the zone
                            ' as faulted.
                            If LS_faults(m) And temp Then
                                tempform.AdvTree3.Nodes(i).Image = My.Resources._50
                                tempform.AdvTree3.Nodes(i).Cells(2).Text = MyRS.GetString("Z_Fault")
                            Else
                                tempform.AdvTree3.Nodes(i).Image = My.Resources._10
                                tempform.AdvTree3.Nodes(i).Cells(2).Text = MyRS.GetString("Z_Healthy")
                            End If
                        Else
                            If i > (MaxZoneNum - 1) Then
                                tempform.AdvTree3.Nodes(i).Visible = False
                            End If
                            tempform.AdvTree3.Nodes(i).Image = My.Resources._56
                            tempform.AdvTree3.Nodes(i).Cells(2).Text = MyRS.GetString("Z_Offline")
                        End If
                        i += 1
                        ' The mask advances on every row, including offline and hidden ones, so
                        ' bit alignment never depends on connection state. After mask 128 it wraps
                        ' to 1 and moves to the next byte.
                        If temp = 128 Then
                            temp = 1
                            m += 1
                        Else
                            temp *= 2
                        End If
                    Loop
                    tempform.AdvTree3.EndUpdate()
            End Select
        ElseIf tempform.TabControl1.SelectedTabIndex = 10 Then
            ' Switch test list of 147 rows: rows 0-7, zone rows 8-135, five supply rows 136-140,
            ' and single switches 141-146, each read from a fixed SWS_status bit.
            tempform.AdvTree4.BeginUpdate()
            ' All switch rows share one rule. A set bit shows "Switch Released" and a clear bit
            ' shows "Switch Enabled"; cell text left from the previous call decides whether a
            ' release counts as a pass.
            If lbl_USBlink.Text = MyRS.GetString("Z_Connectedstr") Then 'Search through the data space to get switch states.
                i = 0
                k = 1
                ' Rows 0-7 take bits 1 to 128 of SWS_status(0), lowest bit first. k ends at 256,
                ' so it is reset before the zone loop.
                Do Until i = 8
                    tempform.AdvTree4.Nodes(i).Visible = True
                    ' This is the released state. What happens next depends on Hold and on the
                    ' text this row carried from the previous call.
                    If SWS_status(0) And k Then
                        ' Hold checked re-arms the row as "Initialized", discarding any earlier
                        ' PASS.
                        If tempform.But_SWS_Hold.Checked Then
                            tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                            tempform.AdvTree4.Nodes(i).Cells(3).Text = "Initialized"
                        ElseIf tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch" Then
                            tempform.AdvTree4.Nodes(i).Image = My.Resources._10
                            tempform.AdvTree4.Nodes(i).Cells(3).Text = "PASS"
                        ElseIf tempform.AdvTree4.Nodes(i).Cells(3).Text = "---" Then
                            tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                            tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                        End If
                        ' Clearing cell 2 means a further PASS needs the switch to be seen enabled
                        ' again first.
                        tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Released"
                        tempform.AdvTree4.Nodes(i).Cells(2).Text = "---"
                    Else 'Switch Enabled
                        ' Enabled state. With Hold off, the tree scrolls to the row so the
                        ' operator can see which switch to release.
                        If tempform.But_SWS_Hold.Checked Then
                            tempform.AdvTree4.Nodes(i).Image = My.Resources._50
                        Else
                            tempform.AdvTree4.Nodes(i).EnsureVisible()
                            tempform.AdvTree4.Nodes(i).Image = My.Resources._16
                        End If
                        tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Enabled"
                        ' This text is the marker that the released branch checks on the next
                        ' call.
                        tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch"
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"

                    End If
                    k *= 2
                    i += 1
                Loop
                'Zone Switches
                k = 1
                ' The zone bytes are read from the highest index downward. CByte rounds a
                ' fractional quotient to the nearest whole number, so MaxZoneNum = 16 starts at
                ' byte 2.
                m = CByte(MaxZoneNum / 8)
                ' i carries on from 8, so zone rows run from 8 to 135, 128 rows in all.
                Do Until i = 136 '*All* zones.
                    tempform.AdvTree4.Nodes(i).Visible = True
                    ' Rows past MaxZoneNum + 7 are hidden and use no bits, because k and m only
                    ' move in the Else branch.
                    If i > (MaxZoneNum + 7) Then
                        tempform.AdvTree4.Nodes(i).Visible = False
                    Else
                        ' For example, with MaxZoneNum = 16, rows 8-15 read SWS_status(2) bits 1
                        ' to 128, rows 16-23 read SWS_status(1), and row 24 onward is hidden.
                        If SWS_status(m) And k Then
                            If tempform.But_SWS_Hold.Checked Then
                                tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                                tempform.AdvTree4.Nodes(i).Cells(3).Text = "Initialized"
                            ElseIf tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch" Then
                                tempform.AdvTree4.Nodes(i).Image = My.Resources._10
                                tempform.AdvTree4.Nodes(i).Cells(3).Text = "PASS"
                            ElseIf tempform.AdvTree4.Nodes(i).Cells(3).Text = "---" Then
                                tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                                tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                            End If
                            tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Released"
                            tempform.AdvTree4.Nodes(i).Cells(2).Text = "---"
                        Else 'Switch Enabled
                            If tempform.But_SWS_Hold.Checked Then
                                tempform.AdvTree4.Nodes(i).Image = My.Resources._50
                            Else
                                tempform.AdvTree4.Nodes(i).EnsureVisible()
                                tempform.AdvTree4.Nodes(i).Image = My.Resources._16
                            End If
                            tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Enabled"
                            tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch"
                            tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                        End If
                        k *= 2
                        ' After bit 128, k reaches 256; it restarts at 1 and the next lower status
                        ' byte is used.
                        If k > 128 Then
                            k = 1
                            m -= 1
                        End If
                    End If
                    i += 1
                Loop
                'Main EOL Power Supply
                k = 1
                ' Rows 136-140 take bits 1, 2, 4, 8 and 16 of SWS_status(18). The loop stops once
                ' k reaches 32.
                Do Until k = 32
                    tempform.AdvTree4.Nodes(i).Visible = True
                    If SWS_status(18) And k Then
                        If tempform.But_SWS_Hold.Checked Then
                            tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                            tempform.AdvTree4.Nodes(i).Cells(3).Text = "Initialized"
                        ElseIf tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch" Then
                            tempform.AdvTree4.Nodes(i).Image = My.Resources._10
                            tempform.AdvTree4.Nodes(i).Cells(3).Text = "PASS"
                        ElseIf tempform.AdvTree4.Nodes(i).Cells(3).Text = "---" Then
                            tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                            tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                        End If
                        tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Released"
                        tempform.AdvTree4.Nodes(i).Cells(2).Text = "---"
                    Else 'Switch Enabled
                        If tempform.But_SWS_Hold.Checked Then
                            tempform.AdvTree4.Nodes(i).Image = My.Resources._50
                        Else
                            tempform.AdvTree4.Nodes(i).EnsureVisible()
                            tempform.AdvTree4.Nodes(i).Image = My.Resources._16
                        End If
                        tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Enabled"
                        tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch"
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                    End If
                    k *= 2
                    i += 1
                Loop
                'Bypass switch
                tempform.AdvTree4.Nodes(i).Visible = True
                ' Row 141 uses bit 32 of SWS_status(19).
                If SWS_status(19) And 32 Then
                    If tempform.But_SWS_Hold.Checked Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "Initialized"
                    ElseIf tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch" Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._10
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "PASS"
                    ElseIf tempform.AdvTree4.Nodes(i).Cells(3).Text = "---" Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                    End If
                    tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Released"
                    tempform.AdvTree4.Nodes(i).Cells(2).Text = "---"
                Else 'Switch Enabled
                    If tempform.But_SWS_Hold.Checked Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._50
                    Else
                        tempform.AdvTree4.Nodes(i).EnsureVisible()
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._16
                    End If
                    tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Enabled"
                    tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch"
                    tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                End If
                'Lid
                i += 1
                tempform.AdvTree4.Nodes(i).Visible = True
                ' Row 142 uses bit 64 of SWS_status(19).
                If SWS_status(19) And 64 Then
                    If tempform.But_SWS_Hold.Checked Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "Initialized"
                    ElseIf tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch" Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._10
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "PASS"
                    ElseIf tempform.AdvTree4.Nodes(i).Cells(3).Text = "---" Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                    End If
                    tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Released"
                    tempform.AdvTree4.Nodes(i).Cells(2).Text = "---"
                Else 'Switch Enabled
                    If tempform.But_SWS_Hold.Checked Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._50
                    Else
                        tempform.AdvTree4.Nodes(i).EnsureVisible()
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._16
                    End If
                    tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Enabled"
                    tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch"
                    tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                End If
                'EOL #1
                i += 1
                tempform.AdvTree4.Nodes(i).Visible = True
                ' Row 143 uses bit 4 of SWS_status(19).
                If SWS_status(19) And 4 Then
                    If tempform.But_SWS_Hold.Checked Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "Initialized"
                    ElseIf tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch" Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._10
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "PASS"
                    ElseIf tempform.AdvTree4.Nodes(i).Cells(3).Text = "---" Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                    End If
                    tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Released"
                    tempform.AdvTree4.Nodes(i).Cells(2).Text = "---"
                Else 'Switch Enabled
                    If tempform.But_SWS_Hold.Checked Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._50
                    Else
                        tempform.AdvTree4.Nodes(i).EnsureVisible()
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._16
                    End If
                    tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Enabled"
                    tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch"
                    tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                End If
                'EOL #2
                i += 1
                tempform.AdvTree4.Nodes(i).Visible = True
                ' Row 144 uses bit 4 of SWS_status(20).
                If SWS_status(20) And 4 Then
                    If tempform.But_SWS_Hold.Checked Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "Initialized"
                    ElseIf tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch" Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._10
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "PASS"
                    ElseIf tempform.AdvTree4.Nodes(i).Cells(3).Text = "---" Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                    End If
                    tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Released"
                    tempform.AdvTree4.Nodes(i).Cells(2).Text = "---"
                Else 'Switch Enabled
                    If tempform.But_SWS_Hold.Checked Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._50
                    Else
                        tempform.AdvTree4.Nodes(i).EnsureVisible()
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._16
                    End If
                    tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Enabled"
                    tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch"
                    tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                End If
                'Cabinet Main Power Supply
                i += 1
                tempform.AdvTree4.Nodes(i).Visible = True
                ' Row 145 uses bit 128 of SWS_status(21).
                If SWS_status(21) And 128 Then
                    If tempform.But_SWS_Hold.Checked Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "Initialized"
                    ElseIf tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch" Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._10
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "PASS"
                    ElseIf tempform.AdvTree4.Nodes(i).Cells(3).Text = "---" Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                    End If
                    tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Released"
                    tempform.AdvTree4.Nodes(i).Cells(2).Text = "---"
                Else 'Switch Enabled
                    If tempform.But_SWS_Hold.Checked Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._50
                    Else
                        tempform.AdvTree4.Nodes(i).EnsureVisible()
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._16
                    End If
                    tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Enabled"
                    tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch"
                    tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                End If
                'Battery Disconnect
                i += 1
                tempform.AdvTree4.Nodes(i).Visible = True
                ' Row 146 uses bit 4 of SWS_status(22).
                If SWS_status(22) And 4 Then
                    If tempform.But_SWS_Hold.Checked Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "Initialized"
                    ElseIf tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch" Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._10
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "PASS"
                    ElseIf tempform.AdvTree4.Nodes(i).Cells(3).Text = "---" Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._7
                        tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                    End If
                    tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Released"
                    tempform.AdvTree4.Nodes(i).Cells(2).Text = "---"
                Else 'Switch Enabled
                    If tempform.But_SWS_Hold.Checked Then
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._50
                    Else
                        tempform.AdvTree4.Nodes(i).EnsureVisible()
                        tempform.AdvTree4.Nodes(i).Image = My.Resources._16
                    End If
                    tempform.AdvTree4.Nodes(i).Cells(1).Text = "Switch Enabled"
                    tempform.AdvTree4.Nodes(i).Cells(2).Text = "Release Switch"
                    tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                End If
                'NPW tamper
                i += 1
            Else
                ' Disconnected: rows 0-146 are made visible, including zone rows hidden while
                ' connected, and reset to offline. Clearing cells 2 and 3 discards all PASS
                ' results, so tests restart after reconnecting.
                i = 0
                Do Until i = 147
                    tempform.AdvTree4.Nodes(i).Visible = True
                    tempform.AdvTree4.Nodes(i).Image = My.Resources._56
                    tempform.AdvTree4.Nodes(i).Cells(1).Text = MyRS.GetString("Z_Offline")
                    tempform.AdvTree4.Nodes(i).Cells(2).Text = "---"
                    tempform.AdvTree4.Nodes(i).Cells(3).Text = "---"
                    i += 1
                Loop
            End If
            ' Closes the BeginUpdate above for both the connected and the disconnected branch.
            tempform.AdvTree4.EndUpdate()
        End If
    End Sub

End Class
