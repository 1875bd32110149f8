' Builds a default configuration image in the shared SYSCONFIG buffer. createNewFile can ask the
' user to confirm first. It then zeroes the first 5120 bytes and writes the 16-character system
' name. Next it writes a block of fixed settings at offsets 64 to 102. It then fills four
' back-to-back tables of 10-byte text labels for buttons, inputs, relays and GPO outputs, one
' character code per byte. The label arrays are local and rebuilt on every call, and screenupdate
' runs only once the whole image has been written.
Partial Public Class mdi_Config
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When prompt is True the user must confirm with Yes; when False the reset goes ahead without
    ''' asking. Answering No leaves SYSCONFIG untouched.
    ''' </summary>
    Private Sub createNewFile(ByVal prompt As Boolean)
        ' z, m and n are Byte counters. The label loop runs m to 242 and stops at 243, which still
        ' fits in a Byte. Raising that bound to 255 would overflow when the counter steps past
        ' 255.
        Dim response As Object, s As String, z As Byte, m As Byte, n As Byte
        ' Every label is exactly 10 characters, padded with trailing spaces, because the copy loop
        ' reads characters 1 to 10. A shorter label makes Mid return an empty string, and Asc
        ' raises an error on it. Text past 10 characters is dropped.
        Dim btnDesc(127) As Object                               'temporary label array
        Dim inpDesc(75) As Object                                'temporary label array
        Dim relDesc(29) As Object                                'temporary label array
        Dim gpoDesc(8) As Object                                 'temporary label array
        Dim cOff(109) As Object                                  'temporary CTC lookup array
        ' Running write position into SYSCONFIG. It moves forward by one for each byte written and
        ' is reset at each table start.
        Dim ptr As Integer

        'initialisation of temp boxes moved here as we may have changed languages in an upgrade

        btnDesc(0) = "Button 001"
        btnDesc(1) = "Button 002"
        btnDesc(2) = "Button 003"
        btnDesc(3) = "Button 004"
        btnDesc(4) = "Button 005"
        btnDesc(5) = "Button 006"
        btnDesc(6) = "Button 007"
        btnDesc(7) = "Button 008"
        btnDesc(8) = "Button 009"
        btnDesc(9) = "Button 010"
        btnDesc(10) = "Button 011"
        btnDesc(11) = "Button 012"
        btnDesc(12) = "Button 013"
        btnDesc(13) = "Button 014"
        btnDesc(14) = "Button 015"
        btnDesc(15) = "Button 016"
        btnDesc(16) = "Button 017"
        btnDesc(17) = "Button 018"
        btnDesc(18) = "Button 019"
        btnDesc(19) = "Button 020"
        btnDesc(20) = "Button 021"
        btnDesc(21) = "Button 022"
        btnDesc(22) = "Button 023"
        btnDesc(23) = "Button 024"
        btnDesc(24) = "Button 025"
        btnDesc(25) = "Button 026"
        btnDesc(26) = "Button 027"
        btnDesc(27) = "Button 028"
        btnDesc(28) = "Button 029"
        btnDesc(29) = "Button 030"
        btnDesc(30) = "Button 031"
        btnDesc(31) = "Button 032"
        btnDesc(32) = "Button 033"
        btnDesc(33) = "Button 034"
        btnDesc(34) = "Button 035"
        btnDesc(35) = "Button 036"
        btnDesc(36) = "Button 037"
        btnDesc(37) = "Button 038"
        btnDesc(38) = "Button 039"
        btnDesc(39) = "Button 040"
        btnDesc(40) = "Button 041"
        btnDesc(41) = "Button 042"
        btnDesc(42) = "Button 043"
        btnDesc(43) = "Button 044"
        btnDesc(44) = "Button 045"
        btnDesc(45) = "Button 046"
        btnDesc(46) = "Button 047"
        btnDesc(47) = "Button 048"
        btnDesc(48) = "Button 049"
        btnDesc(49) = "Button 050"
        btnDesc(50) = "Button 051"
        btnDesc(51) = "Button 052"
        btnDesc(52) = "Button 053"
        btnDesc(53) = "Button 054"
        btnDesc(54) = "Button 055"
        btnDesc(55) = "Button 056"
        btnDesc(56) = "Button 057"
        btnDesc(57) = "Button 058"
        btnDesc(58) = "Button 059"
        btnDesc(59) = "Button 060"
        btnDesc(60) = "Button 061"
        btnDesc(61) = "Button 062"
        btnDesc(62) = "Button 063"
        btnDesc(63) = "Button 064"
        btnDesc(64) = "Button 065"
        btnDesc(65) = "Button 066"
        btnDesc(66) = "Button 067"
        btnDesc(67) = "Button 068"
        btnDesc(68) = "Button 069"
        btnDesc(69) = "Button 070"
        btnDesc(70) = "Button 071"
        btnDesc(71) = "Button 072"
        btnDesc(72) = "Button 073"
        btnDesc(73) = "Button 074"
        btnDesc(74) = "Button 075"
        btnDesc(75) = "Button 076"
        btnDesc(76) = "Button 077"
        btnDesc(77) = "Button 078"
        btnDesc(78) = "Button 079"
        btnDesc(79) = "Button 080"
        btnDesc(80) = "Button 081"
        btnDesc(81) = "Button 082"
        btnDesc(82) = "Button 083"
        btnDesc(83) = "Button 084"
        btnDesc(84) = "Button 085"
        btnDesc(85) = "Button 086"
        btnDesc(86) = "Button 087"
        btnDesc(87) = "Button 088"
        btnDesc(88) = "Button 089"
        btnDesc(89) = "Button 090"
        btnDesc(90) = "Button 091"
        btnDesc(91) = "Button 092"
        btnDesc(92) = "Button 093"
        btnDesc(93) = "Button 094"
        btnDesc(94) = "Button 095"
        btnDesc(95) = "Button 096"
        btnDesc(96) = "Button 097"
        btnDesc(97) = "Button 098"
        btnDesc(98) = "Button 099"
        btnDesc(99) = "Button 100"
        btnDesc(100) = "Button 101"
        btnDesc(101) = "Button 102"
        btnDesc(102) = "Button 103"
        btnDesc(103) = "Button 104"
        btnDesc(104) = "Button 105"
        btnDesc(105) = "Button 106"
        btnDesc(106) = "Button 107"
        btnDesc(107) = "Button 108"
        btnDesc(108) = "Button 109"
        btnDesc(109) = "Button 110"
        btnDesc(110) = "Button 111"
        btnDesc(111) = "Button 112"
        btnDesc(112) = "Button 113"
        btnDesc(113) = "Button 114"
        btnDesc(114) = "Button 115"
        btnDesc(115) = "Button 116"
        btnDesc(116) = "Button 117"
        btnDesc(117) = "Button 118"
        btnDesc(118) = "Button 119"
        btnDesc(119) = "Button 120"
        btnDesc(120) = "Button 121"
        btnDesc(121) = "Button 122"
        btnDesc(122) = "Button 123"
        btnDesc(123) = "Button 124"
        btnDesc(124) = "Button 125"
        btnDesc(125) = "Button 126"
        btnDesc(126) = "Button 127"
        btnDesc(127) = "Button 128"
        ' The 76 input labels are ordered as paired a/b entries for inputs 1 to 8 (16 entries),
        ' then single entries for inputs 9 to 68 (60 entries). This count must match the m range
        ' 128 to 203 in the loop below.
        inpDesc(0) = "Input 1a  "
        inpDesc(1) = "Input 1b  "
        inpDesc(2) = "Input 2a  "
        inpDesc(3) = "Input 2b  "
        inpDesc(4) = "Input 3a  "
        inpDesc(5) = "Input 3b  "
        inpDesc(6) = "Input 4a  "
        inpDesc(7) = "Input 4b  "
        inpDesc(8) = "Input 5a  "
        inpDesc(9) = "Input 5b  "
        inpDesc(10) = "Input 6a  "
        inpDesc(11) = "Input 6b  "
        inpDesc(12) = "Input 7a  "
        inpDesc(13) = "Input 7b  "
        inpDesc(14) = "Input 8a  "
        inpDesc(15) = "Input 8b  "
        inpDesc(16) = "Input 9   "
        inpDesc(17) = "Input 10  "
        inpDesc(18) = "Input 11  "
        inpDesc(19) = "Input 12  "
        inpDesc(20) = "Input 13  "
        inpDesc(21) = "Input 14  "
        inpDesc(22) = "Input 15  "
        inpDesc(23) = "Input 16  "
        inpDesc(24) = "Input 17  "
        inpDesc(25) = "Input 18  "
        inpDesc(26) = "Input 19  "
        inpDesc(27) = "Input 20  "
        inpDesc(28) = "Input 21  "
        inpDesc(29) = "Input 22  "
        inpDesc(30) = "Input 23  "
        inpDesc(31) = "Input 24  "
        inpDesc(32) = "Input 25  "
        inpDesc(33) = "Input 26  "
        inpDesc(34) = "Input 27  "
        inpDesc(35) = "Input 28  "
        inpDesc(36) = "Input 29  "
        inpDesc(37) = "Input 30  "
        inpDesc(38) = "Input 31  "
        inpDesc(39) = "Input 32  "
        inpDesc(40) = "Input 33  "
        inpDesc(41) = "Input 34  "
        inpDesc(42) = "Input 35  "
        inpDesc(43) = "Input 36  "
        inpDesc(44) = "Input 37  "
        inpDesc(45) = "Input 38  "
        inpDesc(46) = "Input 39  "
        inpDesc(47) = "Input 40  "
        inpDesc(48) = "Input 41  "
        inpDesc(49) = "Input 42  "
        inpDesc(50) = "Input 43  "
        inpDesc(51) = "Input 44  "
        inpDesc(52) = "Input 45  "
        inpDesc(53) = "Input 46  "
        inpDesc(54) = "Input 47  "
        inpDesc(55) = "Input 48  "
        inpDesc(56) = "Input 49  "
        inpDesc(57) = "Input 50  "
        inpDesc(58) = "Input 51  "
        inpDesc(59) = "Input 52  "
        inpDesc(60) = "Input 53  "
        inpDesc(61) = "Input 54  "
        inpDesc(62) = "Input 55  "
        inpDesc(63) = "Input 56  "
        inpDesc(64) = "Input 57  "
        inpDesc(65) = "Input 58  "
        inpDesc(66) = "Input 59  "
        inpDesc(67) = "Input 60  "
        inpDesc(68) = "Input 61  "
        inpDesc(69) = "Input 62  "
        inpDesc(70) = "Input 63  "
        inpDesc(71) = "Input 64  "
        inpDesc(72) = "Input 65  "
        inpDesc(73) = "Input 66  "
        inpDesc(74) = "Input 67  "
        inpDesc(75) = "Input 68  "
        ' 30 relay labels: Evac, Alert, DVA 3 to DVA 27 (25 entries), then Silenced, Test and
        ' Disabled. This count matches m = 204 to 233.
        relDesc(0) = "Evac      "
        relDesc(1) = "Alert     "
        relDesc(2) = "DVA 3     "
        relDesc(3) = "DVA 4     "
        relDesc(4) = "DVA 5     "
        relDesc(5) = "DVA 6     "
        relDesc(6) = "DVA 7     "
        relDesc(7) = "DVA 8     "
        relDesc(8) = "DVA 9     "
        relDesc(9) = "DVA 10    "
        relDesc(10) = "DVA 11    "
        relDesc(11) = "DVA 12    "
        relDesc(12) = "DVA 13    "
        relDesc(13) = "DVA 14    "
        relDesc(14) = "DVA 15    "
        relDesc(15) = "DVA 16    "
        relDesc(16) = "DVA 17    "
        relDesc(17) = "DVA 18    "
        relDesc(18) = "DVA 19    "
        relDesc(19) = "DVA 20    "
        relDesc(20) = "DVA 21    "
        relDesc(21) = "DVA 22    "
        relDesc(22) = "DVA 23    "
        relDesc(23) = "DVA 24    "
        relDesc(24) = "DVA 25    "
        relDesc(25) = "DVA 26    "
        relDesc(26) = "DVA 27    "
        relDesc(27) = "Silenced  "
        relDesc(28) = "Test      "
        relDesc(29) = "Disabled  "
        ' Nine GPO labels, matching m = 234 to 242, the last pass of the label loop.
        gpoDesc(0) = "RS485     "
        gpoDesc(1) = "BYPASS    "
        gpoDesc(2) = "AUDIO     "
        gpoDesc(3) = "DVA       "
        gpoDesc(4) = "ACO-RPC   "
        gpoDesc(5) = "ACO-LINE  "
        gpoDesc(6) = "ANALOG    "
        gpoDesc(7) = "CONTACT   "
        gpoDesc(8) = "COMMON    "
        cOff(0) = 1
        cOff(1) = 2
        cOff(2) = 3
        cOff(3) = 4
        cOff(4) = 5
        cOff(5) = 6
        cOff(6) = 7
        cOff(7) = 8
        cOff(8) = 9
        cOff(9) = 10
        cOff(10) = 11
        cOff(11) = 12
        cOff(12) = 13
        cOff(13) = 14
        cOff(14) = 15
        cOff(15) = 16
        cOff(16) = 17
        cOff(17) = 18
        cOff(18) = 19
        cOff(19) = 20
        cOff(20) = 21
        cOff(21) = 22
        cOff(22) = 23
        cOff(23) = 24
        cOff(24) = 25
        cOff(25) = 26
        cOff(26) = 27
        cOff(27) = 28
        cOff(28) = 29
        cOff(29) = 30
        cOff(30) = 31
        cOff(31) = 32
        cOff(32) = 33
        cOff(33) = 34
        cOff(34) = 35
        cOff(35) = 36
        cOff(36) = 37
        cOff(37) = 38
        cOff(38) = 39
        cOff(39) = 40
        cOff(40) = 41
        cOff(41) = 42
        cOff(42) = 43
        cOff(43) = 44
        cOff(44) = 45
        cOff(45) = 46
        cOff(46) = 47
        cOff(47) = 48
        cOff(48) = 49
        cOff(49) = 50
        cOff(50) = 51
        cOff(51) = 52
        cOff(52) = 53
        cOff(53) = 54
        cOff(54) = 55
        cOff(55) = 56
        cOff(56) = 57
        cOff(57) = 58
        cOff(58) = 59
        cOff(59) = 60
        cOff(60) = 61
        cOff(61) = 62
        cOff(62) = 63
        cOff(63) = 64
        cOff(64) = 65
        cOff(65) = 66
        cOff(66) = 67
        cOff(67) = 68
        cOff(68) = 69
        cOff(69) = 70
        cOff(70) = 71
        cOff(71) = 72
        cOff(72) = 73
        cOff(73) = 74
        cOff(74) = 75
        cOff(75) = 76
        cOff(76) = 0
        cOff(77) = 0
        cOff(78) = 0
        cOff(79) = 0
        cOff(80) = 81
        cOff(81) = 82
        cOff(82) = 83
        cOff(83) = 84
        cOff(84) = 85
        cOff(85) = 86
        cOff(86) = 87
        cOff(87) = 88
        cOff(88) = 89
        cOff(89) = 90
        cOff(90) = 91
        cOff(91) = 92
        cOff(92) = 93
        cOff(93) = 94
        cOff(94) = 95
        cOff(95) = 96
        cOff(96) = 97
        cOff(97) = 98
        cOff(98) = 99
        cOff(99) = 100
        cOff(100) = 101
        cOff(101) = 102
        cOff(102) = 103
        cOff(103) = 104
        cOff(104) = 105
        cOff(105) = 106
        cOff(106) = 107
        cOff(107) = 108
        cOff(108) = 109
        cOff(109) = 110

        If prompt Then
            ' The question and title text come from MyRS resource strings, with the application's
            ' product name in front of the title.
            response = MsgBox(MyRS.GetString("Z_NewPrompt"), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Application.ProductName & " - " & MyRS.GetString("Z_SysQuery"))
        Else
            response = MsgBoxResult.Yes
        End If

        ' Only No ends the method early. A Yes answer, or the forced Yes when prompt is False,
        ' carries on into the reset.
        If response = MsgBoxResult.No Then Exit Sub
        ' Clearing 5120 elements from index 0 means any byte not written below ends as zero. That
        ' covers 70, 84, 103 to 1215, and everything after 3645. SYSCONFIG must hold at least 5120
        ' elements or Array.Clear raises an error.
        Array.Clear(SYSCONFIG, 0, 5120)                                 'zero all config data
        ptr = 0
        s = "New Installation"
        ' Mid(s, z) returns the tail of s from position z, and Asc takes its first character, so
        ' each pass stores one character code. "New Installation" is exactly 16 characters, so
        ' bytes 0 to 15 are filled with no padding.
        For z = 1 To 16                                                 'enter initial system name
            SYSCONFIG(ptr) = Asc(Mid(s, z))
            ptr = ptr + 1
        Next
        ' Fixed default settings fill offsets 64 to 102. Offsets 70 and 84 are not assigned, so
        ' they keep the zero from the clear. The explicit zero assignments only repeat what the
        ' clear already did.
        SYSCONFIG(64) = 2
        SYSCONFIG(65) = 2
        SYSCONFIG(66) = 3
        SYSCONFIG(67) = 6
        SYSCONFIG(68) = 24
        SYSCONFIG(69) = 0
        SYSCONFIG(71) = 3
        SYSCONFIG(72) = 0
        SYSCONFIG(73) = 0
        SYSCONFIG(74) = 0
        SYSCONFIG(75) = 15
        SYSCONFIG(76) = 0
        SYSCONFIG(77) = 0
        SYSCONFIG(78) = 0
        SYSCONFIG(79) = 0
        SYSCONFIG(80) = 0
        SYSCONFIG(81) = 0
        SYSCONFIG(82) = 0
        SYSCONFIG(83) = 0
        SYSCONFIG(85) = &H91
        SYSCONFIG(86) = &HFF
        SYSCONFIG(87) = &H78
        SYSCONFIG(88) = 0
        SYSCONFIG(89) = 0
        SYSCONFIG(90) = 0
        SYSCONFIG(91) = 2
        SYSCONFIG(92) = 0
        SYSCONFIG(93) = 0
        SYSCONFIG(94) = 0
        SYSCONFIG(95) = 0
        SYSCONFIG(96) = 0
        SYSCONFIG(97) = 0
        SYSCONFIG(98) = 0
        SYSCONFIG(99) = &HAA
        SYSCONFIG(100) = &H0
        SYSCONFIG(101) = &H0
        SYSCONFIG(102) = &H0
        ' The button label table starts here: 128 labels of 10 bytes run from 1216 to 2495.
        ptr = 1216                                                      '76 inputs with default logic = 0 and 0 = active =0 so quick clear

        n = 0
        ' One pass writes one 10-byte label. m picks the table: 0 to 127 buttons, 128 to 203
        ' inputs, 204 to 233 relays, 234 to 242 GPO, which is 243 labels in all. n is the index
        ' within the current label array.
        For m = 0 To 242                                                'set all the default bits
            ' The nested tests check the lower tables first, so each range boundary only needs an
            ' upper limit.
            If m < 128 Then
                s = btnDesc(n)                                          'label array position
            Else
                If m < 204 Then
                    ' Table starts are set only on the first pass of each range. After that, ptr
                    ' simply keeps advancing through the table.
                    If m = 128 Then
                        ' After 128 button labels, ptr is already 1216 + 1280 = 2496. This reset
                        ' pins the input table to 2496 even if the button table size changes.
                        ptr = 2496                                      'set ptr to inputs
                        n = 0
                    End If
                    ' n runs 0 to 75 here, covering the whole 76-entry input array.
                    s = inpDesc(n)                                      'label array position
                Else
                    If m < 234 Then
                        ' The first relay pass starts the relay table at a fixed offset.
                        If m = 204 Then
                            ' After 76 input labels, ptr is already 2496 + 760 = 3256. The reset
                            ' keeps the relay table at that fixed address.
                            ptr = 3256                                  'set ptr to relays
                            n = 0
                        End If
                        ' n runs 0 to 29, the full 30-entry relay array.
                        s = relDesc(n)                                  'label array position
                    Else
                        If m = 234 Then
                            ' After 30 relay labels, ptr is 3256 + 300 = 3556. The nine GPO labels
                            ' then fill 3556 to 3645.
                            ptr = 3556                                  'set ptr to gpo
                            n = 0
                        End If
                        ' n runs 0 to 8, the full 9-entry GPO array. A tenth pass here would index
                        ' past the end of gpoDesc.
                        s = gpoDesc(n)                                  'label array position
                    End If
                End If
            End If
            ' Each label takes exactly 10 bytes, with no length byte or terminator. The spaces in
            ' the label become part of the stored text.
            For z = 1 To 10
                ' Mid(s, z, 1) takes the single character at position z. Asc turns it into its
                ' character code for the buffer.
                SYSCONFIG(ptr) = Asc(Mid(s, z, 1))
                ptr = ptr + 1
            Next

            ' n moves on once per label and is set back to 0 at each table start. That way it
            ' always indexes from the beginning of the newly selected array.
            n = n + 1
        Next m

        ' The display refresh comes only after every byte of the new image has been written.
        ' Anything it reads from SYSCONFIG therefore sees the complete default configuration.
        screenupdate()

    End Sub

End Class
