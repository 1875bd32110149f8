Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Rendering
Partial Public Class mdi_Config
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Splits 128 one-bit flags, read from SYSCONFIG(ptr) onward, between the On and Off list
    ''' views. Bits are taken least significant first, 8 per byte, so 16 consecutive bytes are read.
    ''' Each entry is shown as the 1-based number (image 5 when set, image 4 when clear) with its
    ''' 10-character name from the table at 1216 as a subitem.
    ''' </summary>
    Private Sub update_zone_selects(ByVal ptr As Integer)
        Dim temp1 As String
        Dim temp4, counter1, counter2 As Byte
        Dim changecnt As Integer
        Dim str1 As String
        Dim cntr As Byte

        LV_fgrp_On.Items.Clear()
        LV_fgrp_Off.Items.Clear()
        changecnt = 1
        ' Example: entry 10 has counter1 = 9, so it reads SYSCONFIG(ptr + 1) with mask 2, and its
        ' name comes from bytes 1306 to 1315.
        For counter1 = 0 To 127
            temp1 = (counter1 + 1)
            If SYSCONFIG(ptr) And changecnt Then
                LV_fgrp_On.Items.Add(temp1, 5)
            Else
                LV_fgrp_Off.Items.Add(temp1, 4)
            End If
            str1 = ""
            For cntr = 0 To 9
                str1 = str1 & Chr(SYSCONFIG(1216 + (counter1 * 10) + cntr))
            Next


            If SYSCONFIG(ptr) And changecnt Then
                ' Each item has just been appended to its list, so the running counts counter2 and
                ' temp4 (both start at 0) are that item's index in its own list.
                LV_fgrp_On.Items.Item(counter2).SubItems.Add(str1)
                counter2 += 1

            Else
                LV_fgrp_Off.Items.Item(temp4).SubItems.Add(str1)
                temp4 += 1
            End If
            changecnt = changecnt * 2
            ' After 8 masks (1 to 128) the doubling reaches 256, so the next flag is bit 0 of the
            ' following byte.
            If changecnt = 256 Then
                ptr = ptr + 1
                changecnt = 1
            End If
        Next


    End Sub

    ''' <summary>
    ''' Reads one mode byte at SYSCONFIG(ptr), then 126 channel flags from the bytes after it into
    ''' the On and Off channel lists. Bit 7 of the mode byte drives CheckBoxX19. The low 7 bits are
    ''' a number shown in LabelX87, with its name shown in LabelX83.
    ''' </summary>
    Private Sub update_channel_mode(ByVal ptr As Integer)
        Dim temp1 As String
        Dim temp4, counter1, counter2, counter3 As Byte
        Dim changecnt As Integer
        Dim str1 As String
        Dim cntr As Byte

        If SYSCONFIG(ptr) And 128 Then
            CheckBoxX19.Checked = True
        Else
            CheckBoxX19.Checked = False
        End If

        temp4 = (SYSCONFIG(ptr) And &H7F)
        LabelX87.Text = temp4
        str1 = "---"
        ' When SYSCONFIG(65) < 2, numbers 1 to 20 name themselves, 21 to 27 map to getname(77 to
        ' 83), 28 and up show "N/A", and 0 keeps "---". Otherwise 1 to 80 name themselves and 81
        ' and up map 4 lower, so 81 reads getname(77).
        If SYSCONFIG(65) < 2 Then
            If temp4 > 0 Then
                If temp4 < 21 Then
                    str1 = getname(temp4)
                End If
                If temp4 > 20 And temp4 < 28 Then
                    str1 = getname(temp4 + 56)
                End If
                If temp4 > 27 Then
                    str1 = "N/A"
                End If
            End If
            LabelX83.Text = str1
        Else
            If temp4 > 0 Then
                If temp4 < 81 Then
                    str1 = getname(temp4)
                End If
                If temp4 > 80 Then
                    str1 = getname(temp4 - 4)
                End If
            End If
            LabelX83.Text = str1
        End If
        LabelX81.Text = SYSCONFIG(65)
        LV_Chl_On.Items.Clear()
        LV_Chl_Off.Items.Clear()
        ' The channel flag bytes start right after the mode byte.
        ptr += 1
        changecnt = 1
        For counter1 = 0 To 125
            temp1 = (counter1 + 1)
            If SYSCONFIG(ptr) And changecnt Then
                LV_Chl_On.Items.Add(temp1, 5)
            Else
                LV_Chl_Off.Items.Add(temp1, 4)
            End If
            str1 = ""
            For cntr = 0 To 9
                ' Channel flags use the same 10-character name table at 1216 that
                ' update_zone_selects reads.
                str1 = str1 & Chr(SYSCONFIG(1216 + (counter1 * 10) + cntr))
            Next


            If SYSCONFIG(ptr) And changecnt Then
                LV_Chl_On.Items.Item(counter2).SubItems.Add(str1)
                counter2 += 1

            Else
                LV_Chl_Off.Items.Item(counter3).SubItems.Add(str1)
                counter3 += 1
            End If
            changecnt *= 2
            ' Only 7 flags are packed per byte, because the reset happens at 128 rather than 256.
            ' So 126 channels span 18 bytes and bit 7 of each is never read. Example: channel 8 is
            ' counter1 = 7, which is mask 1 of the second flag byte.
            If changecnt = 128 Then
                ptr = ptr + 1
                changecnt = 1
            End If
        Next


    End Sub
    ''' <summary>
    ''' Returns the 10 characters at 2496 + (channel - 1) * 10. Example: channel 3 reads bytes 2516
    ''' to 2525. This is the same table that But_LDDIPnames fills with 10-character entries.
    ''' </summary>
    Private Function getname(ByVal channel As Byte) As String
        Dim cnt1 As Integer
        Dim str1 As String
        str1 = ""
        cnt1 = channel
        cnt1 -= 1
        cnt1 *= 10
        cnt1 += 2496
        For cntr As Byte = 0 To 9
            str1 = str1 & Chr(SYSCONFIG(cnt1))
            cnt1 += 1
        Next
        getname = str1
    End Function
    ''' <summary>
    ''' Shows the 10-character name for entry temp1 from the table at 1216, or the Z_NoAlloc
    ''' resource text when temp1 is 0.
    ''' </summary>
    Private Sub getbutname(ByVal C As DevComponents.DotNetBar.LabelX, ByVal temp1 As Byte)
        Dim temp4

        If (temp1 > 0) Then
            C.Text = ""
            temp4 = 1216
            temp1 -= 1
            ' The loop adds 10 once per remaining count, which gives 1216 + (temp1 - 1) * 10.
            ' Example: temp1 = 3 gives start 1236. A Byte that is not zero counts as True here.
            While temp1
                temp4 = temp4 + 10
                temp1 -= 1
            End While
            ' temp1 has reached 0 by now and is reused as the character counter.
            For temp1 = 0 To 9

                C.Text = C.Text & Chr(SYSCONFIG(temp4))
                temp4 += 1

            Next temp1
        Else
            C.Text = MyRS.GetString("Z_NoAlloc")
        End If

    End Sub
    ''' <summary>
    ''' Builds a 5154-byte image in SYSCONFIG_hdr: a 34-byte header followed by 5120 config bytes.
    ''' The config bytes come from SYSCONFIG_tmp when BUrqt is True, otherwise from SYSCONFIG. The
    ''' header holds "BBCH", fixed bytes at 4 to 7, the product version text from offset 8, two
    ''' big-endian lengths, a checksum, and "DATA" at 30 to 33.
    ''' </summary>
    Private Sub savefileheader(ByVal BUrqt As Boolean)
        Dim cks As Long
        Dim cnt1, cnt3 As Long
        Dim bas1 As Long
        Dim hibyte As Long
        Dim lobyte As Long
        ' Clearing first leaves every header byte that is not written below at zero.
        Array.Clear(SYSCONFIG_hdr, 0, 5154)
        If BUrqt = True Then
            Array.Copy(SYSCONFIG_tmp, 0, SYSCONFIG_hdr, 34, 5120)
        Else

            Array.Copy(SYSCONFIG, 0, SYSCONFIG_hdr, 34, 5120)
        End If
        SYSCONFIG_hdr(0) = Asc("B")
        SYSCONFIG_hdr(1) = Asc("B")
        SYSCONFIG_hdr(2) = Asc("C")
        SYSCONFIG_hdr(3) = Asc("H")
        'BBCHDR + New appid (30)
        SYSCONFIG_hdr(4) = 30
        'reserved (not sure)
        SYSCONFIG_hdr(5) = 9

        SYSCONFIG_hdr(6) = 255
        'Identifier of config
        SYSCONFIG_hdr(7) = Asc("U")
        cnt1 = 8
        Dim ver As String
        Dim length As Long
        ver = Application.ProductVersion
        length = Len(ver)
        Dim cnt2 As Byte = 0
        ' Each character of the version string goes in from offset 8, followed by a space. The
        ' length fields written next at offset 24 replace anything that reached that far.
        Do While length > 0
            SYSCONFIG_hdr(cnt1) = Asc(Mid(ver, cnt2 + 1, 1))
            length -= 1
            cnt1 += 1
            cnt2 += 1
        Loop
        SYSCONFIG_hdr(cnt1) = 32
        bas1 = 5154
        ' Total length 5154 is stored high byte first: 5154 And 65280 = 5120, divided by 256 gives
        ' 20, and the low byte is 34.
        hibyte = bas1 And 65280
        hibyte = hibyte / 256
        lobyte = bas1 And 255
        SYSCONFIG_hdr(24) = hibyte
        SYSCONFIG_hdr(25) = lobyte
        bas1 = 5120
        hibyte = bas1 And 65280
        hibyte = hibyte / 256
        lobyte = bas1 And 255
        SYSCONFIG_hdr(26) = hibyte
        SYSCONFIG_hdr(27) = lobyte
        SYSCONFIG_hdr(30) = Asc("D")
        SYSCONFIG_hdr(31) = Asc("A")
        SYSCONFIG_hdr(32) = Asc("T")
        SYSCONFIG_hdr(33) = Asc("A")

        ' The checksum is the sum of the 5120 data bytes, kept to 16 bits after each addition (a
        ' sum modulo 65536). It is stored high byte first at offsets 28 and 29.
        cks = 0
        For cnt3 = 0 To 5120 - 1
            cks = cks + SYSCONFIG_hdr(34 + cnt3)
            If cks > 65535 Then
                cks = cks And 65535
            End If
        Next cnt3
        SYSCONFIG_hdr(28) = (cks And 65280) / 256
        SYSCONFIG_hdr(29) = cks And 255
    End Sub  'savefileheader(byval BUrqt as boolean)
    ''' <summary>
    ''' Only when SYSCONFIG(65) &lt; 2, this zeroes bytes 73 to 82 and then sets byte 75 to 15.
    ''' Bytes 73 onward are the flag bytes that the cmd_AUX case toggles.
    ''' </summary>
    Private Sub resetaux()
        If SYSCONFIG(65) < 2 Then
            Array.Clear(SYSCONFIG, 73, 10)
            SYSCONFIG(75) = 15
        End If
    End Sub
    ''' <summary>
    ''' Gives press-and-hold auto-repeat. It records the button and its name, applies one step at
    ''' once, and arms tmr_cmdincdec for 500 ms. The tick then repeats the step until MouseUp stops
    ''' the timer.
    ''' </summary>
    Private Sub cmdincdec_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdinc_PR.MouseDown, cmddec_PR.MouseDown, cmdinc_SKN.MouseDown, cmddec_SKN.MouseDown, cmddec_ACO.MouseDown, cmdinc_ACO.MouseDown, cmdinc_FLT.MouseDown, cmdinc_IP.MouseDown, cmdinc_ZN.MouseDown, cmddec_FLT.MouseDown, cmdinc_DVA.MouseDown, cmddec_ZN.MouseDown, cmddec_DVA.MouseDown, cmddec_IP.MouseDown, cmdinc_VOL.MouseDown, cmddec_VOL.MouseDown, cmddec_SRC.MouseDown, cmdinc_SRC.MouseDown, cmddec_GRP.MouseDown, cmdinc_GRP.MouseDown, cmdinc_PSDVA.MouseDown, cmddec_PSDVA.MouseDown, cmdinc_DVAnum.MouseDown, cmddec_DVAnum.MouseDown, cmdinc_PSIP.MouseDown, cmddec_PSIP.MouseDown, cmdinc_IPnum.MouseDown, cmddec_IPnum.MouseDown, cmddec_CHL.MouseDown, cmdinc_CHL.MouseDown, cmdinc_lbnum.MouseDown, cmddec_lbnum.MouseDown, cmddec_BVRACO.MouseDown, cmdinc_BVRACO.MouseDown, cmddec_ACOIP.MouseDown, cmdinc_ACOIP.MouseDown, cmddec_ACOOP.MouseDown, cmdinc_ACOOP.MouseDown
        If TypeOf sender Is DevComponents.DotNetBar.ButtonX Then


            clickedBtn = sender
            butname = clickedBtn.Name
            ' Disabling before setting Interval restarts the countdown from the full 500 ms, even
            ' if the timer was already running.
            tmr_cmdincdec.Enabled = False
            tmr_cmdincdec.Interval = 500
            tmr_cmdincdec.Enabled = True
            incdec_buttons()

        End If
    End Sub
    ''' <summary>
    ''' Stopping the timer ends auto-repeat. No step is applied on release.
    ''' </summary>
    Private Sub cmdincdec_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdinc_PR.MouseUp, cmddec_PR.MouseUp, cmdinc_SKN.MouseUp, cmddec_SKN.MouseUp, cmddec_ACO.MouseUp, cmdinc_ACO.MouseUp, cmdinc_FLT.MouseUp, cmdinc_IP.MouseUp, cmdinc_ZN.MouseUp, cmddec_FLT.MouseUp, cmdinc_DVA.MouseUp, cmddec_ZN.MouseUp, cmddec_DVA.MouseUp, cmddec_IP.MouseUp, cmdinc_VOL.MouseUp, cmddec_VOL.MouseUp, cmddec_SRC.MouseUp, cmdinc_SRC.MouseUp, cmddec_GRP.MouseUp, cmdinc_GRP.MouseUp, cmdinc_PSDVA.MouseUp, cmddec_PSDVA.MouseUp, cmdinc_DVAnum.MouseUp, cmddec_DVAnum.MouseUp, cmdinc_PSIP.MouseUp, cmddec_PSIP.MouseUp, cmdinc_IPnum.MouseUp, cmddec_IPnum.MouseUp, cmddec_CHL.MouseUp, cmdinc_CHL.MouseUp, cmdinc_lbnum.MouseUp, cmddec_lbnum.MouseUp, cmddec_BVRACO.MouseUp, cmdinc_BVRACO.MouseUp, cmddec_ACOIP.MouseUp, cmdinc_ACOIP.MouseUp, cmddec_ACOOP.MouseUp, cmdinc_ACOOP.MouseUp
        tmr_cmdincdec.Enabled = False
    End Sub
    ''' <summary>
    ''' Dispatches on butname, which the MouseDown handler sets from the pressed button's Name. Each
    ''' case steps one cursor variable or one SYSCONFIG byte by a fixed amount and refuses to pass
    ''' its bound, so a held button stops at the limit instead of wrapping. After the Select,
    ''' screenupdate runs for every name, matched or not.
    ''' </summary>
    Private Sub incdec_buttons()
        Dim temp1, group As Byte
        Dim i, tempsrc, offset, zgroup, acobase As Integer
        Select Case butname
            Case "cmdinc_PR"
                If SYSCONFIG(68) < 47 Then
                    SYSCONFIG(68) += 1
                End If
            Case "cmddec_PR"
                If SYSCONFIG(68) > 0 Then
                    SYSCONFIG(68) -= 1
                End If
            Case "cmdinc_SKN"
                If SYSCONFIG(72) < 10 Then
                    SYSCONFIG(72) += 1
                End If
            Case "cmddec_SKN"
                If SYSCONFIG(72) > 0 Then
                    SYSCONFIG(72) -= 1
                End If
            ' This steps in units of 8, and the bounds only hold for multiples of 8. Example: 112
            ' steps to 120 and then stays there.
            Case "cmdinc_lbnum"
                If SYSCONFIG(70) < 120 Then
                    SYSCONFIG(70) += 8
                End If
            Case "cmddec_lbnum"
                If SYSCONFIG(70) > 0 Then
                    SYSCONFIG(70) -= 8
                End If
            Case "cmdinc_IPnum"
                ' The upper limit for the input cursor depends on SYSCONFIG(65): 20 below 2,
                ' otherwise 76. The lower limit is 1 in both cases.
                If SYSCONFIG(65) < 2 Then
                    If Inputnum < 20 Then
                        Inputnum += 1
                    End If
                Else
                    If Inputnum < 76 Then
                        Inputnum += 1
                    End If
                End If
            Case "cmddec_IPnum"
                If Inputnum > 1 Then
                    Inputnum -= 1
                End If
            Case "cmdinc_DVAnum"
                If SYSCONFIG(65) < 2 Then
                    If (DVAnum < 7) Then
                        DVAnum += 1
                    End If
                Else
                    If DVAnum < 30 Then
                        DVAnum += 1
                    End If
                End If
            Case "cmddec_DVAnum"
                If DVAnum > 1 Then
                    DVAnum -= 1
                End If
            Case "cmdinc_PSIP"
                ' Each input has one byte at 3882 + Inputnum - 1, so input 1 is byte 3882. Its
                ' value can go from 0 up to 20 or 76, depending on SYSCONFIG(65).
                offset = 3882 + Inputnum - 1
                If SYSCONFIG(65) < 2 Then
                    If SYSCONFIG(offset) < 20 Then
                        SYSCONFIG(offset) += 1
                    End If
                Else
                    If SYSCONFIG(offset) < 76 Then
                        SYSCONFIG(offset) += 1
                    End If
                End If

            Case "cmddec_PSIP"
                offset = 3882 + Inputnum - 1
                If SYSCONFIG(offset) > 0 Then
                    SYSCONFIG(offset) -= 1
                End If

            Case "cmdinc_PSDVA"
                ' Each DVA byte is at 3882 + DVAnum + 79, so DVA 1 is byte 3962. Increment jumps
                ' from 0 straight to 81 and then climbs to 87 or 110. Decrement drops from 81 back
                ' to 0, so the stepped values are 0 or 81 and up.
                offset = 3882 + DVAnum + 79
                If SYSCONFIG(65) < 2 Then
                    If SYSCONFIG(offset) = 0 Then
                        SYSCONFIG(offset) = 81
                    ElseIf SYSCONFIG(offset) < 87 Then
                        SYSCONFIG(offset) += 1
                    End If
                Else
                    If SYSCONFIG(offset) = 0 Then
                        SYSCONFIG(offset) = 81
                    ElseIf SYSCONFIG(offset) < 110 Then
                        SYSCONFIG(offset) += 1
                    End If
                End If
            Case "cmddec_PSDVA"
                offset = 3882 + DVAnum + 79

                If SYSCONFIG(offset) = 81 Then
                    SYSCONFIG(offset) = 0
                ElseIf SYSCONFIG(offset) > 81 Then
                    SYSCONFIG(offset) -= 1
                End If

            Case "cmdinc_AUX"
                If AUXnum < 76 Then
                    AUXnum += 1
                End If
            Case "cmddec_AUX"
                If AUXnum > 1 Then
                    AUXnum -= 1
                End If
            Case "cmd_AUX"
                ' Finds the flag for AUXnum starting at byte 73, mask 1. It doubles the mask
                ' AUXnum - 1 times and moves to the next byte each time the mask reaches 256.
                ' Example: AUXnum 10 gives byte 74, mask 2. Xor toggles just that flag.
                group = 73
                i = 1
                For temp1 = 1 To (AUXnum - 1)
                    i = (i * 2)
                    If i = 256 Then
                        group += 1
                        i = 1
                    End If
                Next
                SYSCONFIG(group) = SYSCONFIG(group) Xor i
            Case "cmdinc_ACO"
                If ACOnum < 120 Then
                    ACOnum += 1
                End If
            Case "cmddec_ACO"
                If ACOnum > 1 Then
                    ACOnum -= 1
                End If
            Case "cmdinc_ZACO"
                If ZACOnum < 60 Then
                    ZACOnum += 1
                End If
            Case "cmddec_ZACO"
                If ZACOnum > 1 Then
                    ZACOnum -= 1
                End If

            Case "cmd_ZACO"
                ' Each ACOnum owns 8 bytes from 128 + (ACOnum - 1) * 8, and ZACOnum picks a bit
                ' within them the same way as cmd_AUX. Example: ACOnum 2 with ZACOnum 12 gives
                ' byte 137, mask 8.
                zgroup = ((ACOnum - 1) * 8) + 128
                i = 1
                For temp1 = 1 To (ZACOnum - 1)
                    i = (i * 2)
                    If i = 256 Then
                        zgroup += 1
                        i = 1
                    End If
                Next
                SYSCONFIG(zgroup) = SYSCONFIG(zgroup) Xor i

            Case "cmddec_BVRACO"
                If BVRADR_ACO > 0 Then
                    BVRADR_ACO -= 1
                    ACOnum = 1
                End If
            Case "cmdinc_BVRACO"
                ' BVRADR_ACO ranges from 0 to SYSCONFIG(69). Any change sends ACOnum back to 1.
                If BVRADR_ACO < SYSCONFIG(69) Then
                    BVRADR_ACO += 1
                    ACOnum = 1
                End If
            Case "cmddec_ACOIP"
                If ACOnum > 1 Then
                    ACOnum -= 1
                End If
            Case "cmdinc_ACOIP"
                If ACOnum < SYSCONFIG(87) Then
                    ACOnum += 1
                End If
            Case "cmddec_ACOOP"
                ' The byte edited is at 128 + SYSCONFIG(87) * BVRADR_ACO + ACOnum - 1. Example:
                ' SYSCONFIG(87) = 16, BVRADR_ACO = 2 and ACOnum = 3 give byte 162. Its value is
                ' kept between 0 and 60.
                acobase = SYSCONFIG(87)
                acobase *= BVRADR_ACO
                tempsrc = 128 + acobase
                tempsrc += ACOnum - 1
                If SYSCONFIG(tempsrc) > 0 Then
                    SYSCONFIG(tempsrc) -= 1
                End If
            Case "cmdinc_ACOOP"
                acobase = SYSCONFIG(87)
                acobase = acobase * BVRADR_ACO
                tempsrc = 128 + acobase
                tempsrc += ACOnum - 1
                If SYSCONFIG(tempsrc) < 60 Then
                    SYSCONFIG(tempsrc) += 1
                End If
            Case "cmdinc_VOL"
                If VOLnum < 16 Then
                    VOLnum += 1
                End If
            Case "cmddec_VOL"
                If VOLnum > 1 Then
                    VOLnum -= 1
                End If
            Case "cmdinc_ZVOL"
                If ZVOLnum < 60 Then
                    ZVOLnum += 1
                End If
            Case "cmddec_ZVOL"
                If ZVOLnum > 1 Then
                    ZVOLnum -= 1
                End If

            Case "cmd_ZVOL"
                ' Each VOLnum owns 8 bytes from 1088 + (VOLnum - 1) * 8, and the bit is chosen as
                ' in cmd_AUX. VOLnum 1 to 16 covers bytes 1088 to 1215, which end just before the
                ' name table at 1216.
                zgroup = ((VOLnum - 1) * 8) + 1088
                i = 1
                For temp1 = 1 To (ZVOLnum - 1)
                    i = (i * 2)
                    If i = 256 Then
                        zgroup += 1
                        i = 1
                    End If
                Next
                SYSCONFIG(zgroup) = SYSCONFIG(zgroup) Xor i
            Case "cmdinc_ZN"
                If Zonestr < 128 Then
                    Zonestr += 1

                End If
            Case "cmddec_ZN"
                If Zonestr > 1 Then
                    Zonestr -= 1

                End If
            Case "cmdinc_IP"
                If SYSCONFIG(65) < 2 Then
                    If Inputstr < 20 Then
                        Inputstr += 1

                    End If
                Else
                    If Inputstr < 76 Then
                        Inputstr += 1
                    End If
                End If

            Case "cmddec_IP"
                If Inputstr > 1 Then
                    Inputstr -= 1

                End If
            Case "cmdinc_DVA"
                If SYSCONFIG(65) < 2 Then
                    If DVAstr < 7 Then
                        DVAstr += 1
                    End If
                Else
                    If DVAstr < 30 Then
                        DVAstr += 1
                    End If
                End If
            Case "cmddec_DVA"
                If DVAstr > 1 Then
                    DVAstr -= 1

                End If
            Case "cmdinc_FLT"
                If Faultstr < 9 Then
                    Faultstr += 1

                End If
            Case "cmddec_FLT"
                If Faultstr > 1 Then
                    Faultstr -= 1

                End If
            Case "cmdinc_GRP"
                If Groupnum < 8 Then
                    Groupnum += 1

                End If
            Case "cmddec_GRP"
                If Groupnum > 1 Then
                    Groupnum -= 1

                End If
            Case "cmdinc_SRC"
                ' Each group's byte is at 3646 + (Groupnum - 1) * 17, so group 8 is byte 3765. Its
                ' value is kept between 0 and 126.
                tempsrc = (SYSCONFIG(3646 + ((Groupnum - 1) * 17)))
                If tempsrc < 126 Then
                    tempsrc += 1
                    SYSCONFIG(3646 + ((Groupnum - 1) * 17)) = tempsrc
                End If
            Case "cmddec_SRC"
                tempsrc = (SYSCONFIG(3646 + ((Groupnum - 1) * 17)))
                If tempsrc > 0 Then
                    tempsrc -= 1
                    SYSCONFIG(3646 + ((Groupnum - 1) * 17)) = tempsrc
                End If
            Case "cmdinc_CHL"

                ' The expanded FKey panel picks one byte from a set spaced 20 apart, from 3783 to
                ' 3863. The first panel found expanded wins.
                If FKey1.Expanded Then
                    offset = 3783
                ElseIf FKey2.Expanded Then
                    offset = 3803
                ElseIf FKey3.Expanded Then
                    offset = 3823
                ElseIf FKey4.Expanded Then
                    offset = 3843
                ElseIf FKey5.Expanded Then
                    offset = 3863

                End If
                ' The low 7 bits hold a number that counts up through 1 to 76, then jumps from 76
                ' to 81 and continues to 110. Bit 7 is kept apart so it survives the step.
                tempsrc = (SYSCONFIG(offset) And (&H7F))

                If tempsrc < 76 Then
                    tempsrc += 1
                ElseIf tempsrc = 76 Then
                    tempsrc = 81
                ElseIf tempsrc < 110 Then
                    tempsrc += 1
                End If
                ' Rebuilding the byte as the old bit 7 plus the new number leaves that flag
                ' unchanged.
                SYSCONFIG(offset) = (SYSCONFIG(offset) And &H80)
                SYSCONFIG(offset) = SYSCONFIG(offset) Or tempsrc

            Case "cmddec_CHL"
                If FKey1.Expanded Then
                    offset = 3783
                ElseIf FKey2.Expanded Then
                    offset = 3803
                ElseIf FKey3.Expanded Then
                    offset = 3823
                ElseIf FKey4.Expanded Then
                    offset = 3843
                ElseIf FKey5.Expanded Then
                    offset = 3863

                End If
                ' This mirrors the increment: 81 steps down to 76, and the number never goes below
                ' 0.
                tempsrc = (SYSCONFIG(offset) And (&H7F))

                If tempsrc > 81 Then
                    tempsrc -= 1
                ElseIf tempsrc = 81 Then
                    tempsrc = 76
                ElseIf tempsrc > 0 Then
                    tempsrc -= 1
                End If
                SYSCONFIG(offset) = (SYSCONFIG(offset) And &H80)
                SYSCONFIG(offset) = SYSCONFIG(offset) Or tempsrc
        End Select
        ' Redraws after every step, so a held button updates the display on each repeat.
        screenupdate()
    End Sub

    Private Sub SuperTooltip1_MarkupLinkClick(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.MarkupLinkClickEventArgs)
        If e.HRef = MyRS.GetString("Z_Website") Then
            Process.Start("http://www.vendor.example")
        End If
    End Sub
    ''' <summary>
    ''' The first tick comes 500 ms after the press. From then on the interval is 20 ms, about 50
    ''' steps per second, until MouseUp. The timer is off while the step runs.
    ''' </summary>
    Private Sub tmr_cmdincdec_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr_cmdincdec.Tick
        tmr_cmdincdec.Enabled = False
        incdec_buttons()
        tmr_cmdincdec.Interval = 20
        tmr_cmdincdec.Enabled = True


    End Sub

    ''' <summary>
    ''' Selects all the text so a double-click can replace the whole entry.
    ''' </summary>
    Private Sub txt_install_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_install.DoubleClick
        txt_install.SelectAll()
    End Sub

    ''' <summary>
    ''' Only Enter commits the entry. The text is padded with spaces to at least 16 characters, and
    ''' the codes of its first 16 characters go into SYSCONFIG(0) to SYSCONFIG(15). Anything longer
    ''' is cut at 16.
    ''' </summary>
    Private Sub txt_install_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_install.KeyUp
        Dim j As Long
        Dim cntr As Integer
        Dim cntr2, temp4 As Byte
        Dim str1 As String

        If e.KeyCode <> Keys.Enter Then
            Exit Sub
        End If
        str1 = txt_install.Text
        j = Len(str1)
        If j < 16 Then
            Do Until j > 16

                str1 = str1 & " "
                j += 1
            Loop
        End If

        cntr = 0
        For cntr2 = 1 To 16
            SYSCONFIG(cntr) = Asc(Mid$(str1, cntr2, 1))
            cntr += 1
        Next
        screenupdate()
    End Sub

    ''' <summary>
    ''' After a Yes/No prompt that shows SYSCONFIG(65), this writes 76 fixed 10-character default
    ''' names into the table that getname reads. They fill bytes 2496 to 3255 (76 × 10).
    ''' </summary>
    Private Sub But_LDDIPnames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_LDDIPnames.Click
        Dim mystr As String
        Dim wake As Long
        Dim DDIPns() As Object = New Object() {"1 (FM 1)  ", _
                    "2 (FM 2)  ", _
                    "3 (FM 3)  ", _
                    "4 (FM 4)  ", _
                    "5 (PM 1)  ", _
                    "6 (PM 2)  ", _
                    "7 (PM 3)  ", _
                    "8 (PM 4)  ", _
                    "9 (PM 1)  ", _
                    "10 (PM 2) ", _
                    "11 (PM 3) ", _
                    "12 (PM 4) ", _
                    "13 (PM 5) ", _
                    "14 (PM 6) ", _
                    "15 (PM 7) ", _
                    "16 (PM 8) ", _
                    "17 (AUX A)", _
                    "18 (AUX B)", _
                    "19 (AUX C)", _
                    "20 (AUX D)", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    ", _
                    "Unused    "}
        wake = MsgBox(MyRS.GetString("Z_IPbvr20_1") & SYSCONFIG(65) & MyRS.GetString("Z_IPbvr20_2"), vbYesNo + vbQuestion, Application.ProductName & " - " & MyRS.GetString("Z_SysQuery"))
        If wake = vbNo Then Exit Sub

        Dim cntr As Integer
        Dim cntr1, cntr2 As Byte
        cntr = 2496
        ' Every entry is exactly 10 characters, so Mid over positions 1 to 10 never runs past the
        ' end of a string.
        For cntr1 = 0 To 76 - 1


            mystr = DDIPns(cntr1)
            cntr2 = 1
            Do While cntr2 < 11

                SYSCONFIG(cntr) = Asc(Mid(mystr, cntr2, 1))
                cntr2 = cntr2 + 1
                cntr = cntr + 1
            Loop
        Next cntr1
        screenupdate()
    End Sub

End Class
