' Copies values from the shared SYSCONFIG byte array into the controls of whichever TabControl1
' tab is selected, reading SYSCONFIG without writing it. Text is stored as fixed runs of bytes
' turned into characters with Chr. Options are single bits tested with a bitwise And. Output and
' channel maps are bit masks read from bit value 1 upward across consecutive bytes. Selection
' values held outside this method (Inputnum, DVAnum, Zonestr, Inputstr, DVAstr, Faultstr, ACOnum,
' BVRADR_ACO, VOLnum, Groupnum) pick which record is shown and must be set before the call. Some
' tabs hand further work to updateVAIndications, getbutname, update_channel_mode and
' update_zone_selects.
Partial Public Class mdi_Config
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes only the tab that is currently selected, so it has to run again after the selected
    ''' tab, a selection value or SYSCONFIG changes. Apart from the helper calls, its effects are on
    ''' control properties and on the lists it clears and refills.
    ''' </summary>
    Public Sub screenupdate()

        ' With On Error Resume Next, a statement that throws is skipped and execution carries on
        ' with the next one, so the rest of the tab is still filled in. Examples are a SYSCONFIG
        ' index past the end of the array or a SelectedIndex outside a combo box's item range.
        On Error Resume Next

        Dim count As Integer
        Dim count2 As Integer
        ' Despite its name, this holds the single-bit mask being tested (1, 2, 4 up to 128) in the
        ' bit-mask loops.
        Dim lv_lngth As Integer
        ' Byte index into SYSCONFIG for the auxiliary mask, starting at 73; as a Byte it cannot go
        ' past 255.
        Dim Dytxt As Byte
        ' Count of rows added so far to the current "on" list; used as the index of the row just
        ' added so sub-items can be attached to it.
        Dim lv_looper As Integer
        ' Count of rows added to the current "off" list; in the group tab it first holds the SRC
        ' address.
        Dim Dtrk As Integer
        ' Base index of the F-key records.
        Dim tmpDP1 As Long
        ' Running SYSCONFIG index reused by every tab; in the auxiliary tab it is the loop's
        ' channel number instead.
        Dim Txtboxnum As Integer
        Dim namestr As String
        Dim itemlabel As String
        ' Holds the fault descriptor number in the descriptor tab and the configured ACO port
        ' count in the output mapping tab.
        Dim faultval As Integer

        ' Each case refreshes one tab; cases 0, 9 and 10 do nothing here.
        Select Case TabControl1.SelectedTabIndex

            Case 0 'System Identity screen, values are updated a sys con load and when the title bar is clicked

            Case 1 'System Information screen

                'update the install data screen
                txt_install.Text = ""
                ' Bytes 0 to 15 become 16 characters, one Chr per byte. A zero byte is added as a
                ' null character rather than ending the text.
                For count = 0 To 15
                    txt_install.Text = txt_install.Text + Chr(SYSCONFIG(count))
                Next
                'other info
                txt_otherinfo.Text = ""
                ' Bytes 16 to 63 give the next 48 characters in the same way.
                For count = 16 To 63
                    txt_otherinfo.Text = txt_otherinfo.Text + Chr(SYSCONFIG(count))
                Next

            Case 2 'Hardware configuration for both single and dual channel hardware systems

                'disable the dual channels box
                CBX_dualChannels.Enabled = False
                ' Both controls are disabled first so that only hardware types 2 and 3 below turn
                ' them back on; types 0, 1 and any other value leave them off.
                LabelX102.Enabled = False

                'load ip address
                IntIp_ID.Text = SYSCONFIG(64)
                'type location
                Select Case SYSCONFIG(65)
                    ' Type 0: addresses below 9 get an "a" suffix, and from address 5 up the
                    ' second label adds 4. Address 3 shows "3a", "3 (FM 3)" and channel 3. Address
                    ' 6 shows "6a", "10 (PM 2)" and channel 10. Address 10 shows "10", "14 (PM 6)"
                    ' and channel 14. In VB, & binds looser than + and -, so the sums are done
                    ' before the strings are joined.
                    Case 0 ' single channel
                        'update the number based on its address
                        If SYSCONFIG(64) < 9 Then
                            lblIPnumD2M.Text = SYSCONFIG(64) & "a"
                        Else
                            lblIPnumD2M.Text = SYSCONFIG(64)
                        End If

                        If SYSCONFIG(64) < 5 Then
                            lblIPnumBVR20.Text = SYSCONFIG(64) & " (FM " & SYSCONFIG(64) & ")"
                        Else
                            lblIPnumBVR20.Text = SYSCONFIG(64) + 4 & " (PM " & SYSCONFIG(64) - 4 & ")"
                        End If

                        If SYSCONFIG(64) < 5 Then
                            lblIPchannel.Text = SYSCONFIG(64)
                        Else
                            lblIPchannel.Text = SYSCONFIG(64) + 4
                        End If

                    ' Type 1: addresses 1 to 4 keep "a", 5 to 8 fold back by 4 with a "b" suffix,
                    ' and 9 and up show the plain number. Address 6 shows "2b" and "2 (PM 2)";
                    ' address 10 shows "10" and "10 (PM 2)". The channel label is the address
                    ' unchanged.
                    Case 1 ' BVRD2M
                        'update the number based on its address
                        If SYSCONFIG(64) < 5 Then
                            lblIPnumD2M.Text = SYSCONFIG(64) & "a"
                        ElseIf SYSCONFIG(64) < 9 Then
                            lblIPnumD2M.Text = SYSCONFIG(64) - 4 & "b"
                        Else
                            lblIPnumD2M.Text = SYSCONFIG(64)
                        End If

                        If SYSCONFIG(64) < 5 Then
                            lblIPnumBVR20.Text = SYSCONFIG(64) & " (FM " & SYSCONFIG(64) & ")"
                        ElseIf SYSCONFIG(64) < 9 Then
                            lblIPnumBVR20.Text = SYSCONFIG(64) - 4 & " (PM " & SYSCONFIG(64) - 4 & ")"
                        Else
                            lblIPnumBVR20.Text = SYSCONFIG(64) & " (PM " & SYSCONFIG(64) - 8 & ")"
                        End If

                        lblIPchannel.Text = SYSCONFIG(64)

                    ' Types 2 and 3 move the split point with byte 90: the threshold is byte90 * 8
                    ' + 9. With byte90 = 1 the threshold is 17, so address 5 shows "5a" and
                    ' channel 5 * 2 - 1 = 9. Address 20 shows "20" and channel 20 + (1 + 1) * 8 =
                    ' 36. The second label is always "-" for these types.
                    Case 2, 3   'BVRD2M + EXTENDERS
                        'update the number based on its address
                        'd2m's
                        If SYSCONFIG(64) < (SYSCONFIG(90) * 8) + 9 Then
                            lblIPnumD2M.Text = SYSCONFIG(64) & "a"
                        Else
                            lblIPnumD2M.Text = SYSCONFIG(64)
                        End If
                        'bvr20's
                        lblIPnumBVR20.Text = "-"

                        If SYSCONFIG(64) < (SYSCONFIG(90) * 8) + 9 Then
                            lblIPchannel.Text = (SYSCONFIG(64) * 2) - 1
                        Else
                            lblIPchannel.Text = SYSCONFIG(64) + ((SYSCONFIG(90) + 1) * 8)
                        End If
                        'allow the dual channels box to be used
                        CBX_dualChannels.Enabled = True
                        LabelX102.Enabled = True

                End Select

                'load DVA hold time
                Dim tmpDVAtime As Integer
                ' The hold count is a 16-bit value with the low byte at 100 and the high byte at
                ' 101. Stored bytes 104 and 1 give 104 + 256 = 360, which the select below shows
                ' as "3 mins".
                tmpDVAtime = (SYSCONFIG(100) + (SYSCONFIG(101) * 256))

                ' Re-enabled on every refresh so that only the lowest band disables it. The
                ' Checked = False set in that band is then overwritten by bit value 8 of byte 102
                ' further down, while Enabled = False stays.
                EnableTimerRestarts.Enabled = True
                ' Each displayed minute covers 120 counts, and the value is rounded down, so 239
                ' shows "1 min" and 240 shows "2 mins". Values of 7320 and up show "None", and
                ' that branch leaves the restart box alone.
                Select Case tmpDVAtime

                    ' Cases are tested in order, so each Case Is < N only sees values from the
                    ' previous limit up to N - 1.
                    Case Is < 120
                        DVAHoldTime.Text = "None"
                        EnableTimerRestarts.Checked = False
                        EnableTimerRestarts.Enabled = False
                    Case Is < 240
                        DVAHoldTime.Text = "1 min"
                    Case Is < 360
                        DVAHoldTime.Text = "2 mins"
                    Case Is < 480
                        DVAHoldTime.Text = "3 mins"
                    Case Is < 600
                        DVAHoldTime.Text = "4 mins"
                    Case Is < 720
                        DVAHoldTime.Text = "5 mins"
                    Case Is < 840
                        DVAHoldTime.Text = "6 mins"
                    Case Is < 960
                        DVAHoldTime.Text = "7 mins"
                    Case Is < 1080
                        DVAHoldTime.Text = "8 mins"
                    Case Is < 1200
                        DVAHoldTime.Text = "9 mins"
                    Case Is < 1320
                        DVAHoldTime.Text = "10 mins"
                    Case Is < 1440
                        DVAHoldTime.Text = "11 mins"
                    Case Is < 1560
                        DVAHoldTime.Text = "12 mins"
                    Case Is < 1680
                        DVAHoldTime.Text = "13 mins"
                    Case Is < 1800
                        DVAHoldTime.Text = "14 mins"
                    Case Is < 1920
                        DVAHoldTime.Text = "15 mins"
                    Case Is < 2040
                        DVAHoldTime.Text = "16 mins"
                    Case Is < 2160
                        DVAHoldTime.Text = "17 mins"
                    Case Is < 2280
                        DVAHoldTime.Text = "18 mins"
                    Case Is < 2400
                        DVAHoldTime.Text = "19 mins"
                    Case Is < 2520
                        DVAHoldTime.Text = "20 mins"
                    Case Is < 2640
                        DVAHoldTime.Text = "21 mins"
                    Case Is < 2760
                        DVAHoldTime.Text = "22 mins"
                    Case Is < 2880
                        DVAHoldTime.Text = "23 mins"
                    Case Is < 3000
                        DVAHoldTime.Text = "24 mins"
                    Case Is < 3120
                        DVAHoldTime.Text = "25 mins"
                    Case Is < 3240
                        DVAHoldTime.Text = "26 mins"
                    Case Is < 3360
                        DVAHoldTime.Text = "27 mins"
                    Case Is < 3480
                        DVAHoldTime.Text = "28 mins"
                    Case Is < 3600
                        DVAHoldTime.Text = "29 mins"
                    Case Is < 3720
                        DVAHoldTime.Text = "30 mins"
                    Case Is < 3840
                        DVAHoldTime.Text = "31 mins"
                    Case Is < 3960
                        DVAHoldTime.Text = "32 mins"
                    Case Is < 4080
                        DVAHoldTime.Text = "33 mins"
                    Case Is < 4200
                        DVAHoldTime.Text = "34 mins"
                    Case Is < 4320
                        DVAHoldTime.Text = "35 mins"
                    Case Is < 4440
                        DVAHoldTime.Text = "36 mins"
                    Case Is < 4560
                        DVAHoldTime.Text = "37 mins"
                    Case Is < 4680
                        DVAHoldTime.Text = "38 mins"
                    Case Is < 4800
                        DVAHoldTime.Text = "39 mins"
                    Case Is < 4920
                        DVAHoldTime.Text = "40 mins"
                    Case Is < 5040
                        DVAHoldTime.Text = "41 mins"
                    Case Is < 5160
                        DVAHoldTime.Text = "42 mins"
                    Case Is < 5280
                        DVAHoldTime.Text = "43 mins"
                    Case Is < 5400
                        DVAHoldTime.Text = "44 mins"
                    Case Is < 5520
                        DVAHoldTime.Text = "45 mins"
                    Case Is < 5640
                        DVAHoldTime.Text = "46 mins"
                    Case Is < 5760
                        DVAHoldTime.Text = "47 mins"
                    Case Is < 5880
                        DVAHoldTime.Text = "48 mins"
                    Case Is < 6000
                        DVAHoldTime.Text = "49 mins"
                    Case Is < 6120
                        DVAHoldTime.Text = "50 mins"
                    Case Is < 6240
                        DVAHoldTime.Text = "51 mins"
                    Case Is < 6360
                        DVAHoldTime.Text = "52 mins"
                    Case Is < 6480
                        DVAHoldTime.Text = "53 mins"
                    Case Is < 6600
                        DVAHoldTime.Text = "54 mins"
                    Case Is < 6720
                        DVAHoldTime.Text = "55 mins"
                    Case Is < 6840
                        DVAHoldTime.Text = "56 mins"
                    Case Is < 6960
                        DVAHoldTime.Text = "57 mins"
                    Case Is < 7080
                        DVAHoldTime.Text = "58 mins"
                    Case Is < 7200
                        DVAHoldTime.Text = "59 mins"
                    Case Is < 7320
                        DVAHoldTime.Text = "60 mins"
                    Case Else
                        DVAHoldTime.Text = "None"
                End Select

                ' Byte 102 holds the four flags read in this tab: bit values 1 (vaActiveBuzzer), 2
                ' (altSurvFault), 4 (disablePTTLevel1) and 8 (EnableTimerRestarts). The bitwise
                ' And gives a nonzero number when the bit is set, which VB converts to True.
                If SYSCONFIG(102) And 1 Then
                    vaActiveBuzzer.Checked = True
                Else
                    vaActiveBuzzer.Checked = False
                End If

                If SYSCONFIG(102) And 4 Then
                    disablePTTLevel1.Checked = True
                Else
                    disablePTTLevel1.Checked = False
                End If

                If SYSCONFIG(102) And 8 Then
                    EnableTimerRestarts.Checked = True
                Else
                    EnableTimerRestarts.Checked = False
                End If

                'Hardware identification
                IntIp_type.Value = SYSCONFIG(65)

                ' Byte 85 is a flag byte shared across tabs. Bit values 2, 4, 16, 32, 64 and 128
                ' drive controls here, while 1 and 8 are read in the output mapping tab.
                If SYSCONFIG(85) And 2 Then
                    CheckBoxX17.Checked = True
                Else
                    CheckBoxX17.Checked = False
                End If

                ' CheckBoxX17 can be edited only for hardware type 0; other types show the stored
                ' state with the box disabled.
                If SYSCONFIG(65) = 0 Then
                    CheckBoxX17.Enabled = True
                Else
                    CheckBoxX17.Enabled = False
                End If
                ' The byte value is used directly as the list index, so the list order must match
                ' the stored codes. A value outside the list throws, and On Error skips it,
                ' leaving the previous selection.
                CBX_baudrate.SelectedIndex = SYSCONFIG(66)
                ' Only the low two bits of byte 67 give the parity index (0 to 3); its bit values
                ' 4 to 128 are separate flags read below.
                CBX_parity.SelectedIndex = SYSCONFIG(67) And 3

                'zone counts
                If SYSCONFIG(89) = 0 Then
                    ' Stored counts are shown one lower, with 0 and 1 both landing on index 0; a
                    ' stored 3 selects index 2.
                    CBX_zoneCount.SelectedIndex = SYSCONFIG(89)
                Else
                    CBX_zoneCount.SelectedIndex = SYSCONFIG(89) - 1
                End If

                ' Byte 90 is the same value that sets the split point for hardware types 2 and 3
                ' above.
                CBX_dualChannels.SelectedIndex = SYSCONFIG(90)

                ' Byte 67 bit values 4, 8, 16 and 128 map to CheckBoxX6, CheckBoxX7, CheckBoxX1
                ' and CheckBoxX2; bit values 32 and 64 are read in the network section.
                If SYSCONFIG(67) And 4 Then
                    CheckBoxX6.Checked = True
                Else
                    CheckBoxX6.Checked = False

                End If

                If SYSCONFIG(67) And 8 Then
                    CheckBoxX7.Checked = True
                Else
                    CheckBoxX7.Checked = False
                End If

                If SYSCONFIG(67) And 16 Then
                    CheckBoxX1.Checked = True
                Else
                    CheckBoxX1.Checked = False
                End If

                If SYSCONFIG(67) And 128 Then
                    CheckBoxX2.Checked = True
                Else
                    CheckBoxX2.Checked = False
                End If

                If SYSCONFIG(85) And 4 Then
                    CheckBoxX18.Checked = True
                Else
                    CheckBoxX18.Checked = False
                End If

                If SYSCONFIG(85) And 16 Then
                    faultBitsEnable.Checked = True
                Else
                    faultBitsEnable.Checked = False
                End If

                'alt survlability enable
                If SYSCONFIG(102) And 2 Then
                    altSurvFault.Checked = True
                Else
                    altSurvFault.Checked = False

                End If


                If SYSCONFIG(85) And 32 Then
                    messageScrollDisable.Checked = True
                Else
                    messageScrollDisable.Checked = False
                End If

                ' This flag is inverted: a set bit value 64 leaves allCallEnable unchecked, and a
                ' clear bit checks it.
                If SYSCONFIG(85) And 64 Then
                    allCallEnable.Checked = False
                Else
                    allCallEnable.Checked = True
                End If


                'network setup
                Label45.Text = POLLtmr(SYSCONFIG(68)) & " Sec"
                ' Bytes 68 to 72 form the network setup; byte 68 goes through POLLtmr above
                ' instead of being shown directly.
                IntIp_MAXBVR.Value = SYSCONFIG(69)
                IntIp_SPKNOW.Text = SYSCONFIG(71)
                ' Byte 72 is multiplied by 0.5, so a stored 5 shows "2.5 Sec".
                Label60.Text = SYSCONFIG(72) * 0.5 & " Sec"
                ' Byte 70 is shown one higher, so a stored 0 shows 1.
                LabelX89.Text = SYSCONFIG(70) + 1

                IntegerInput1_LCD_Contrast.Value = SYSCONFIG(99)

                ' Bit value 32 of byte 67 sets CheckBoxX4, otherwise CheckBoxX3. Only Checked =
                ' True is written, to one of the pair, and neither box is cleared here.
                If SYSCONFIG(67) And 32 Then
                    CheckBoxX4.Checked = True
                Else
                    CheckBoxX3.Checked = True
                End If

                ' Inverted like allCallEnable: bit value 64 set means CheckBoxX5 unchecked.
                If SYSCONFIG(67) And 64 Then
                    CheckBoxX5.Checked = False
                Else
                    CheckBoxX5.Checked = True
                End If

                ' Byte 83 is shown as 10 minus the stored value in dB, with a minus sign added for
                ' values below 10. A stored 7 shows "-3dB" and 10 shows "0dB". A stored 12 shows
                ' "-2dB" because the subtraction is already negative and no sign is added.
                LabelX35.Text = (10 - SYSCONFIG(83)) & "dB"

                If SYSCONFIG(83) < 10 Then
                    LabelX35.Text = "-" & LabelX35.Text
                End If
                slr_SurvAtten.Value = SYSCONFIG(83)

                ' Here the minus sign is always prefixed. Since & binds looser than -, a stored 4
                ' gives "-" & 6 & "dB" = "-6dB".
                LabelX37.Text = "-" & 10 - SYSCONFIG(84) & "dB"
                slr_VoiceLvl1.Value = SYSCONFIG(84)
                'low cut filter
                If SYSCONFIG(85) And 128 Then
                    CheckBoxX8.Checked = True
                Else
                    CheckBoxX8.Checked = False
                End If

                ' Byte 86 is read bit by bit, values 1 through 128 in order, into CheckBoxX9
                ' through CheckBoxX16.
                If SYSCONFIG(86) And 1 Then
                    CheckBoxX9.Checked = True
                Else
                    CheckBoxX9.Checked = False
                End If

                If SYSCONFIG(86) And 2 Then
                    CheckBoxX10.Checked = True
                Else
                    CheckBoxX10.Checked = False
                End If

                If SYSCONFIG(86) And 4 Then
                    CheckBoxX11.Checked = True
                Else
                    CheckBoxX11.Checked = False
                End If

                If SYSCONFIG(86) And 8 Then
                    CheckBoxX12.Checked = True
                Else
                    CheckBoxX12.Checked = False
                End If

                If SYSCONFIG(86) And 16 Then
                    CheckBoxX13.Checked = True
                Else
                    CheckBoxX13.Checked = False
                End If

                If SYSCONFIG(86) And 32 Then
                    CheckBoxX14.Checked = True
                Else
                    CheckBoxX14.Checked = False
                End If

                If SYSCONFIG(86) And 64 Then
                    CheckBoxX15.Checked = True
                Else
                    CheckBoxX15.Checked = False
                End If

                If SYSCONFIG(86) And 128 Then
                    CheckBoxX16.Checked = True
                Else
                    CheckBoxX16.Checked = False
                End If

                'new code to handle new input button definitions
                LabelX44.Text = Inputnum 'update the button number

                ' Input names are 10-byte records starting at 2496, with record n at 2496 + (n -
                ' 1) * 10; Inputnum 3 reads bytes 2516 to 2525. There is room for 76 records, the
                ' count the auxiliary tab reads, ending just before the DVA names at 3256.
                Txtboxnum = Inputnum - 1
                Txtboxnum = Txtboxnum * 10
                Txtboxnum = Txtboxnum + 2496
                namestr = ""

                For count = 1 To 10
                    ' Each byte becomes one character, and all ten are kept, including any zero
                    ' bytes.
                    namestr = namestr & Chr(SYSCONFIG(Txtboxnum))
                    Txtboxnum = Txtboxnum + 1
                Next

                LabelX60.Text = namestr

                'update the button number associated to the input button setup
                Txtboxnum = Inputnum - 1
                ' Byte 3882 + Inputnum - 1 holds the button linked to this input, 1-based, with 0
                ' meaning none; Inputnum 3 reads byte 3884.
                Txtboxnum = Txtboxnum + 3882

                ' A zero link shows 0 together with the localized off text and an icon on the
                ' left.
                If SYSCONFIG(Txtboxnum) = 0 Then
                    LabelX46.Text = 0

                    LabelX51.Text = MyRS.GetString("Z_PseudoOFF")
                    LabelX51.Image = My.Resources.MIGUIImg_176
                    LabelX51.ImagePosition = DevComponents.DotNetBar.eImagePosition.Left


                Else
                    ' The icon is removed so one left from an earlier refresh of an unlinked input
                    ' does not stay next to a name.
                    LabelX51.Image = Nothing
                    LabelX46.Text = SYSCONFIG(Txtboxnum)
                    'update the button name, if any
                    Txtboxnum = SYSCONFIG(Txtboxnum) - 1
                    ' The linked number n is 1-based, so its name is record n - 1 in the same 2496
                    ' table; a link of 5 reads bytes 2536 to 2545.
                    Txtboxnum = Txtboxnum * 10
                    Txtboxnum = Txtboxnum + 2496

                    namestr = ""

                    For count = 1 To 10
                        namestr = namestr & Chr(SYSCONFIG(Txtboxnum))
                        Txtboxnum = Txtboxnum + 1
                    Next

                    LabelX51.Text = namestr
                End If

                'new code for DVA buttons
                LabelX58.Text = DVAnum 'update the button number
                ' DVA names are 10-byte records from 3256; DVAnum 2 reads bytes 3266 to 3275.
                ' There is room for 30 records before the fault names at 3556.
                Txtboxnum = DVAnum - 1
                Txtboxnum = Txtboxnum * 10
                Txtboxnum = Txtboxnum + 3256
                namestr = ""

                For count = 1 To 10
                    namestr = namestr & Chr(SYSCONFIG(Txtboxnum))
                    Txtboxnum = Txtboxnum + 1
                Next

                LabelX59.Text = namestr

                'update the button number associated to the input button setup
                Txtboxnum = DVAnum + 79
                ' The two additions give 3961 + DVAnum, placing DVA links right after the slot
                ' input 80 would use; DVAnum 1 reads byte 3962.
                Txtboxnum = Txtboxnum + 3882

                If SYSCONFIG(Txtboxnum) = 0 Then
                    LabelX56.Text = 0

                    LabelX53.Text = MyRS.GetString("Z_PseudoOFF")
                    LabelX53.Image = My.Resources.MIGUIImg_176
                    LabelX53.ImagePosition = DevComponents.DotNetBar.eImagePosition.Left

                Else
                    LabelX53.Image = Nothing
                    ' Nonzero DVA link values carry an offset of 80. A stored 82 shows 2, and 82 -
                    ' 1 - 80 = 1 selects the name at 3256 + 10 = 3266.
                    LabelX56.Text = SYSCONFIG(Txtboxnum) - 80
                    'update the button name, if any
                    Txtboxnum = SYSCONFIG(Txtboxnum) - 1
                    Txtboxnum = Txtboxnum - 80
                    Txtboxnum = Txtboxnum * 10
                    Txtboxnum = Txtboxnum + 3256

                    namestr = ""

                    For count = 1 To 10
                        namestr = namestr & Chr(SYSCONFIG(Txtboxnum))
                        Txtboxnum = Txtboxnum + 1
                    Next

                    LabelX53.Text = namestr
                End If

                ' The VA indications are refreshed only while TabControl4's fifth tab (index 4) is
                ' showing.
                If TabControl4.SelectedTabIndex = 4 Then
                    updateVAIndications()
                End If

            Case 3 'Button Descriptors


                ' Button names are 10-byte records from 1216; 128 of them fill the space up to the
                ' input names at 2496, and the group tab reads all 128.
                Txtboxnum = Zonestr
                Label53.Text = MyRS.GetString("Z_ButtonStr") & " " & Txtboxnum
                namestr = "" 'clear variable
                Txtboxnum = 1216

                ' The loop adds 10 once per earlier record, the same as 1216 + (Zonestr - 1) * 10,
                ' so Zonestr 4 starts at 1246. With Zonestr 1 or less the loop body never runs and
                ' record 1 is shown.
                For count = 1 To (Zonestr - 1)
                    Txtboxnum = Txtboxnum + 10
                Next

                For count = 0 To 9
                    namestr = namestr & Chr(SYSCONFIG(Txtboxnum))
                    Txtboxnum = Txtboxnum + 1
                Next

                TextBox1.Text = namestr

                ' But_LDDIPnames is usable only for hardware types 0 and 1.
                If SYSCONFIG(65) < 2 Then
                    But_LDDIPnames.Enabled = True
                Else
                    But_LDDIPnames.Enabled = False
                End If

                Label55.Text = MyRS.GetString("Z_ChlStr") & " " & Inputstr 'update the button number
                namestr = "" 'clear variable
                ' Same input-name table as the hardware tab, indexed here by Inputstr rather than
                ' Inputnum.
                Txtboxnum = 2496

                For count = 1 To (Inputstr - 1)
                    Txtboxnum = Txtboxnum + 10
                Next

                For count = 0 To 9
                    namestr = namestr & Chr(SYSCONFIG(Txtboxnum))
                    Txtboxnum = Txtboxnum + 1
                Next

                TextBox2.Text = namestr

                'update the DVA channel
                Txtboxnum = DVAstr
                ' The DVA number appears twice, once after each localized caption.
                Label57.Text = MyRS.GetString("Z_DVAStr") & " " & Txtboxnum & " (" & MyRS.GetString("Z_Message") & " " & Txtboxnum & ")"

                namestr = "" 'clear variable
                ' Same DVA-name table as the hardware tab, indexed by DVAstr.
                Txtboxnum = 3256

                For count = 1 To (DVAstr - 1)
                    Txtboxnum = Txtboxnum + 10
                Next

                For count = 0 To 9
                    namestr = namestr & Chr(SYSCONFIG(Txtboxnum))
                    Txtboxnum = Txtboxnum + 1
                Next

                TextBox3.Text = namestr


                'new code for fault descriptor names
                faultval = Faultstr
                ' Faultstr 1 to 9 picks a localized caption; any other value leaves Label59 as it
                ' was.
                Select Case faultval
                    Case 1
                        Label59.Text = MyRS.GetString("Z_Faultstr_1")
                    Case 2
                        Label59.Text = MyRS.GetString("Z_Faultstr_2")
                    Case 3
                        Label59.Text = MyRS.GetString("Z_Faultstr_3")
                    Case 4
                        Label59.Text = MyRS.GetString("Z_Faultstr_4")
                    Case 5
                        Label59.Text = MyRS.GetString("Z_Faultstr_5")
                    Case 6
                        Label59.Text = MyRS.GetString("Z_Faultstr_6")
                    Case 7
                        Label59.Text = MyRS.GetString("Z_Faultstr_7")
                    Case 8
                        Label59.Text = MyRS.GetString("Z_Faultstr_8")
                    Case 9
                        Label59.Text = MyRS.GetString("Z_Faultstr_9")
                End Select

                namestr = "" 'clear variable
                ' Fault names are 10-byte records from 3556; record 9 sits at 3636 to 3645, right
                ' before the group records at 3646.
                Txtboxnum = 3556

                For count = 1 To (Faultstr - 1)
                    Txtboxnum = Txtboxnum + 10
                Next

                For count = 0 To 9
                    namestr = namestr & Chr(SYSCONFIG(Txtboxnum))
                    Txtboxnum = Txtboxnum + 1
                Next

                TextBox4.Text = namestr


            Case 4 'Auxiliary Configuration

                ' Both lists are emptied first because rows are addressed below by position
                ' counters that start at 0.
                LV_Aux.Items.Clear()
                LV_Aux_Off.Items.Clear()

                'mask check

                lv_looper = 0 'clear the counter --on register
                ' The 76 auxiliary bits are read from byte 73 upward, starting at bit value 1.
                ' Channels 1 to 8 come from byte 73, and channels 73 to 76 come from the low four
                ' bits of byte 82.
                Dtrk = 0 'clear the counter --off register
                Dytxt = 73
                lv_lngth = 1

                For Txtboxnum = 1 To 76
                    itemlabel = Txtboxnum

                    ' Channels 1 to 16 are shown as pairs. Odd n becomes (n + 1) / 2 with "a", and
                    ' even n becomes n / 2 with "b", so 5 shows "3a" and 6 shows "3b". From 17 up
                    ' the label is n - 8, so 17 shows "9". The real channel number goes into the
                    ' first sub-item.
                    If Val(itemlabel) < 17 Then
                        If Txtboxnum And 1 Then
                            'odd
                            itemlabel = Val(itemlabel) + 1
                            ' itemlabel is a String, so each step passes through Val: for 5 the
                            ' steps give "6", then 3, then "3a".
                            itemlabel = Val(itemlabel) / 2
                            itemlabel = itemlabel & "a"
                        Else
                            itemlabel = Val(itemlabel) / 2
                            itemlabel = itemlabel & "b"
                        End If
                    Else
                        itemlabel = Val(itemlabel) - 8
                    End If

                    ' A set bit puts the row in LV_Aux with image 5, and a clear bit puts it in
                    ' LV_Aux_Off with image 4. The matching counter is the index of the row just
                    ' added because both lists were cleared and only grow here.
                    If SYSCONFIG(Dytxt) And lv_lngth Then
                        LV_Aux.Items.Add(itemlabel, 5)
                        LV_Aux.Items.Item(lv_looper).SubItems.Add(Txtboxnum) 'assign the channel number
                    Else
                        LV_Aux_Off.Items.Add(itemlabel, 4)
                        LV_Aux_Off.Items.Item(Dtrk).SubItems.Add(Txtboxnum) 'assign the channel number
                    End If

                    'get the button name itself
                    namestr = ""
                    ' The name of channel n is read inline from the 2496 input-name table, bytes
                    ' 2496 + (n - 1) * 10 onward.
                    For count = 1 To 10
                        namestr = namestr & Chr(SYSCONFIG(2496 + ((Txtboxnum - 1) * 10) + (count - 1)))

                    Next

                    ' The same bit test repeats so the name goes to the row just added in the same
                    ' list.
                    If SYSCONFIG(Dytxt) And lv_lngth Then
                        LV_Aux.Items.Item(lv_looper).SubItems.Add(namestr)

                        ' For hardware types 0 and 1, channels 17 to 20 get one more column naming
                        ' the matching input in both BVRD2M and BVR20 numbering, from 8b down to
                        ' 5b.
                        If SYSCONFIG(65) < 2 Then
                            If Txtboxnum = 17 Then
                                LV_Aux.Items.Item(lv_looper).SubItems.Add(MyRS.GetString("Z_Input") & " 8b (BVRD2M), " & MyRS.GetString("Z_Input") & " 17 (BVR20)")
                            ElseIf Txtboxnum = 18 Then
                                LV_Aux.Items.Item(lv_looper).SubItems.Add(MyRS.GetString("Z_Input") & " 7b (BVRD2M), " & MyRS.GetString("Z_Input") & " 18 (BVR20)")
                            ElseIf Txtboxnum = 19 Then
                                LV_Aux.Items.Item(lv_looper).SubItems.Add(MyRS.GetString("Z_Input") & " 6b (BVRD2M), " & MyRS.GetString("Z_Input") & " 19 (BVR20)")
                            ElseIf Txtboxnum = 20 Then
                                LV_Aux.Items.Item(lv_looper).SubItems.Add(MyRS.GetString("Z_Input") & " 5b (BVRD2M), " & MyRS.GetString("Z_Input") & " 20 (BVR20)")
                            End If
                        End If
                        lv_looper = lv_looper + 1
                    Else 'off
                        LV_Aux_Off.Items.Item(Dtrk).SubItems.Add(namestr)
                        Dtrk = Dtrk + 1
                    End If

                    ' Doubling walks bit values 1 to 128; at 256 the next byte starts again at bit
                    ' value 1.
                    lv_lngth = lv_lngth * 2
                    If lv_lngth = 256 Then
                        Dytxt = Dytxt + 1
                        lv_lngth = 1
                    End If

                Next

                ' For hardware types 0 and 1 both lists are shown but disabled.
                If SYSCONFIG(65) < 2 Then
                    LV_Aux.Enabled = False
                    LV_Aux_Off.Enabled = False
                Else
                    LV_Aux.Enabled = True
                    LV_Aux_Off.Enabled = True
                End If

            ' Byte 85 bit value 1 decides whether the static lists are locked, and bit value 8
            ' decides whether the dynamic or the static view is shown. LV_aco is made visible in
            ' both cases.
            Case 5 'Output mapping for ACO/ASO/CSO/COS

                'if a dynamic ACO/ASO/CSO/COS assignment, otherwise, static assignment
                If SYSCONFIG(85) And 1 Then
                    'disable static assignments
                    CBX_disaco.Checked = True
                    LV_aco_Off.Enabled = False
                    LV_aco.Enabled = False
                    LV_aco.Visible = True
                Else
                    CBX_disaco.Checked = False
                    LV_aco_Off.Enabled = True
                    LV_aco.Enabled = True
                    LV_aco.Visible = True
                End If

                'set the aco base address location
                If SYSCONFIG(85) And 8 Then 'enable static/dynamic
                    ' With bit value 8 set, the dynamic view on TabControl7 tab 1 is shown and the
                    ' two buttons are set as an opposite pair.
                    ButtonX60.Checked = False
                    ButtonX61.Checked = True
                    TabControl7.SelectedTabIndex = 1

                    'ACO number display
                    LabelX90.Text = BVRADR_ACO
                    LabelX95.Text = ACOnum

                    'get the number of effective ports
                    faultval = SYSCONFIG(87)    'stores the configured ACO ports
                    ' Byte 87 gives the number of ports per address, and each address owns that
                    ' many bytes from 128, so a record starts at 128 + BVRADR_ACO * ports. With 4
                    ' ports, BVRADR_ACO 2 and ACOnum 3, the record starts at 136 and LabelX93
                    ' shows byte 138.
                    Txtboxnum = 128 + (BVRADR_ACO * faultval)
                    'updte the number of ports on the form
                    Txtboxnum = Txtboxnum + (ACOnum - 1)
                    LabelX93.Text = SYSCONFIG(Txtboxnum)

                    'clear the LV box
                    LV_Dyn_ACO.Items.Clear()

                    'update the register
                    Txtboxnum = 128 + (BVRADR_ACO * faultval)
                    ' Each port byte is checked, and only nonzero ones get a row showing the
                    ' 1-based port number and the byte value. lv_looper therefore falls behind
                    ' count when ports are skipped, and a port count of 0 adds no rows.
                    count = 0

                    lv_looper = 0


                    While count < faultval
                        If SYSCONFIG(Txtboxnum) > 0 Then
                            LV_Dyn_ACO.Items.Add("", 5)
                            LV_Dyn_ACO.Items.Item(lv_looper).SubItems.Add(count + 1)
                            LV_Dyn_ACO.Items.Item(lv_looper).SubItems.Add(SYSCONFIG(Txtboxnum))

                            ' Scrolls to the selected port's row, which happens only when that
                            ' port's byte is nonzero.
                            If ACOnum = count + 1 Then
                                LV_Dyn_ACO.EnsureVisible(lv_looper)
                            End If
                            lv_looper = lv_looper + 1

                        End If

                        Txtboxnum = Txtboxnum + 1
                        count = count + 1
                    End While

                Else
                    ButtonX60.Checked = True
                    ButtonX61.Checked = False
                    TabControl7.SelectedTabIndex = 0

                    'ACO number display
                    LabelX4.Text = ACOnum 'update the button number

                    'clear lvitems
                    LV_aco.Items.Clear()
                    LV_aco_Off.Items.Clear()

                    ' Static masks are 8-byte records from 128, the same start the dynamic view
                    ' uses; ACOnum 2 reads bytes 136 to 143. Only 60 bits are tested, so the top
                    ' four bits of the eighth byte are not shown.
                    Txtboxnum = 128 + ((ACOnum - 1) * 8)
                    lv_lngth = 1

                    'check all the bits in the ACO bit mask
                    For count = 1 To 60
                        namestr = "Output " & count
                        If SYSCONFIG(Txtboxnum) And lv_lngth Then
                            LV_aco.Items.Add(namestr, 5)
                        Else
                            LV_aco_Off.Items.Add(namestr, 4)
                        End If

                        lv_lngth = lv_lngth * 2
                        If lv_lngth = 256 Then
                            Txtboxnum = Txtboxnum + 1
                            lv_lngth = 1
                        End If
                    Next
                End If

            Case 6 'Output mapping for VOL
                ' The label shows VOLnum offset by 70.
                LabelX16.Text = VOLnum + 70 'update the button number
                'clear lvitems
                LV_vol.Items.Clear()
                LV_vol_Off.Items.Clear()

                ' VOL masks are 8-byte records from 1088, read like the static ACO masks: 60 bits,
                ' bit value 1 first. VOLnum 2 reads bytes 1096 to 1103.
                Txtboxnum = 1088 + ((VOLnum - 1) * 8)
                lv_lngth = 1

                'check all the bits in the VOL bit mask
                For count = 1 To 60
                    namestr = "Output " & count
                    If SYSCONFIG(Txtboxnum) And lv_lngth Then
                        LV_vol.Items.Add(namestr, 5)
                    Else
                        LV_vol_Off.Items.Add(namestr, 4)
                    End If

                    lv_lngth = lv_lngth * 2
                    If lv_lngth = 256 Then
                        Txtboxnum = Txtboxnum + 1
                        lv_lngth = 1
                    End If
                Next

            Case 7 'Output mapping for group config
                lbl_grpnum.Text = Groupnum 'update the button number

                ' Group records are 17 bytes from 3646: one SRC byte followed by a 16-byte mask of
                ' 128 bits. Groupnum 2 starts at 3663 with its mask at 3664 to 3679. Eight records
                ' fit before the F-key records at 3782.
                Txtboxnum = 3646 + ((Groupnum - 1) * 17)
                ' Dtrk briefly holds the SRC address for the label and getbutname before being
                ' reset to count off rows.
                Dtrk = SYSCONFIG(Txtboxnum)

                lbl_SRC.Text = Dtrk 'update the SRC address

                'place the SRC button name in the rear
                getbutname(lbl_SRCname, Dtrk)

                'clear lvitems
                LV_Grp.Items.Clear()
                LV_Grp_Off.Items.Clear()
                lv_looper = 0 'reg example as on
                Dtrk = 0 'reg example off
                Txtboxnum = Txtboxnum + 1 'find first group mapping byte
                lv_lngth = 1 'start at the first bit in the register

                ' Bit count + 1 of the mask marks button count + 1, whose name is record count of
                ' the 1216 button-name table.
                For count = 0 To 127
                    itemlabel = count + 1
                    If SYSCONFIG(Txtboxnum) And lv_lngth Then
                        LV_Grp.Items.Add(itemlabel, 5)
                    Else
                        LV_Grp_Off.Items.Add(itemlabel, 4)
                    End If
                    'get the button name
                    namestr = ""
                    For count2 = 0 To 9 '10 characters stored in rom
                        namestr = namestr & Chr(SYSCONFIG(1216 + ((count * 10) + count2)))
                    Next
                    'add name to list
                    If SYSCONFIG(Txtboxnum) And lv_lngth Then
                        ' The name goes to the row just added, using the counter of whichever list
                        ' received it.
                        LV_Grp.Items.Item(lv_looper).SubItems.Add(namestr)
                        lv_looper = lv_looper + 1 'inc counter
                    Else 'off
                        LV_Grp_Off.Items.Item(Dtrk).SubItems.Add(namestr)
                        Dtrk = Dtrk + 1 'inc counter
                    End If

                    lv_lngth = lv_lngth * 2 'increment to the next bit value
                    If lv_lngth >= 256 Then
                        Txtboxnum = Txtboxnum + 1 'inc to next byte
                        lv_lngth = 1 'set counter to first bit
                    End If
                Next

            Case 8 'Fkeys

                ' F-key records are 20 bytes from 3782, one per key for five keys, ending just
                ' before the link bytes at 3882. The first byte is the mode, 0 to 4. For mode 3
                ' the address of the next byte goes to update_channel_mode, and for mode 4 the
                ' address two bytes in goes to update_zone_selects.
                tmpDP1 = 3782

                ' Only one key is refreshed: the first of FKey1 to FKey4 that is expanded, or
                ' FKey5 when none of them is. A mode outside 0 to 4 changes neither the option
                ' buttons nor TabControl2.
                If FKey1.Expanded = True Then
                    Select Case SYSCONFIG(tmpDP1)
                        Case 0
                            F1_OFF.Checked = True
                            F1_SALL.Checked = False
                            F1_DSALL.Checked = False
                            F1_CHLMODE.Checked = False
                            F1_GRPMODE.Checked = False
                            ' The five option buttons are set as a group with one True, and
                            ' TabControl2 moves to the tab whose index equals the mode.
                            TabControl2.SelectedTabIndex = 0
                        Case 1
                            F1_OFF.Checked = False
                            F1_SALL.Checked = True
                            F1_DSALL.Checked = False
                            F1_CHLMODE.Checked = False
                            F1_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 1
                        Case 2
                            F1_OFF.Checked = False
                            F1_SALL.Checked = False
                            F1_DSALL.Checked = True
                            F1_CHLMODE.Checked = False
                            F1_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 2
                        Case 3
                            F1_OFF.Checked = False
                            F1_SALL.Checked = False
                            F1_DSALL.Checked = False
                            F1_CHLMODE.Checked = True
                            F1_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 3
                            update_channel_mode(tmpDP1 + 1)
                        Case 4
                            F1_OFF.Checked = False
                            F1_SALL.Checked = False
                            F1_DSALL.Checked = False
                            F1_CHLMODE.Checked = False
                            F1_GRPMODE.Checked = True
                            TabControl2.SelectedTabIndex = 4
                            update_zone_selects(tmpDP1 + 2)
                    End Select

                ElseIf FKey2.Expanded = True Then
                    ' FKey2's record is 20 bytes further on, starting at 3802.
                    Select Case SYSCONFIG(tmpDP1 + 20)
                        Case 0
                            F2_OFF.Checked = True
                            F2_SALL.Checked = False
                            F2_DSALL.Checked = False
                            F2_CHLMODE.Checked = False
                            F2_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 0
                        Case 1
                            F2_OFF.Checked = False
                            F2_SALL.Checked = True
                            F2_DSALL.Checked = False
                            F2_CHLMODE.Checked = False
                            F2_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 1
                        Case 2
                            F2_OFF.Checked = False
                            F2_SALL.Checked = False
                            F2_DSALL.Checked = True
                            F2_CHLMODE.Checked = False
                            F2_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 2
                        Case 3
                            F2_OFF.Checked = False
                            F2_SALL.Checked = False
                            F2_DSALL.Checked = False
                            F2_CHLMODE.Checked = True
                            F2_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 3
                            update_channel_mode(tmpDP1 + 21)
                        Case 4
                            F2_OFF.Checked = False
                            F2_SALL.Checked = False
                            F2_DSALL.Checked = False
                            F2_CHLMODE.Checked = False
                            F2_GRPMODE.Checked = True
                            TabControl2.SelectedTabIndex = 4
                            update_zone_selects(tmpDP1 + 22)
                    End Select

                ElseIf FKey3.Expanded = True Then
                    ' FKey3's record starts at 3822.
                    Select Case SYSCONFIG(tmpDP1 + 40)
                        Case 0
                            F3_OFF.Checked = True
                            F3_SALL.Checked = False
                            F3_DSALL.Checked = False
                            F3_CHLMODE.Checked = False
                            F3_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 0
                        Case 1
                            F3_OFF.Checked = False
                            F3_SALL.Checked = True
                            F3_DSALL.Checked = False
                            F3_CHLMODE.Checked = False
                            F3_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 1
                        Case 2
                            F3_OFF.Checked = False
                            F3_SALL.Checked = False
                            F3_DSALL.Checked = True
                            F3_CHLMODE.Checked = False
                            F3_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 2
                        Case 3
                            F3_OFF.Checked = False
                            F3_SALL.Checked = False
                            F3_DSALL.Checked = False
                            F3_CHLMODE.Checked = True
                            F3_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 3
                            update_channel_mode(tmpDP1 + 41)
                        Case 4
                            F3_OFF.Checked = False
                            F3_SALL.Checked = False
                            F3_DSALL.Checked = False
                            F3_CHLMODE.Checked = False
                            F3_GRPMODE.Checked = True
                            TabControl2.SelectedTabIndex = 4
                            update_zone_selects(tmpDP1 + 42)
                    End Select

                ElseIf FKey4.Expanded = True Then
                    ' FKey4's record starts at 3842.
                    Select Case SYSCONFIG(tmpDP1 + 60)
                        Case 0
                            F4_OFF.Checked = True
                            F4_SALL.Checked = False
                            F4_DSALL.Checked = False
                            F4_CHLMODE.Checked = False
                            F4_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 0
                        Case 1
                            F4_OFF.Checked = False
                            F4_SALL.Checked = True
                            F4_DSALL.Checked = False
                            F4_CHLMODE.Checked = False
                            F4_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 1
                        Case 2
                            F4_OFF.Checked = False
                            F4_SALL.Checked = False
                            F4_DSALL.Checked = True
                            F4_CHLMODE.Checked = False
                            F4_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 2
                        Case 3
                            F4_OFF.Checked = False
                            F4_SALL.Checked = False
                            F4_DSALL.Checked = False
                            F4_CHLMODE.Checked = True
                            F4_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 3
                            update_channel_mode(tmpDP1 + 61)
                        Case 4
                            F4_OFF.Checked = False
                            F4_SALL.Checked = False
                            F4_DSALL.Checked = False
                            F4_CHLMODE.Checked = False
                            F4_GRPMODE.Checked = True
                            TabControl2.SelectedTabIndex = 4
                            update_zone_selects(tmpDP1 + 62)
                    End Select
                Else
                    ' FKey5's record starts at 3862 and is read whenever FKey1 to FKey4 are all
                    ' collapsed.
                    Select Case SYSCONFIG(tmpDP1 + 80)
                        Case 0
                            F5_OFF.Checked = True
                            F5_SALL.Checked = False
                            F5_DSALL.Checked = False
                            F5_CHLMODE.Checked = False
                            F5_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 0
                        Case 1
                            F5_OFF.Checked = False
                            F5_SALL.Checked = True
                            F5_DSALL.Checked = False
                            F5_CHLMODE.Checked = False
                            F5_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 1
                        Case 2
                            F5_OFF.Checked = False
                            F5_SALL.Checked = False
                            F5_DSALL.Checked = True
                            F5_CHLMODE.Checked = False
                            F5_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 2
                        Case 3
                            F5_OFF.Checked = False
                            F5_SALL.Checked = False
                            F5_DSALL.Checked = False
                            F5_CHLMODE.Checked = True
                            F5_GRPMODE.Checked = False
                            TabControl2.SelectedTabIndex = 3
                            update_channel_mode(tmpDP1 + 81)
                        Case 4
                            F5_OFF.Checked = False
                            F5_SALL.Checked = False
                            F5_DSALL.Checked = False
                            F5_CHLMODE.Checked = False
                            F5_GRPMODE.Checked = True
                            TabControl2.SelectedTabIndex = 4
                            update_zone_selects(tmpDP1 + 82)
                    End Select
                End If

            Case 9 'Live view

            Case 10 'Test page

        End Select

    End Sub
End Class
