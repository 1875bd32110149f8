' Edits the shared SYSCONFIG byte array straight from form controls: function-key bit fields, the
' ACO table and its per-unit slot width, the zone and channel counts, and the VA indication bits.
' Each function-key group is a bit field whose start offset is picked by whichever FKey panel is
' expanded, and list selections set or clear bits in that field. The ACO table fills bytes 128 to
' 1087, split into equal slots whose width in byte 87 comes from a unit count. Clearing,
' recalculating and reorganising that table all work on the same 960-byte range. The function-key,
' ACO-clear and combo-box handlers end with screenupdate, while the checkbox handlers only write
' their bit.
Imports System.Net.Sockets
Imports System.Net
Imports System.Text

Partial Public Class mdi_Config
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Starts a Move drag whose data is the ListViewItem object itself, not its text.
    ''' </summary>
    Private Sub LV_fgrp_On_ItemDrag(sender As Object, e As System.Windows.Forms.ItemDragEventArgs) Handles LV_fgrp_On.ItemDrag
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub

    ''' <summary>
    ''' With setclr False, clears the bits of the selected functions in LV_fgrp_On. With setclr
    ''' True, sets the bits of the selected functions in LV_fgrp_Off. Function number n maps to byte
    ''' offset + (n-1)\8 with bit weight 2^((n-1) Mod 8).
    ''' </summary>
    Private Sub toggle_func_buts2(ByVal setclr As Boolean)
        Dim numberOfSelected As Byte
        Dim h As Byte
        Dim iter As String
        Dim pos As Long
        Dim bitnum As Long
        Dim funcnum As Byte
        Dim offset As Long

        ' Panels are tested in order, so the first expanded one decides. Their blocks start 20
        ' bytes apart, which is 160 function bits each. If no panel is expanded, offset keeps its
        ' default of 0.
        If FKey1.Expanded Then
            offset = 3784
        ElseIf FKey2.Expanded Then
            offset = 3804
        ElseIf FKey3.Expanded Then
            offset = 3824
        ElseIf FKey4.Expanded Then
            offset = 3844
        ElseIf FKey5.Expanded Then
            offset = 3864
        End If


        If setclr = False Then

            ' Walks every item and tests Selected on each one. The count and the index are both
            ' Bytes.
            numberOfSelected = LV_fgrp_On.Items.Count()
            h = 0
            While h < numberOfSelected
                'determine selected elements
                If LV_fgrp_On.Items.Item(h).Selected Then

                    ' convert function number to byte number and bit number
                    pos = offset
                    bitnum = 1 'bit weight
                    ' iter is a String, but VB converts it to a number for the comparison and the
                    ' increment, so it counts 1, 2, 3 and so on.
                    iter = 1
                    'First byte offset
                    funcnum = LV_fgrp_On.Items.Item(h).Text   ' funcnum is function_number
                    ' Doubles the weight funcnum-1 times and carries into the next byte at 256.
                    ' Example: funcnum 11 doubles ten times. The eighth doubling reaches 256, so
                    ' pos becomes offset+1 and the weight restarts at 1. Two more doublings give
                    ' weight 4, which is bit 2 of offset+1. Functions 0 and 1 both land on bit 0
                    ' of the first byte.
                    While iter < (funcnum)
                        bitnum = bitnum * 2
                        If bitnum = 256 Then
                            pos = pos + 1
                            bitnum = 1
                        End If
                        iter = iter + 1
                    End While
                    ' now set or clear bit nummer 
                    SYSCONFIG(pos) = SYSCONFIG(pos) Or bitnum
                    ' Or followed by Xor forces the bit on and then flips it off, so it ends
                    ' cleared whatever its previous state.
                    SYSCONFIG(pos) = SYSCONFIG(pos) Xor bitnum

                End If
                h = h + 1
            End While
        Else
            ' Uses the same mapping for the off list, but the bit is only ORed in, so the chosen
            ' functions become set.
            numberOfSelected = LV_fgrp_Off.Items.Count()
            h = 0
            While h < numberOfSelected
                If LV_fgrp_Off.Items.Item(h).Selected Then

                    ' convert function number to byte number and bit number
                    pos = offset
                    bitnum = 1 'bit weight
                    iter = 1
                    'First byte offset
                    funcnum = LV_fgrp_Off.Items.Item(h).Text   ' funcnum is function_number
                    While iter < (funcnum)
                        bitnum = bitnum * 2
                        If bitnum = 256 Then
                            pos = pos + 1
                            bitnum = 1
                        End If
                        iter = iter + 1
                    End While
                    ' now set or clear bit nummer 
                    SYSCONFIG(pos) = SYSCONFIG(pos) Or bitnum

                End If
                h = h + 1
            End While
        End If

        ' Refreshes once, after every selected item has been written.
        screenupdate()
    End Sub


    Private Sub cmdPrintFuncKeys_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPrintFuncKeys.Click
        ' Gives TEMPCONFIG a snapshot of the first 5120 bytes of SYSCONFIG at click time.
        ' ShowDialog then blocks until the dialog closes.
        Array.Copy(SYSCONFIG, TEMPCONFIG, 5120)
        frm_printfunckeys.ShowDialog()
    End Sub

    ''' <summary>
    ''' After a Yes, resets the ACO table with the flag value 8 of byte 85 cleared. ButtonX61 does
    ''' the same but sets the flag. AdjustACOdyntab only reorganises the table while this flag is
    ''' set.
    ''' </summary>
    Private Sub ButtonX60_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX60.Click

        Dim temp As Long
        ' MsgBox returns a MsgBoxResult. Any answer other than Yes leaves every byte unchanged.
        temp = (MsgBox(MyRS.GetString("Z_clearACO"), MsgBoxStyle.YesNo + MsgBoxStyle.Question, MyRS.GetString("Z_SysQuery")))
        If temp = MsgBoxResult.Yes Then
            ' Or then Xor clears flag value 8 regardless of its prior state and keeps the other
            ' bits.
            SYSCONFIG(85) = SYSCONFIG(85) Or 8
            SYSCONFIG(85) = SYSCONFIG(85) Xor 8


            ' Byte 87 is recomputed from the unit count in byte 69 before the table is zeroed, so
            ' width and contents are reset together.
            BVRADR_ACO = 0
            ACOnum = 1
            Calculate_ACO_dynamic_jump()
            clearACO()
            screenupdate()
        End If
    End Sub

    Private Sub ButtonX61_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX61.Click

        Dim temp As Long
        temp = (MsgBox(MyRS.GetString("Z_clearACO"), MsgBoxStyle.YesNo + MsgBoxStyle.Question, MyRS.GetString("Z_SysQuery")))
        If temp = MsgBoxResult.Yes Then

            ' Only ORs in flag value 8, leaving the rest of byte 85 as it was.
            SYSCONFIG(85) = SYSCONFIG(85) Or 8

            BVRADR_ACO = 0
            ACOnum = 1
            Calculate_ACO_dynamic_jump()

            clearACO()
            screenupdate()
        End If
    End Sub

    ''' <summary>
    ''' Zeroes bytes 128 (&amp;H80) through 1087 inclusive, the same 960 bytes that AdjustACOdyntab
    ''' rewrites.
    ''' </summary>
    Private Sub clearACO()
        For i As Integer = &H80 To 1087
            sysconfig(i) = 0
        Next
    End Sub

    ''' <summary>
    ''' Slot width is 960 / (units + 1), capped at 120 and truncated, then stored in byte 87.
    ''' Examples: 7 units give 960/8 = 120. 9 units give 96. 10 units give 87.27, which becomes 87.
    ''' 0 units give 960, capped to 120. 255 units give 3.75, which becomes 3.
    ''' </summary>
    Private Sub Calculate_ACO_dynamic_jump()
        Dim z As Double
        z = 960 / (SYSCONFIG(69) + 1)
        If z > 120.0 Then z = 120.0
        ' Fix truncates, so width × (units + 1) never exceeds 960.
        z = Fix(z)
        sysconfig(87) = CByte(z)
    End Sub

    ''' <summary>
    ''' Re-lays the ACO table when the control IntIp_MAXBVR gives a unit count different from byte
    ''' 69. Each unit's data stays at the start of its new slot. The new layout is built in tempACO,
    ''' copied back over bytes 128 to 1087, and LabelX97 is shown briefly.
    ''' </summary>
    Private Sub AdjustACOdyntab()
        Dim i, iii, count, jump, oldjump As Byte
        Dim z As Double
        Dim endpoint As Integer        ' nearest 960

        Dim tmp As Integer
        Dim indx As Integer
        Dim unititer As Byte
        ' tempACO starts all zero, so any slot space not filled from the old table stays zero.
        Dim tempACO(960) As Byte
        Array.Clear(tempACO, 0, 960)
        ' if active units same as accounted for do nothing
        ' if new unit have been added (all unconfigured units, add extra inserted ACO values in tab
        iii = sysconfig(69)
        ' iii is the old unit count read from byte 69, and count is the new one from the control.
        ' Both are Bytes.
        count = IntIp_MAXBVR.Value
        unititer = 0
        If iii = count Then Exit Sub

        ' For now it is supposed to manipulate and reorganise the ACO data, such that
        ' Possible growth in number of units, do not shift all data, only after graph is updated
        If (sysconfig(85) And 8) = 0 Then Exit Sub
        ' Nothing moves unless flag value 8 of byte 85 is set. The old width must be read from
        ' byte 87 before it is overwritten below.
        oldjump = sysconfig(87)
        ' Uses the same formula as Calculate_ACO_dynamic_jump, but with the new count.
        z = 960 / (count + 1)
        If z > 120.0 Then z = 120.0
        z = Fix(z)

        ' Byte 87 takes the new width at once, before any copying.
        jump = CByte(z)
        sysconfig(87) = jump

        ' endpoint is the largest multiple of jump that is not above 960. Jump 96 gives 960, and
        ' jump 87 gives 960 - 3 = 957.
        endpoint = 960 Mod jump
        endpoint = 960 - endpoint

        ' A wider slot means fewer units. Each old slot of oldjump bytes goes to the start of a
        ' new slot, and the remaining jump - oldjump bytes stay zero. Example: oldjump 80 (11
        ' units) to jump 120 (7 units): old 128-207 go to temp 0-79, temp 80-119 stay zero, and
        ' old 208-287 go to temp 120-199.
        If jump > oldjump Then
            indx = 128   ' points at old array start
            tmp = 0            ' pointer into new array
            While tmp < endpoint
                ' Stops after count + 1 slots, which matches the count + 1 divisor used for the
                ' width.
                If unititer > count Then Exit While
                'Write old data
                i = 0
                While i < oldjump
                    ' Copies one old slot. Only the outer loop tests endpoint.
                    tempACO(tmp) = sysconfig(indx)
                    indx = indx + 1
                    tmp = tmp + 1
                    i = i + 1
                End While
                'make new empty slots
                While i < jump
                    ' Advances only the destination, leaving the zero padding in place.
                    tmp = tmp + 1
                    i = i + 1
                End While
                ' One slot is done, and unititer counts slots for the stop test.
                unititer = unititer + 1
            End While
            'make ready for copy back
        Else
            ' Covers a narrower or equal slot, either more units or both counts hitting the 120
            ' cap. The first jump bytes of each old slot are kept and the rest of that old slot is
            ' skipped. Example: oldjump 120 to jump 96: old 128-223 go to temp 0-95, old 224-247
            ' are dropped, and old 248-343 go to temp 96-191.
            indx = 128   ' points at old array start
            tmp = 0            ' pointer into new array
            While tmp < endpoint
                ' Bounded by the old count here, since only iii + 1 old slots hold data.
                If unititer > iii Then Exit While
                'Write new free slots
                i = 0
                While i < jump
                    tempACO(tmp) = sysconfig(indx)
                    indx = indx + 1
                    tmp = tmp + 1
                    i = i + 1
                End While
                'make old data once again
                While i < oldjump
                    ' Advances only the source, past the part of the old slot that no longer fits.
                    indx = indx + 1
                    i = i + 1
                End While
                unititer = unititer + 1
            End While
        End If

        ' Writes all 960 rebuilt bytes back to 128-1087, the range that clearACO zeroes.
        indx = 128
        tmp = 0
        While tmp < 960
            sysconfig(indx) = tempACO(tmp)
            indx = indx + 1
            tmp = tmp + 1
        End While
        ' Turning Enabled off and on restarts the interval, so the label stays up for a full
        ' period even if it was already showing.
        LabelX97.Visible = True
        ACOmesstimer.Enabled = False
        ACOmesstimer.Enabled = True
    End Sub
    ''' <summary>
    ''' Works as a one-shot: the first tick hides the label and stops the timer.
    ''' </summary>
    Private Sub ACOmesstimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ACOmesstimer.Tick
        LabelX97.Visible = False
        ACOmesstimer.Enabled = False
    End Sub


    ''' <summary>
    ''' Selects tab index 4 and leaves only ButtonItem2 checked among the five buttons, so they act
    ''' like a radio group.
    ''' </summary>
    Private Sub ButtonItem2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem2.Click
        TabControl4.SelectedTabIndex = 4

        ButtonItem12.Checked = False
        ButtonItem13.Checked = False
        ButtonItem16.Checked = False
        ButtonItem1.Checked = False
        ButtonItem2.Checked = True
        screenupdate()

    End Sub

    Private Sub CBX_zoneCount_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CBX_zoneCount.SelectedIndexChanged
        ' Byte 89 holds a 1-based value: index 0 stores 1, and index 2 stores 3.
        sysconfig(89) = CBX_zoneCount.SelectedIndex + 1
        screenupdate()
    End Sub

    Private Sub CBX_dualChannels_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CBX_dualChannels.SelectedIndexChanged
        ' Byte 90 stores the 0-based index unchanged, unlike byte 89.
        sysconfig(90) = CBX_dualChannels.SelectedIndex
        screenupdate()
    End Sub

    '!      VA INDICATION BITS                                   ******************************************

    Private Sub CheckBoxX20_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX20.CheckedChanged
        ' Each handler from CheckBoxX20 to CheckBoxX79 owns one bit. It clears the bit with an AND
        ' mask of all other bits, then ORs it back only when the box is Checked, so Unchecked and
        ' Indeterminate both leave 0. X20 to X27 are bits 0 to 7 of byte 95. CheckedChanged also
        ' fires when Checked is set from code.
        SYSCONFIG(95) = SYSCONFIG(95) And &HFE  ' mask out the bit change
        If CheckBoxX20.CheckState = CheckState.Checked Then
            SYSCONFIG(95) = SYSCONFIG(95) Or 1
        End If
    End Sub

    Private Sub CheckBoxX21_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX21.CheckedChanged
        SYSCONFIG(95) = SYSCONFIG(95) And &HFD  ' mask out the bit change
        If CheckBoxX21.CheckState = CheckState.Checked Then
            SYSCONFIG(95) = SYSCONFIG(95) Or 2
        End If
    End Sub

    Private Sub CheckBoxX22_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX22.CheckedChanged
        SYSCONFIG(95) = SYSCONFIG(95) And &HFB  ' mask out the bit change
        If CheckBoxX22.CheckState = CheckState.Checked Then
            SYSCONFIG(95) = SYSCONFIG(95) Or 4
        End If
    End Sub

    Private Sub CheckBoxX23_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX23.CheckedChanged
        SYSCONFIG(95) = SYSCONFIG(95) And &HF7  ' mask out the bit change
        ' Example: with byte 95 at &H05, checking X23 gives &H0D, and unchecking ANDs with &HF7
        ' back to &H05.
        If CheckBoxX23.CheckState = CheckState.Checked Then
            SYSCONFIG(95) = SYSCONFIG(95) Or 8
        End If

    End Sub

    Private Sub CheckBoxX24_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX24.CheckedChanged
        SYSCONFIG(95) = SYSCONFIG(95) And &HEF  ' mask out the bit change

        If CheckBoxX24.CheckState = CheckState.Checked Then
            SYSCONFIG(95) = SYSCONFIG(95) Or &H10
        End If

    End Sub

    Private Sub CheckBoxX25_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX25.CheckedChanged
        SYSCONFIG(95) = SYSCONFIG(95) And &HDF  ' mask out the bit change
        If CheckBoxX25.CheckState = CheckState.Checked Then
            SYSCONFIG(95) = SYSCONFIG(95) Or &H20
        End If
    End Sub

    Private Sub CheckBoxX26_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX26.CheckedChanged
        SYSCONFIG(95) = SYSCONFIG(95) And &HBF  ' mask out the bit change
        If CheckBoxX26.CheckState = CheckState.Checked Then
            SYSCONFIG(95) = SYSCONFIG(95) Or &H40
        End If
    End Sub

    Private Sub CheckBoxX27_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX27.CheckedChanged
        SYSCONFIG(95) = SYSCONFIG(95) And &H7F  ' mask out the bit change
        If CheckBoxX27.CheckState = CheckState.Checked Then
            SYSCONFIG(95) = SYSCONFIG(95) Or &H80
        End If
    End Sub

    Private Sub CheckBoxX28_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX28.CheckedChanged
        ' X28 to X35 map to bits 0 to 7 of byte 96, with the same pattern.
        SYSCONFIG(96) = SYSCONFIG(96) And &HFE  ' mask out the bit change
        If CheckBoxX28.CheckState = CheckState.Checked Then
            SYSCONFIG(96) = SYSCONFIG(96) Or 1
        End If
    End Sub

    Private Sub CheckBoxX29_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX29.CheckedChanged
        SYSCONFIG(96) = SYSCONFIG(96) And &HFD  ' mask out the bit change
        If CheckBoxX29.CheckState = CheckState.Checked Then
            SYSCONFIG(96) = SYSCONFIG(96) Or 2
        End If
    End Sub

    Private Sub CheckBoxX30_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX30.CheckedChanged
        SYSCONFIG(96) = SYSCONFIG(96) And &HFB  ' mask out the bit change
        If CheckBoxX30.CheckState = CheckState.Checked Then
            SYSCONFIG(96) = SYSCONFIG(96) Or 4
        End If
    End Sub

    Private Sub CheckBoxX31_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX31.CheckedChanged
        SYSCONFIG(96) = SYSCONFIG(96) And &HF7  ' mask out the bit change
        If CheckBoxX31.CheckState = CheckState.Checked Then
            SYSCONFIG(96) = SYSCONFIG(96) Or 8
        End If
    End Sub

    Private Sub CheckBoxX32_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX32.CheckedChanged
        SYSCONFIG(96) = SYSCONFIG(96) And &HEF  ' mask out the bit change
        If CheckBoxX32.CheckState = CheckState.Checked Then
            SYSCONFIG(96) = SYSCONFIG(96) Or &H10
        End If
    End Sub

    Private Sub CheckBoxX33_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX33.CheckedChanged
        SYSCONFIG(96) = SYSCONFIG(96) And &HDF  ' mask out the bit change
        If CheckBoxX33.CheckState = CheckState.Checked Then
            SYSCONFIG(96) = SYSCONFIG(96) Or &H20
        End If
    End Sub

    Private Sub CheckBoxX34_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX34.CheckedChanged
        SYSCONFIG(96) = SYSCONFIG(96) And &HBF  ' mask out the bit change
        If CheckBoxX34.CheckState = CheckState.Checked Then
            SYSCONFIG(96) = SYSCONFIG(96) Or &H40
        End If
    End Sub

    Private Sub CheckBoxX35_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX35.CheckedChanged
        ' &H7F keeps bits 0 to 6, so only bit 7 is rewritten.
        SYSCONFIG(96) = SYSCONFIG(96) And &H7F  ' mask out the bit change
        If CheckBoxX35.CheckState = CheckState.Checked Then
            SYSCONFIG(96) = SYSCONFIG(96) Or &H80
        End If
    End Sub
    Private Sub CheckBoxX36_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX36.CheckedChanged
        ' X36 to X43 map to bits 0 to 7 of byte 97.
        SYSCONFIG(97) = SYSCONFIG(97) And &HFE  ' mask out the bit change
        If CheckBoxX36.CheckState = CheckState.Checked Then
            SYSCONFIG(97) = SYSCONFIG(97) Or 1
        End If
    End Sub

    Private Sub CheckBoxX37_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX37.CheckedChanged
        SYSCONFIG(97) = SYSCONFIG(97) And &HFD  ' mask out the bit change
        If CheckBoxX37.CheckState = CheckState.Checked Then
            SYSCONFIG(97) = SYSCONFIG(97) Or 2
        End If
    End Sub

    Private Sub CheckBoxX38_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX38.CheckedChanged
        SYSCONFIG(97) = SYSCONFIG(97) And &HFB  ' mask out the bit change
        If CheckBoxX38.CheckState = CheckState.Checked Then
            SYSCONFIG(97) = SYSCONFIG(97) Or 4
        End If
    End Sub

    Private Sub CheckBoxX39_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX39.CheckedChanged
        SYSCONFIG(97) = SYSCONFIG(97) And &HF7  ' mask out the bit change
        If CheckBoxX39.CheckState = CheckState.Checked Then
            SYSCONFIG(97) = SYSCONFIG(97) Or 8
        End If

    End Sub

    Private Sub CheckBoxX40_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX40.CheckedChanged
        SYSCONFIG(97) = SYSCONFIG(97) And &HEF  ' mask out the bit change
        If CheckBoxX40.CheckState = CheckState.Checked Then
            SYSCONFIG(97) = SYSCONFIG(97) Or &H10
        End If
    End Sub

    Private Sub CheckBoxX41_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX41.CheckedChanged
        SYSCONFIG(97) = SYSCONFIG(97) And &HDF  ' mask out the bit change
        If CheckBoxX41.CheckState = CheckState.Checked Then
            SYSCONFIG(97) = SYSCONFIG(97) Or &H20
        End If
    End Sub

    Private Sub CheckBoxX42_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX42.CheckedChanged
        SYSCONFIG(97) = SYSCONFIG(97) And &HBF  ' mask out the bit change
        If CheckBoxX42.CheckState = CheckState.Checked Then
            SYSCONFIG(97) = SYSCONFIG(97) Or &H40
        End If
    End Sub

    Private Sub CheckBoxX43_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX43.CheckedChanged
        SYSCONFIG(97) = SYSCONFIG(97) And &H7F  ' mask out the bit change
        If CheckBoxX43.CheckState = CheckState.Checked Then
            SYSCONFIG(97) = SYSCONFIG(97) Or &H80
        End If
    End Sub

    Private Sub CheckBoxX44_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX44.CheckedChanged
        ' X44 to X49 use only bits 0 to 5 of byte 98 (1 to &H20). Bits 6 and 7 are not touched
        ' here.
        SYSCONFIG(98) = SYSCONFIG(98) And &HFE  ' mask out the bit change
        If CheckBoxX44.CheckState = CheckState.Checked Then
            SYSCONFIG(98) = SYSCONFIG(98) Or 1
        End If
    End Sub

    Private Sub CheckBoxX45_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX45.CheckedChanged
        SYSCONFIG(98) = SYSCONFIG(98) And &HFD  ' mask out the bit change
        If CheckBoxX45.CheckState = CheckState.Checked Then
            SYSCONFIG(98) = SYSCONFIG(98) Or 2
        End If
    End Sub

    Private Sub CheckBoxX46_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX46.CheckedChanged
        SYSCONFIG(98) = SYSCONFIG(98) And &HFB  ' mask out the bit change
        If CheckBoxX46.CheckState = CheckState.Checked Then
            SYSCONFIG(98) = SYSCONFIG(98) Or 4
        End If
    End Sub

    Private Sub CheckBoxX47_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX47.CheckedChanged
        SYSCONFIG(98) = SYSCONFIG(98) And &HF7  ' mask out the bit change
        If CheckBoxX47.CheckState = CheckState.Checked Then
            SYSCONFIG(98) = SYSCONFIG(98) Or 8
        End If
    End Sub

    Private Sub CheckBoxX48_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX48.CheckedChanged
        SYSCONFIG(98) = SYSCONFIG(98) And &HEF  ' mask out the bit change
        If CheckBoxX48.CheckState = CheckState.Checked Then
            SYSCONFIG(98) = SYSCONFIG(98) Or &H10
        End If
    End Sub

    Private Sub CheckBoxX49_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX49.CheckedChanged
        SYSCONFIG(98) = SYSCONFIG(98) And &HDF  ' mask out the bit change
        If CheckBoxX49.CheckState = CheckState.Checked Then
            SYSCONFIG(98) = SYSCONFIG(98) Or &H20
        End If
    End Sub

    Private Sub CheckBoxX50_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX50.CheckedChanged
        ' X50 to X57 map to bits 0 to 7 of byte 91, which comes before the byte-95 group in
        ' address order.
        SYSCONFIG(91) = SYSCONFIG(91) And &HFE  ' mask out the bit change
        If CheckBoxX50.CheckState = CheckState.Checked Then
            SYSCONFIG(91) = SYSCONFIG(91) Or 1
        End If
    End Sub

    Private Sub CheckBoxX51_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX51.CheckedChanged
        SYSCONFIG(91) = SYSCONFIG(91) And &HFD  ' mask out the bit change
        If CheckBoxX51.CheckState = CheckState.Checked Then
            SYSCONFIG(91) = SYSCONFIG(91) Or 2
        End If
    End Sub

    Private Sub CheckBoxX52_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX52.CheckedChanged
        SYSCONFIG(91) = SYSCONFIG(91) And &HFB  ' mask out the bit change
        If CheckBoxX52.CheckState = CheckState.Checked Then
            SYSCONFIG(91) = SYSCONFIG(91) Or 4
        End If
    End Sub

    Private Sub CheckBoxX53_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX53.CheckedChanged
        SYSCONFIG(91) = SYSCONFIG(91) And &HF7  ' mask out the bit change
        If CheckBoxX53.CheckState = CheckState.Checked Then
            SYSCONFIG(91) = SYSCONFIG(91) Or 8
        End If
    End Sub

    Private Sub CheckBoxX54_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX54.CheckedChanged
        SYSCONFIG(91) = SYSCONFIG(91) And &HEF  ' mask out the bit change
        If CheckBoxX54.CheckState = CheckState.Checked Then
            SYSCONFIG(91) = SYSCONFIG(91) Or &H10
        End If
    End Sub

    Private Sub CheckBoxX55_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX55.CheckedChanged
        SYSCONFIG(91) = SYSCONFIG(91) And &HDF  ' mask out the bit change
        If CheckBoxX55.CheckState = CheckState.Checked Then
            SYSCONFIG(91) = SYSCONFIG(91) Or &H20
        End If
    End Sub

    Private Sub CheckBoxX56_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX56.CheckedChanged
        SYSCONFIG(91) = SYSCONFIG(91) And &HBF  ' mask out the bit change
        If CheckBoxX56.CheckState = CheckState.Checked Then
            SYSCONFIG(91) = SYSCONFIG(91) Or &H40
        End If
    End Sub

    Private Sub CheckBoxX57_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX57.CheckedChanged
        ' X57 is the top bit, and the mask leaves bits 0 to 6 of byte 91 as they were.
        SYSCONFIG(91) = SYSCONFIG(91) And &H7F  ' mask out the bit change
        If CheckBoxX57.CheckState = CheckState.Checked Then
            SYSCONFIG(91) = SYSCONFIG(91) Or &H80
        End If
    End Sub

    Private Sub CheckBoxX58_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX58.CheckedChanged
        ' X58 to X65 map to bits 0 to 7 of byte 92.
        SYSCONFIG(92) = SYSCONFIG(92) And &HFE  ' mask out the bit change
        If CheckBoxX58.CheckState = CheckState.Checked Then
            SYSCONFIG(92) = SYSCONFIG(92) Or 1
        End If
    End Sub

    Private Sub CheckBoxX59_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX59.CheckedChanged
        SYSCONFIG(92) = SYSCONFIG(92) And &HFD  ' mask out the bit change
        If CheckBoxX59.CheckState = CheckState.Checked Then
            SYSCONFIG(92) = SYSCONFIG(92) Or 2
        End If
    End Sub

    Private Sub CheckBoxX60_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX60.CheckedChanged
        SYSCONFIG(92) = SYSCONFIG(92) And &HFB  ' mask out the bit change
        If CheckBoxX60.CheckState = CheckState.Checked Then
            SYSCONFIG(92) = SYSCONFIG(92) Or 4
        End If
    End Sub

    Private Sub CheckBoxX61_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX61.CheckedChanged
        SYSCONFIG(92) = SYSCONFIG(92) And &HF7  ' mask out the bit change
        If CheckBoxX61.CheckState = CheckState.Checked Then
            SYSCONFIG(92) = SYSCONFIG(92) Or 8
        End If
    End Sub

    Private Sub CheckBoxX62_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX62.CheckedChanged
        SYSCONFIG(92) = SYSCONFIG(92) And &HEF  ' mask out the bit change
        If CheckBoxX62.CheckState = CheckState.Checked Then
            SYSCONFIG(92) = SYSCONFIG(92) Or &H10
        End If
    End Sub

    Private Sub CheckBoxX63_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX63.CheckedChanged
        SYSCONFIG(92) = SYSCONFIG(92) And &HDF  ' mask out the bit change
        If CheckBoxX63.CheckState = CheckState.Checked Then
            SYSCONFIG(92) = SYSCONFIG(92) Or &H20
        End If
    End Sub


    Private Sub CheckBoxX64_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX64.CheckedChanged
        SYSCONFIG(92) = SYSCONFIG(92) And &HBF  ' mask out the bit change
        If CheckBoxX64.CheckState = CheckState.Checked Then
            SYSCONFIG(92) = SYSCONFIG(92) Or &H40
        End If
    End Sub

    Private Sub CheckBoxX65_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX65.CheckedChanged
        SYSCONFIG(92) = SYSCONFIG(92) And &H7F  ' mask out the bit change
        If CheckBoxX65.CheckState = CheckState.Checked Then
            SYSCONFIG(92) = SYSCONFIG(92) Or &H80
        End If
    End Sub

    Private Sub CheckBoxX66_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX66.CheckedChanged
        ' X66 to X73 map to bits 0 to 7 of byte 93.
        SYSCONFIG(93) = SYSCONFIG(93) And &HFE  ' mask out the bit change
        If CheckBoxX66.CheckState = CheckState.Checked Then
            SYSCONFIG(93) = SYSCONFIG(93) Or 1
        End If
    End Sub

    Private Sub CheckBoxX67_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX67.CheckedChanged
        SYSCONFIG(93) = SYSCONFIG(93) And &HFD  ' mask out the bit change
        If CheckBoxX67.CheckState = CheckState.Checked Then
            SYSCONFIG(93) = SYSCONFIG(93) Or 2
        End If
    End Sub

    Private Sub CheckBoxX68_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX68.CheckedChanged
        SYSCONFIG(93) = SYSCONFIG(93) And &HFB  ' mask out the bit change
        If CheckBoxX68.CheckState = CheckState.Checked Then
            SYSCONFIG(93) = SYSCONFIG(93) Or 4
        End If
    End Sub

    Private Sub CheckBoxX69_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX69.CheckedChanged
        SYSCONFIG(93) = SYSCONFIG(93) And &HF7  ' mask out the bit change
        If CheckBoxX69.CheckState = CheckState.Checked Then
            SYSCONFIG(93) = SYSCONFIG(93) Or 8
        End If
    End Sub

    Private Sub CheckBoxX70_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX70.CheckedChanged
        SYSCONFIG(93) = SYSCONFIG(93) And &HEF  ' mask out the bit change
        If CheckBoxX70.CheckState = CheckState.Checked Then
            SYSCONFIG(93) = SYSCONFIG(93) Or &H10
        End If
    End Sub

    Private Sub CheckBoxX71_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX71.CheckedChanged
        SYSCONFIG(93) = SYSCONFIG(93) And &HDF  ' mask out the bit change
        If CheckBoxX71.CheckState = CheckState.Checked Then
            SYSCONFIG(93) = SYSCONFIG(93) Or &H20
        End If
    End Sub


    Private Sub CheckBoxX72_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX72.CheckedChanged
        SYSCONFIG(93) = SYSCONFIG(93) And &HBF  ' mask out the bit change
        If CheckBoxX72.CheckState = CheckState.Checked Then
            SYSCONFIG(93) = SYSCONFIG(93) Or &H40
        End If
    End Sub

    Private Sub CheckBoxX73_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX73.CheckedChanged
        SYSCONFIG(93) = SYSCONFIG(93) And &H7F  ' mask out the bit change
        If CheckBoxX73.CheckState = CheckState.Checked Then
            SYSCONFIG(93) = SYSCONFIG(93) Or &H80
        End If
    End Sub


    Private Sub CheckBoxX74_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX74.CheckedChanged
        ' X74 to X79 use bits 0 to 5 of byte 94, so bytes 91 to 98 together hold all 60 checkbox
        ' bits.
        SYSCONFIG(94) = SYSCONFIG(94) And &HFE   ' mask out the bit change
        If CheckBoxX74.CheckState = CheckState.Checked Then
            SYSCONFIG(94) = SYSCONFIG(94) Or 1
        End If
    End Sub

    Private Sub CheckBoxX75_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX75.CheckedChanged
        SYSCONFIG(94) = SYSCONFIG(94) And &HFD   ' mask out the bit change
        If CheckBoxX75.CheckState = CheckState.Checked Then
            SYSCONFIG(94) = SYSCONFIG(94) Or 2
        End If
    End Sub

    Private Sub CheckBoxX76_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX76.CheckedChanged
        SYSCONFIG(94) = SYSCONFIG(94) And &HFB   ' mask out the bit change
        If CheckBoxX76.CheckState = CheckState.Checked Then
            SYSCONFIG(94) = SYSCONFIG(94) Or 4
        End If
    End Sub

    Private Sub CheckBoxX77_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX77.CheckedChanged
        SYSCONFIG(94) = SYSCONFIG(94) And &HF7   ' mask out the bit change
        If CheckBoxX77.CheckState = CheckState.Checked Then
            SYSCONFIG(94) = SYSCONFIG(94) Or 8
        End If
    End Sub

    Private Sub CheckBoxX78_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX78.CheckedChanged
        SYSCONFIG(94) = SYSCONFIG(94) And &HEF   ' mask out the bit change
        If CheckBoxX78.CheckState = CheckState.Checked Then
            SYSCONFIG(94) = SYSCONFIG(94) Or &H10
        End If
    End Sub

    Private Sub CheckBoxX79_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxX79.CheckedChanged
        SYSCONFIG(94) = SYSCONFIG(94) And &HDF   ' mask out the bit change
        ' This is the last bit of the set, bit 5 (&H20) of byte 94.
        If CheckBoxX79.CheckState = CheckState.Checked Then
            SYSCONFIG(94) = SYSCONFIG(94) Or &H20
        End If
    End Sub

End Class
