' Handles events on the configuration form that edit the shared SYSCONFIG byte array and run an
' RS485 test responder over a serial port. A hold-time combo box stores a seconds count as two
' bytes, checkbox clicks toggle flag bits, and function-key buttons set a per-key mode byte and
' clear that key's assignments. Drag and drop between list views sets or clears channel bits in
' the block of whichever key panel is expanded. The RS485 path is timer driven: tmrRS485 parses
' the text in rxbuf into RXDATA, answers through TXDATA on RS485_comms and restarts RS485timeout,
' whose tick reports a failure when no valid packet arrives in time.
Imports System.IO.Ports
Imports System
Imports System.Threading
Imports System.Drawing
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Data.OleDb
Imports System.Data
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Partial Public Class mdi_Config
    Inherits System.Windows.Forms.Form

    'this subroutine reads the combolist controlling the delay between a DVA call to a zone and a poll by the touchscreen
    'and configures a restart timer, or not, depending on the delay.  DVA audio tends to be lost if polling occurs 
    'during a DVA call.
    Private Sub DVAHoldTime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DVAHoldTime.SelectedIndexChanged
        ' Each listed step adds 120 to secs, so "N mins" stores N × 120. Text that matches no Case
        ' leaves secs at its default of 0.
        Dim secs As Integer
        ' Enabled first so that moving away from "None" makes the restart option usable again;
        ' only the "None" case unchecks and disables it.
        EnableTimerRestarts.Enabled = True
        Select Case DVAHoldTime.Text
            Case "None"
                secs = 0 : EnableTimerRestarts.Checked = False : EnableTimerRestarts.Enabled = False
            Case "1 min"
                secs = 120
            Case "2 mins"
                secs = 240
            Case "3 mins"
                secs = 360
            Case "4 mins"
                secs = 480
            Case "5 mins"
                secs = 600
            Case "6 mins"
                secs = 720
            Case "7 mins"
                secs = 840
            Case "8 mins"
                secs = 960
            Case "9 mins"
                secs = 1080
            Case "10 mins"
                secs = 1200
            Case "11 mins"
                secs = 1320
            Case "12 mins"
                secs = 1440
            Case "13 mins"
                secs = 1560
            Case "14 mins"
                secs = 1680
            Case "15 mins"
                secs = 1800
            Case "16 mins"
                secs = 1920
            Case "17 mins"
                secs = 2040
            Case "18 mins"
                secs = 2160
            Case "19 mins"
                secs = 2280
            Case "20 mins"
                secs = 2400
            Case "21 mins"
                secs = 2520
            Case "22 mins"
                secs = 2640
            Case "23 mins"
                secs = 2760
            Case "24 mins"
                secs = 2880
            Case "25 mins"
                secs = 3000
            Case "26 mins"
                secs = 3120
            Case "27 mins"
                secs = 3240
            Case "28 mins"
                secs = 3360
            Case "29 mins"
                secs = 3480
            Case "30 mins"
                secs = 3600
            Case "31 mins"
                secs = 3720
            Case "32 mins"
                secs = 3840
            Case "33 mins"
                secs = 3960
            Case "34 mins"
                secs = 4080
            Case "35 mins"
                secs = 4200
            Case "36 mins"
                secs = 4320
            Case "37 mins"
                secs = 4440
            Case "38 mins"
                secs = 4560
            Case "39 mins"
                secs = 4680
            Case "40 mins"
                secs = 4800
            Case "41 mins"
                secs = 4920
            Case "42 mins"
                secs = 5040
            Case "43 mins"
                secs = 5160
            Case "44 mins"
                secs = 5280
            Case "45 mins"
                secs = 5400
            Case "46 mins"
                secs = 5520
            Case "47 mins"
                secs = 5640
            Case "48 mins"
                secs = 5760
            Case "49 mins"
                secs = 5880
            Case "50 mins"
                secs = 6000
            Case "51 mins"
                secs = 6120
            Case "52 mins"
                secs = 6240
            Case "53 mins"
                secs = 6360
            Case "54 mins"
                secs = 6480
            Case "55 mins"
                secs = 6600
            Case "56 mins"
                secs = 6720
            Case "57 mins"
                secs = 6840
            Case "58 mins"
                secs = 6960
            Case "59 mins"
                secs = 7080
            Case "60 mins"
                secs = 7200
        End Select
        ' Stored little-endian across two bytes, with the low byte here and the high byte next.
        ' For "5 mins", 600 Mod 256 = 88 and Int(600 / 256) = 2; the largest value, 7200, splits
        ' into 32 and 28.
        SYSCONFIG(100) = secs Mod 256
        SYSCONFIG(101) = Int(secs / 256)
    End Sub

    'this timeout event flags a failure if no RS485 comms is received
    Private Sub RS485timeout_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RS485timeout.Tick
        ' Runs only when RS485timeout has not been restarted by a reply in tmrRS485_Tick, so FAIL
        ' means no packet with a good checksum arrived within one interval.
        RS485result.Text = "FAIL"
        RS485result.ForeColor = Color.Red
        RS485_TB.Text = "RS485 communications has failed with the UUT, please investigate!"
        ' Prefixing "0" makes Val read an empty counter box as 0, so the first timeout shows 1.
        rxPacketTimeouts.Text = LTrim(RTrim(Str(Val("0" & rxPacketTimeouts.Text) + 1)))

    End Sub

    'this rs485 timer parses received RS485 packets and sends the reply
    Private Sub tmrRS485_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRS485.Tick
        Dim retval As Byte
        Dim ndx As Byte
        Dim [sbyte] As Byte
        Dim chksum As Byte

        ' Any runtime error during the parse, such as a bad conversion into a Byte, skips to the
        ' next statement instead of stopping the timer handler.
        On Error Resume Next
        If rxbuf = "" Then Exit Sub
        ' The counter advances only while rxbuf holds text, so parsing runs on every fourth such
        ' tick, which gives more of the packet time to arrive before it is scanned.
        RS485counter += 1
        If RS485counter = 4 Then
            RS485counter = 0
            ' RXDATA is rebuilt from the start of rxbuf on each pass, so text left over from an
            ' incomplete earlier pass is parsed again rather than appended to.
            Array.Clear(RXDATA, 0, 25)
            Dim ptr As Integer = 1
            Dim idx As Byte
            idx = 0
            hdrfnd = False
            Do While ptr <= Len(rxbuf)
                Dim hc As String = ""
                ' Tokens are separated by single spaces. A token ends only where a space is found,
                ' and ptr then steps past that space.
                Do While Mid(rxbuf, ptr, 1) <> " "
                    hc = hc & Mid(rxbuf, ptr, 1)
                    ptr += 1
                Loop
                ptr += 1
                ' Each token is trimmed and read with Val; the "0" prefix turns an empty token
                ' into 0.
                [sbyte] = Val("0" & LTrim(RTrim(hc)))
                ' Header search: two consecutive 0x80 bytes mark a packet start. A lone 0x80 is
                ' held in RXDATA(0). If the next byte is also 0x80, the header is complete and
                ' data fill from index 2; otherwise RXDATA(0) is reset and the search goes on. For
                ' the tokens 5, 128, 7, 128, 128, the header is the fourth and fifth tokens.
                If hdrfnd = False Then
                    If RXDATA(0) <> &H80 Then
                        If [sbyte] = &H80 Then
                            RXDATA(0) = &H80
                        End If
                    Else
                        If [sbyte] = &H80 Then
                            RXDATA(1) = &H80
                            idx = 2
                            hdrfnd = True
                        Else
                            RXDATA(0) = &H0
                        End If
                    End If
                Else
                    ' After the header, bytes fill RXDATA(2) to RXDATA(24), giving a fixed 25-byte
                    ' packet.
                    RXDATA(idx) = [sbyte]
                    idx += 1
                    If idx = 25 Then Exit Do
                End If
            Loop

            If hdrfnd = True Then
                ' If a header was found but fewer than 25 bytes followed, the handler leaves rxbuf
                ' unchanged and tries again on a later parse pass, once more text has arrived.
                If idx = 25 Then
                    ' Drops the consumed packet text. Whatever follows is cleared, together with
                    ' the port's input buffer, at the end of this handler.
                    rxbuf = Mid(rxbuf, ptr, Len(rxbuf))
                Else
                    Exit Sub
                End If

                'we got full packet, now actually validate the checksum and send the return buffer
                chksum = 0
                ' The expected checksum is the XOR of bytes 2 to 23, compared with byte 24, which
                ' is where ndx stops; the two 0x80 header bytes are excluded. If byte 4 is 0x02
                ' and the rest of that range is zero, byte 24 must be 0x02.
                ndx = 2
                Do While ndx < 24
                    chksum = chksum Xor RXDATA(ndx)
                    ndx += 1
                Loop
                If chksum = RXDATA(ndx) Then
                    rxPacketsOK.Text = LTrim(RTrim(Str(Val("0" & rxPacketsOK.Text) + 1)))
                    Dim valstr As String = ""
                    valstr = "Received data" & vbCrLf
                    ' Builds a hex dump of the whole received packet for the text box.
                    ndx = 0
                    Do While ndx < 25
                        valstr = valstr & Hex(RXDATA(ndx)) & " "
                        ndx += 1
                    Loop
                    string485 = valstr

                    retval = 0

                    ' The reply is 66 bytes: a 0x90 0x90 header, then received bytes 3 and 2
                    ' copied in swapped order into bytes 2 and 3. Byte 4 is the command byte,
                    ' bytes 5 to 64 carry the payload and byte 65 holds the checksum.
                    Array.Clear(TXDATA, 0, 66)
                    TXDATA(0) = &H90
                    TXDATA(1) = &H90
                    TXDATA(2) = RXDATA(3)
                    TXDATA(3) = RXDATA(2)
                    ' Bits 0x10 and 0x20 of received byte 4 drive the transmission-fault and
                    ' system-fault indicators; the low nibble selects the command handled below.
                    If ((RXDATA(4) And &H10) <> 0) Then
                        transmissionFaultLED.BackColor = Color.Red
                    Else
                        transmissionFaultLED.BackColor = Color.WhiteSmoke
                    End If
                    If ((RXDATA(4) And &H20) <> 0) Then
                        systemFaultLED.BackColor = Color.Red
                    Else
                        systemFaultLED.BackColor = Color.WhiteSmoke
                    End If

                    ' Command 2 echoes byte 4, keeping its low nibble and bit 0x40, and fills the
                    ' payload with the count 1, 2, 3 and so on. Byte 65 is later overwritten by
                    ' the checksum, so bytes 5 to 64 carry 1 to 60. Commands 3 to 8 fill nothing,
                    ' so their reply keeps command byte 0 and an all-zero payload but is still
                    ' checksummed and sent.
                    If (RXDATA(4) And &HF) = &H2 Then
                        TXDATA(4) = RXDATA(4) And &H4F
                        ndx = 5
                        Do While ndx <= 65
                            TXDATA(ndx) = ndx - 4
                            ndx += 1
                        Loop
                    ElseIf (RXDATA(4) And &HF) = &H3 Then 'request routes?  respond!
                    ElseIf (RXDATA(4) And &HF) = &H4 Then 'setroute?  do it!
                    ElseIf (RXDATA(4) And &HF) = &H5 Then 'clear route?  do it
                    ElseIf (RXDATA(4) And &HF) = &H6 Then
                    ElseIf (RXDATA(4) And &HF) = &H7 Then
                    ElseIf (RXDATA(4) And &HF) = &H8 Then
                    Else
                        'requesting individual header source... respond!
                        ndx = RXDATA(5) And &H7F
                        ' Any other command (low nibble 0, 1 or 9 to 15) updates routes, with ndx
                        ' holding the source number taken from byte 5 without its top bit. Bytes 6
                        ' to 23 form a zone bitmap of 7 bits per byte. Here sbyte walks the bytes,
                        ' chksum is reused as the bit mask and retval as the zone index, covering
                        ' zones 0 to 125.
                        [sbyte] = 6
                        chksum = 1
                        retval = 0
                        Do While [sbyte] < 24
                            If (RXDATA([sbyte]) And chksum) <> 0 Then 'active audio bit detected?  set it
                                ' Bit 0x40 of byte 4 means clear: a flagged zone is released only
                                ' if it is currently routed to this source, so a route to another
                                ' source is left alone. Otherwise the zone is assigned to this
                                ' source. With byte 6 = 0x05 and source 3, Routes(0) and Routes(2)
                                ' become 3.
                                If (RXDATA(4) And &H40) <> 0 Then
                                    If Routes(retval) = ndx Then Routes(retval) = 0
                                Else
                                    If (RXDATA([sbyte]) And chksum) <> 0 Then Routes(retval) = ndx
                                End If
                            End If
                            retval += 1
                            chksum *= 2
                            ' Bit 0x80 of a bitmap byte is never tested. After bit 0x40 the mask
                            ' wraps back to 1 and moves to the next byte.
                            If chksum = &H80 Then
                                chksum = 1
                                [sbyte] += 1
                            End If
                        Loop
                        ' The reply reports the route table by copying Routes(0) onward into bytes
                        ' 5 to 65. Byte 65 is then overwritten by the checksum, so Routes(0) to
                        ' Routes(59) are sent.
                        TXDATA(4) = 1
                        ndx = 5
                        Do While ndx <= 65
                            TXDATA(ndx) = Routes(ndx - 5)
                            ndx += 1
                        Loop
                    End If

                    ' The checkbox adds bit 0x40 to reply byte 4 after the command-specific value
                    ' has been set, so it applies to every command.
                    If RS485_CFLT.Checked = True Then
                        TXDATA(4) = TXDATA(4) Or &H40
                    End If
                    ' The reply checksum follows the same rule as the received one: the XOR of
                    ' bytes 2 to 64, stored in byte 65.
                    chksum = 0
                    ndx = 2
                    Do While ndx < 65
                        chksum = chksum Xor TXDATA(ndx)
                        ndx += 1
                    Loop
                    TXDATA(65) = chksum 'checksum
                    valstr = valstr & vbCrLf & vbCrLf & "Transmitted data" & vbCrLf
                    ndx = 0
                    Do While ndx < 66
                        valstr = valstr & Hex(TXDATA(ndx)) & " "
                        ndx += 1
                    Loop
                    string485 = valstr
                    ' Only a packet with a good checksum gets a reply. Toggling Enabled off and on
                    ' restarts the timeout's interval, so RS485timeout fires only after a quiet
                    ' period.
                    RS485_comms.Write(TXDATA, 0, 66)
                    RS485timeout.Enabled = False
                    RS485timeout.Enabled = True
                    RS485_TB.Text = string485
                    string485 = ""
                    RS485result.Text = "PASS"
                    RS485result.ForeColor = Color.Green
                Else
                    ' A bad checksum counts an error and sends nothing, leaving the timeout
                    ' running.
                    rxPacketErrors.Text = LTrim(RTrim(Str(Val("0" & rxPacketErrors.Text) + 1)))
                End If
                ' The serial input buffer is discarded along with rxbuf, so bytes received after
                ' the packet are not carried into the next parse.
                If rxbuf <> "" Then
                    rxbuf = ""
                    RS485_comms.DiscardInBuffer()
                End If
            End If
        End If
    End Sub

    Private Sub CB_poll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_poll.CheckedChanged
        ' Checking starts the test polling. Unchecking stops it and sets LCDcount to 0xFF, which
        ' Testpoll_Tick treats as a reload, so the next run starts from a full count.
        If CB_poll.Checked = True Then
            Testpoll.Enabled = True
        Else
            Testpoll.Enabled = False
            frm_main.LCDcount = &HFF
        End If
    End Sub

    Private Sub Testpoll_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Testpoll.Tick
        ' MaxZoneNum / 4 is a floating-point division converted to Byte with VB rounding, half to
        ' even: 126 gives 31.5, stored as 32, and 10 gives 2.5, stored as 2.
        Dim PollRes As Byte = frm_main.MaxZoneNum / 4
        ' LCDcount counts down from PollRes, and both 0x80 and 0xFF mean reload. With PollRes 3,
        ' the ticks give 3, 2, 1; the fourth tick reaches 0, which becomes 0x80 in that same tick,
        ' and the fifth tick reloads 3.
        If frm_main.LCDcount = &H80 Then
            frm_main.LCDcount = PollRes
        ElseIf frm_main.LCDcount = &HFF Then
            frm_main.LCDcount = PollRes
        Else : frm_main.LCDcount -= 1
        End If 'keep polling, update possible changed inputs
        If frm_main.LCDcount = 0 Then frm_main.LCDcount = &H80
    End Sub

    Private Sub CheckBoxX18_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX18.MouseUp
        ' Clearing with Xor when the bit is set and setting with Or otherwise toggles bit 0x04 of
        ' SYSCONFIG(85) on each click.
        If (SYSCONFIG(85) And &H4) <> 0 Then
            SYSCONFIG(85) = SYSCONFIG(85) Xor &H4
        Else
            SYSCONFIG(85) = SYSCONFIG(85) Or &H4
        End If
        screenupdate()

    End Sub

    Private Sub faultBitsEnable_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles faultBitsEnable.MouseUp
        ' Toggles bit 0x10 of SYSCONFIG(85). In each branch that touches SYSCONFIG(102), Or
        ' followed by Xor leaves bit 0x02 cleared whatever its prior state.
        If (SYSCONFIG(85) And &H10) <> 0 Then
            SYSCONFIG(85) = SYSCONFIG(85) Xor &H10
            ' When bit 0x10 is turned off, altSurvFault is offered only if bit 0x40 of
            ' SYSCONFIG(67) is clear; otherwise bit 0x02 of SYSCONFIG(102) is cleared and the
            ' option is disabled.
            If (SYSCONFIG(67) And &H40) <> 0 Then 'gen panel application with pixel display?   show option to see channel 1 in LCD
                SYSCONFIG(102) = SYSCONFIG(102) Or &H2
                SYSCONFIG(102) = SYSCONFIG(102) Xor &H2
                altSurvFault.Enabled = False
            Else
                altSurvFault.Enabled = True
            End If
        Else
            ' Turning bit 0x10 on clears bit 0x02 of SYSCONFIG(102) and disables altSurvFault in
            ' every case.
            SYSCONFIG(85) = SYSCONFIG(85) Or &H10
            SYSCONFIG(102) = SYSCONFIG(102) Or &H2
            SYSCONFIG(102) = SYSCONFIG(102) Xor &H2
            altSurvFault.Enabled = False
        End If
        screenupdate()

    End Sub

    Private Sub messageScrollDisable_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles messageScrollDisable.MouseUp
        ' Same toggle pattern, for bit 0x20 of SYSCONFIG(85).
        If (SYSCONFIG(85) And &H20) <> 0 Then
            SYSCONFIG(85) = SYSCONFIG(85) Xor &H20
        Else
            SYSCONFIG(85) = SYSCONFIG(85) Or &H20
        End If
        screenupdate()

    End Sub

    Private Sub allCallEnable_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles allCallEnable.MouseUp
        ' Same toggle pattern, for bit 0x40 of SYSCONFIG(85).
        If (SYSCONFIG(85) And &H40) <> 0 Then
            SYSCONFIG(85) = SYSCONFIG(85) Xor &H40
        Else
            SYSCONFIG(85) = SYSCONFIG(85) Or &H40
        End If
        screenupdate()

    End Sub

    Private Sub TabControlPanel22_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControlPanel22.Move
        ' Gives the panel keyboard focus whenever it moves.
        TabControlPanel22.Focus()
    End Sub

    Private Sub TabControl4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl4.Enter
    End Sub

    Private Sub TabControl4_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl4.Move
        ' Gives the tab control keyboard focus whenever it moves.
        TabControl4.Focus()
    End Sub

    Private Sub ButtonX23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX23.Click, ButtonX30.Click, ButtonX29.Click, ButtonX28.Click, ButtonX27.Click, ButtonX26.Click, ButtonX25.Click, ButtonX24.Click, ButtonX31.Click               'power fail control return button
        ' All of these return buttons share this one handler, which goes back to the first tab.
        TabControl1.SelectedTabIndex = 0
    End Sub

    Private Sub F1_CHLMODE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F1_CHLMODE.Click
        ' Each function key owns a 20-byte block: a mode byte (3782 for F1, then every 20 bytes)
        ' followed by 19 assignment bytes. Mode 3 is written here, and the old assignments are
        ' zeroed so the key starts empty in its new mode.
        SYSCONFIG(3782) = 3 'selecting channel mode by function key...  clear function key assignments!
        Clear_func_zones(3783)
        screenupdate()

    End Sub

    Private Sub F2_CHLMODE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F2_CHLMODE.Click
        SYSCONFIG(3802) = 3 'selecting channel mode by function key...  clear function key assignments!
        Clear_func_zones(3803)
        screenupdate()

    End Sub

    Private Sub F3_CHLMODE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F3_CHLMODE.Click
        SYSCONFIG(3822) = 3 'selecting channel mode by function key...  clear function key assignments!
        Clear_func_zones(3823)
        screenupdate()

    End Sub

    Private Sub F4_CHLMODE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F4_CHLMODE.Click
        SYSCONFIG(3842) = 3 'selecting channel mode by function key...  clear function key assignments!
        Clear_func_zones(3843)
        screenupdate()

    End Sub

    Private Sub F5_CHLMODE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F5_CHLMODE.Click
        SYSCONFIG(3862) = 3 'selecting channel mode by function key...  clear function key assignments!
        Clear_func_zones(3863)
        screenupdate()

    End Sub

    ''' <summary>
    ''' Zeroes 19 consecutive bytes starting at pointer, ending when the Byte counter reaches 0.
    ''' From 3783 it clears 3783 to 3801, stopping just before F2's mode byte at 3802.
    ''' </summary>
    Private Sub Clear_func_zones(ByVal pointer As Integer)
        Dim loop1 As Byte
        loop1 = 19

        Do While loop1
            SYSCONFIG(pointer) = 0
            pointer += 1
            loop1 -= 1

        Loop
    End Sub

    Private Sub CheckBoxX19_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX19.MouseUp
        Dim offs As Integer
        offs = 0
        ' The first expanded key panel, in F1 to F5 order, selects the block. Each click flips bit
        ' 0x80 of the byte right after that key's mode byte.
        If FKey1.Expanded = True Then
            offs = 3783
        ElseIf FKey2.Expanded = True Then
            offs = 3803
        ElseIf FKey3.Expanded = True Then
            offs = 3823
        ElseIf FKey4.Expanded = True Then
            offs = 3843
        ElseIf FKey5.Expanded = True Then
            offs = 3863
        End If
        SYSCONFIG(offs) = SYSCONFIG(offs) Xor &H80

        screenupdate()

    End Sub

    Private Sub LV_Chl_Off_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_Chl_Off.DragDrop
        Dim p As Point
        Dim LVx As Integer
        Dim LVy As Integer
        Dim itm As ListViewItem

        Dim target As ListView = DirectCast(sender, ListView)
        p = target.PointToClient(New Point(e.X, e.Y))
        LVx = p.X
        LVy = target.PointToClient(New Point(e.X, e.Y)).Y

        ' Acts only when the dragged data is a ListViewItem. The drop works on the items selected
        ' in LV_Chl_On rather than on the dragged item, and clears their channel bits.
        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then
            itm = e.Data.GetData("System.Windows.Forms.ListViewItem")
            toggle_func_buts(False)
        End If
    End Sub

    Private Sub LV_Chl_Off_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_Chl_Off.DragEnter
        ' Setting a Move effect is what lets the list accept the drop.
        e.Effect = DragDropEffects.Move
    End Sub

    Private Sub LV_Chl_Off_ItemDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles LV_Chl_Off.ItemDrag
        ' Starts the drag with the item, so the target's DragDrop finds ListViewItem data.
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub

    Private Sub LV_Chl_On_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_Chl_On.DragDrop
        Dim p As Point
        Dim LVx As Integer
        Dim LVy As Integer
        Dim itm As ListViewItem

        Dim target As ListView = DirectCast(sender, ListView)
        p = target.PointToClient(New Point(e.X, e.Y))
        LVx = p.X
        LVy = target.PointToClient(New Point(e.X, e.Y)).Y

        ' Dropping onto the On list sets the channel bits of the items selected in LV_Chl_Off.
        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then
            itm = e.Data.GetData("System.Windows.Forms.ListViewItem")
            toggle_func_buts(True)
        End If
    End Sub

    Private Sub LV_Chl_On_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_Chl_On.DragEnter
        e.Effect = DragDropEffects.Move
    End Sub

    Private Sub LV_Chl_On_ItemDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles LV_Chl_On.ItemDrag
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub

    Private Sub toggle_func_buts(ByVal setclr As Boolean)
        Dim cnt As Byte
        Dim loop2 As Byte
        Dim chnlcopy As String
        Dim chnlptr As Long
        Dim chnlbit As Long
        Dim ncount As Byte
        Dim offs As Long

        offs = 0
        ' Channel bitmaps start two bytes past each key's mode byte: 3784 for F1, then every 20
        ' bytes.
        If FKey1.Expanded = True Then
            offs = 3784
        ElseIf FKey2.Expanded = True Then
            offs = 3804
        ElseIf FKey3.Expanded = True Then
            offs = 3824
        ElseIf FKey4.Expanded = True Then
            offs = 3844
        ElseIf FKey5.Expanded = True Then
            offs = 3864
        End If
        ' False clears the channels selected in LV_Chl_On; True sets the channels selected in
        ' LV_Chl_Off.
        If setclr = False Then
            cnt = LV_Chl_On.Items.Count
            loop2 = 0
            Do While loop2 < cnt
                If LV_Chl_On.Items(loop2).Selected = True Then
                    chnlptr = offs
                    chnlbit = 1
                    chnlcopy = 1
                    ncount = LV_Chl_On.Items(loop2).Text
                    ' Item text is the channel number n. Bits are packed 7 per byte, skipping
                    ' 0x80, so channel n lands in byte offs + (n - 1) \ 7 at bit 2 ^ ((n - 1) Mod
                    ' 7). For channel 9, the mask doubles eight times and wraps once at 0x80,
                    ' giving byte offs + 1, bit 0x02.
                    Do While chnlcopy < ncount
                        chnlbit = chnlbit * 2
                        If chnlbit = &H80 Then
                            chnlptr += 1
                            chnlbit = 1
                        End If
                        chnlcopy += 1
                    Loop
                    ' Or followed by Xor clears the bit whatever its prior state.
                    SYSCONFIG(chnlptr) = SYSCONFIG(chnlptr) Or chnlbit
                    SYSCONFIG(chnlptr) = SYSCONFIG(chnlptr) Xor chnlbit
                End If
                loop2 += 1
            Loop
        Else
            cnt = LV_Chl_Off.Items.Count
            loop2 = 0
            Do While loop2 < cnt
                If LV_Chl_Off.Items(loop2).Selected = True Then
                    chnlptr = offs
                    chnlbit = 1
                    chnlcopy = 1
                    ncount = LV_Chl_Off.Items(loop2).Text
                    Do While chnlcopy < ncount
                        chnlbit = chnlbit * 2
                        If chnlbit = &H80 Then
                            chnlptr += 1
                            chnlbit = 1
                        End If
                        chnlcopy += 1
                    Loop
                    ' Setting uses Or alone, so repeating a drop leaves the bit set.
                    SYSCONFIG(chnlptr) = SYSCONFIG(chnlptr) Or chnlbit
                End If
                loop2 += 1
            Loop

        End If
        ' Called once, after every selected item has been applied.
        screenupdate()
    End Sub

    Private Sub F1_GRPMODE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F1_GRPMODE.Click
        ' Mode 4 is the alternative to channel mode 3; switching clears the same 19 assignment
        ' bytes.
        SYSCONFIG(3782) = 4 'selecting panel mode by function key...  clear function key assignments
        Clear_func_zones(3783)
        screenupdate()
    End Sub
    Private Sub F2_GRPMODE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F2_GRPMODE.Click
        SYSCONFIG(3802) = 4 'selecting panel mode by function key...  clear function key assignments
        Clear_func_zones(3803)
        screenupdate()
    End Sub

    Private Sub F3_GRPMODE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F3_GRPMODE.Click
        SYSCONFIG(3822) = 4 'selecting panel mode by function key...  clear function key assignments
        Clear_func_zones(3823)
        screenupdate()
    End Sub
    Private Sub F4_GRPMODE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F4_GRPMODE.Click
        SYSCONFIG(3842) = 4 'selecting panel mode by function key...  clear function key assignments
        Clear_func_zones(3843)
        screenupdate()
    End Sub
    Private Sub F5_GRPMODE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F5_GRPMODE.Click
        SYSCONFIG(3862) = 4 'selecting panel mode by function key...  clear function key assignments
        Clear_func_zones(3863)
        screenupdate()
    End Sub

    Private Sub LV_fgrp_Off_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_fgrp_Off.DragDrop
        Dim p As Point
        Dim LVx As Integer
        Dim LVy As Integer
        Dim itm As ListViewItem

        Dim target As ListView = DirectCast(sender, ListView)
        p = target.PointToClient(New Point(e.X, e.Y))
        LVx = p.X
        LVy = target.PointToClient(New Point(e.X, e.Y)).Y

        ' The group lists pass the same flag to toggle_func_buts2: False for a drop onto the Off
        ' list, True for a drop onto the On list.
        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then
            itm = e.Data.GetData("System.Windows.Forms.ListViewItem")
            toggle_func_buts2(False)
        End If
    End Sub

    Private Sub LV_fgrp_Off_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_fgrp_Off.DragEnter
        e.Effect = DragDropEffects.Move
    End Sub

    Private Sub LV_fgrp_Off_ItemDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles LV_fgrp_Off.ItemDrag
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub

    Private Sub LV_fgrp_On_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_fgrp_On.DragDrop
        Dim p As Point
        Dim LVx As Integer
        Dim LVy As Integer
        Dim itm As ListViewItem

        Dim target As ListView = DirectCast(sender, ListView)
        p = target.PointToClient(New Point(e.X, e.Y))
        LVx = p.X
        LVy = target.PointToClient(New Point(e.X, e.Y)).Y

        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then
            itm = e.Data.GetData("System.Windows.Forms.ListViewItem")
            toggle_func_buts2(True)
        End If
    End Sub

    Private Sub LV_fgrp_On_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_fgrp_On.DragEnter
        ' Accepts Move drops in the same way as the channel lists.
        e.Effect = DragDropEffects.Move
    End Sub

End Class
