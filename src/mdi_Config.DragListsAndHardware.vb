' Turns edits on the configuration form into changes of the shared SYSCONFIG byte array, then
' mostly calls screenupdate to redraw the controls. Paired on/off list views move entries by
' setting or clearing one bit per item in a per-record bitmap: dropping onto one list of a pair
' changes the bits of the items selected in the other list. Text boxes are padded with spaces and
' written as fixed-length character-code fields at offsets picked by the current record index
' (Zonestr, Inputstr, DVAstr, Faultstr), so those indices must be set before an edit is stored.
' Check boxes and buttons set, clear or flip single bits or small codes in bytes 64 to 102 and in
' the slot bytes from 3782, and a few buttons switch tabs.
Imports System.IO.Ports

Imports DevComponents.DotNetBar
Imports Innovasys.UI

Partial Public Class mdi_Config
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets or clears one bit per selected list item in the eight-byte (64-bit) map of the current
    ''' ACOnum, which starts at SYSCONFIG(128 + (ACOnum - 1) * 8). With setclr False the bits of the
    ''' items selected in LV_aco are cleared; with True the bits of the items selected in LV_aco_Off
    ''' are set. The list items are not moved here; only SYSCONFIG changes before screenupdate runs.
    ''' </summary>
    Private Sub toggleacooutput(ByVal setclr As Boolean)
        Dim max As Byte
        Dim lv As Byte
        Dim sstr As String
        Dim lgstr As Long
        Dim nbr As Byte
        Dim pmarker As Long
        Dim pnum As Long
        Dim bnum As String

        If setclr = False Then
            'aco-to-off
            max = LV_aco.Items.Count
            lv = 0
            Do While lv < max
                If LV_aco.Items(lv).Selected Then
                    sstr = LV_aco.Items(lv).Text
                    lgstr = Len(sstr)
                    ' Item text is a seven-character prefix followed by the number; Mid keeps
                    ' everything from character 8, and CByte then needs a whole number from 0 to
                    ' 255. Text shorter than seven characters makes the length argument negative
                    ' and Mid throws.
                    sstr = Mid(sstr, 8, lgstr - 7)
                    nbr = CByte(sstr)
                    'aco=128+acoadr
                    pmarker = 128 + ((ACOnum - 1) * 8)
                    pnum = 1
                    bnum = 0
                    ' Walks a single bit from value 1 up by nbr - 1 places, moving to the next
                    ' byte each time it reaches 256. Example: nbr = 10 gives nine shifts; the
                    ' eighth wraps to pmarker + 1 with pnum = 1 and the ninth makes pnum = 2, so
                    ' bit 1 of the second byte is addressed. Numbers 0 and 1 both address bit 0 of
                    ' the first byte.
                    Do While bnum < nbr - 1
                        pnum = pnum * 2
                        If pnum = 256 Then
                            pmarker = pmarker + 1
                            pnum = 1
                        End If
                        bnum = bnum + 1
                    Loop
                    ' Or then Xor clears the bit whatever its previous state, leaving the other
                    ' bits of the byte as they were.
                    SYSCONFIG(pmarker) = SYSCONFIG(pmarker) Or pnum
                    SYSCONFIG(pmarker) = SYSCONFIG(pmarker) Xor pnum

                End If

                lv = lv + 1
            Loop
        Else
            'setclr=true
            max = LV_aco_Off.Items.Count
            lv = 0
            Do While lv < max
                If LV_aco_Off.Items(lv).Selected Then
                    sstr = LV_aco_Off.Items(lv).Text
                    lgstr = Len(sstr)
                    sstr = Mid(sstr, 8, lgstr - 7)
                    nbr = CByte(sstr)
                    'aco off =128+acoadr
                    pmarker = 128 + ((ACOnum - 1) * 8)
                    pnum = 1
                    bnum = 0
                    Do While bnum < nbr - 1
                        pnum = pnum * 2
                        If pnum = 256 Then
                            pmarker = pmarker + 1
                            pnum = 1
                        End If
                        bnum = bnum + 1
                    Loop

                    ' Or alone sets the bit; a bit that is already set stays set, so handling the
                    ' same item twice changes nothing further.
                    SYSCONFIG(pmarker) = SYSCONFIG(pmarker) Or pnum
                End If
                lv = lv + 1
            Loop
        End If
        ' Runs once after the whole selection is processed, also when nothing was selected.
        screenupdate()
    End Sub

    ''' <summary>
    ''' Dropping onto LV_vol turns on, in the volume map, every item currently selected in
    ''' LV_vol_Off; which bits change is decided by that selection, not by the dragged item.
    ''' </summary>
    Private Sub LV_vol_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_vol.DragDrop
        Dim Xcoord As Integer
        Dim Ycoord As Integer
        Dim CurListView As ListView
        CurListView = CType(sender, ListView)

        Xcoord = CurListView.PointToClient(New Point(e.X, e.Y)).X
        Ycoord = CurListView.PointToClient(New Point(e.X, e.Y)).Y
        ' Only a drag carrying a ListViewItem, as started by the ItemDrag handlers below, leads to
        ' a change; False turns off format conversion in the test.
        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", _
                False) Then
            Dim item As ListViewItem = _
                CType(e.Data.GetData( _
                    "System.Windows.Forms.ListViewItem"), ListViewItem)
            togglevoloutput(True)
        End If
    End Sub


    ''' <summary>
    ''' Giving every incoming drag the Move effect is what lets the DragDrop event fire on this
    ''' list.
    ''' </summary>
    Private Sub LV_vol_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_vol.DragEnter
        e.Effect = DragDropEffects.Move
    End Sub

    ''' <summary>
    ''' Starts the drag from the form with the pressed item as its data, in the ListViewItem format
    ''' that the drop handlers test for.
    ''' </summary>
    Private Sub LV_vol_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles LV_vol.ItemDrag
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub

    ''' <summary>
    ''' Dropping onto LV_vol_Off clears, in the volume map, the bits of every item selected in
    ''' LV_vol.
    ''' </summary>
    Private Sub LV_vol_Off_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_vol_Off.DragDrop
        Dim Xcoord As Integer
        Dim Ycoord As Integer
        Dim CurListView As ListView
        CurListView = CType(sender, ListView)

        Xcoord = CurListView.PointToClient(New Point(e.X, e.Y)).X
        Ycoord = CurListView.PointToClient(New Point(e.X, e.Y)).Y
        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", _
                False) Then
            Dim item As ListViewItem = _
                CType(e.Data.GetData( _
                    "System.Windows.Forms.ListViewItem"), ListViewItem)
            togglevoloutput(False)
        End If
    End Sub

    Private Sub LV_vol_Off_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_vol_Off.DragEnter
        e.Effect = DragDropEffects.Move
    End Sub

    Private Sub LV_vol_Off_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles LV_vol_Off.ItemDrag
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub

    ''' <summary>
    ''' Same bit walk as toggleacooutput, but on an eight-byte map per volume starting at
    ''' SYSCONFIG(1088 + (VOLnum - 1) * 8). Example: VOLnum = 2 and an item whose number is 3 give
    ''' pmarker 1096 and pnum 4, bit 2 of that byte. setclr False clears bits for LV_vol's
    ''' selection; True sets them for LV_vol_Off's selection.
    ''' </summary>
    Private Sub togglevoloutput(ByVal setclr As Boolean)
        Dim max As Byte
        Dim lv As Byte
        Dim sstr As String
        Dim lgstr As Long
        Dim nbr As Byte
        Dim pmarker As Long
        Dim pnum As Long
        Dim bnum As String

        If setclr = False Then
            'vol-to-off
            max = LV_vol.Items.Count
            lv = 0
            Do While lv < max
                If LV_vol.Items(lv).Selected Then
                    sstr = LV_vol.Items(lv).Text
                    lgstr = Len(sstr)
                    sstr = Mid(sstr, 8, lgstr - 7)
                    nbr = CByte(sstr)
                    pmarker = 1088 + ((VOLnum - 1) * 8)
                    pnum = 1
                    bnum = 0
                    Do While bnum < nbr - 1
                        pnum = pnum * 2
                        If pnum = 256 Then
                            pmarker = pmarker + 1
                            pnum = 1
                        End If
                        bnum = bnum + 1
                    Loop
                    SYSCONFIG(pmarker) = SYSCONFIG(pmarker) Or pnum
                    SYSCONFIG(pmarker) = SYSCONFIG(pmarker) Xor pnum

                End If

                lv = lv + 1
            Loop
        Else
            'setclr=true
            max = LV_vol_Off.Items.Count
            lv = 0
            Do While lv < max
                If LV_vol_Off.Items(lv).Selected Then
                    sstr = LV_vol_Off.Items(lv).Text
                    lgstr = Len(sstr)
                    sstr = Mid(sstr, 8, lgstr - 7)
                    nbr = CByte(sstr)
                    pmarker = 1088 + ((VOLnum - 1) * 8)
                    pnum = 1
                    bnum = 0
                    Do While bnum < nbr - 1
                        pnum = pnum * 2
                        If pnum = 256 Then
                            pmarker = pmarker + 1
                            pnum = 1
                        End If
                        bnum = bnum + 1
                    Loop
                    SYSCONFIG(pmarker) = SYSCONFIG(pmarker) Or pnum
                End If
                lv = lv + 1
            Loop
        End If
        screenupdate()
    End Sub

    ''' <summary>
    ''' Dropping onto LV_Grp_Off clears, in the current group's record, the bits of every item
    ''' selected in LV_Grp.
    ''' </summary>
    Private Sub LV_Grp_Off_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_Grp_Off.DragDrop
        Dim Xcoord As Integer
        Dim Ycoord As Integer
        Dim CurListView As ListView
        CurListView = CType(sender, ListView)

        Xcoord = CurListView.PointToClient(New Point(e.X, e.Y)).X
        Ycoord = CurListView.PointToClient(New Point(e.X, e.Y)).Y
        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", _
                False) Then
            Dim item As ListViewItem = _
                CType(e.Data.GetData( _
                    "System.Windows.Forms.ListViewItem"), ListViewItem)
            togglebutgrp(False)
        End If
    End Sub

    Private Sub LV_Grp_Off_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_Grp_Off.DragEnter
        e.Effect = DragDropEffects.Move
    End Sub

    Private Sub LV_Grp_Off_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles LV_Grp_Off.ItemDrag
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub

    ''' <summary>
    ''' Dropping onto LV_Grp sets, in the current group's record, the bits of every item selected in
    ''' LV_Grp_Off.
    ''' </summary>
    Private Sub LV_Grp_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_Grp.DragDrop
        Dim Xcoord As Integer
        Dim Ycoord As Integer
        Dim CurListView As ListView
        CurListView = CType(sender, ListView)

        Xcoord = CurListView.PointToClient(New Point(e.X, e.Y)).X
        Ycoord = CurListView.PointToClient(New Point(e.X, e.Y)).Y
        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", _
                False) Then
            Dim item As ListViewItem = _
                CType(e.Data.GetData( _
                    "System.Windows.Forms.ListViewItem"), ListViewItem)
            togglebutgrp(True)
        End If
    End Sub

    Private Sub LV_Grp_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_Grp.DragEnter
        e.Effect = DragDropEffects.Move
    End Sub

    Private Sub LV_Grp_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles LV_Grp.ItemDrag
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub

    ''' <summary>
    ''' Group records are 17 bytes apiece from offset 3646, and the bitmap used here starts at the
    ''' second byte of the record for Groupnum. Unlike the ACO and volume lists, the whole item text
    ''' is the number. setclr False clears bits for the items selected in LV_Grp; True sets them for
    ''' the items selected in LV_Grp_Off.
    ''' </summary>
    Private Sub togglebutgrp(ByVal setclr As Boolean)
        Dim max As Byte
        Dim lv As Byte
        Dim nbr As Byte
        Dim strloc As Long
        Dim bitnum As Long
        Dim pnum As String

        If setclr = False Then
            max = LV_Grp.Items.Count
            lv = 0
            Do While lv < max
                If LV_Grp.Items(lv).Selected Then
                    strloc = 3646 + ((Groupnum - 1) * 17) + 1
                    bitnum = 1
                    pnum = 1
                    nbr = CByte(LV_Grp.Items(lv).Text)
                    ' Counts pnum from 1 to nbr - 1, so item n maps to bit n - 1. Example:
                    ' Groupnum = 2 and item "12" start at strloc 3664; after eight shifts strloc
                    ' becomes 3665 with bitnum 1, and three more shifts give bitnum 8.
                    Do While pnum < nbr
                        bitnum = bitnum * 2
                        If bitnum = 256 Then
                            strloc = strloc + 1
                            bitnum = 1
                        End If
                        pnum = pnum + 1
                    Loop
                    SYSCONFIG(strloc) = SYSCONFIG(strloc) Or bitnum
                    SYSCONFIG(strloc) = SYSCONFIG(strloc) Xor bitnum

                End If

                lv = lv + 1
            Loop
        Else
            'setclr=true
            max = LV_Grp_Off.Items.Count
            lv = 0
            Do While lv < max
                If LV_Grp_Off.Items(lv).Selected Then
                    strloc = 3646 + ((Groupnum - 1) * 17) + 1
                    bitnum = 1
                    pnum = 1
                    nbr = CByte(LV_Grp_Off.Items(lv).Text)
                    Do While pnum < nbr
                        bitnum = bitnum * 2
                        If bitnum = 256 Then
                            strloc = strloc + 1
                            bitnum = 1
                        End If
                        pnum = pnum + 1
                    Loop
                    SYSCONFIG(strloc) = SYSCONFIG(strloc) Or bitnum
                End If
                lv = lv + 1
            Loop
        End If
        screenupdate()
    End Sub

    ''' <summary>
    ''' Stores the text as a fixed 16-character field in SYSCONFIG(0) to SYSCONFIG(15), one
    ''' character code per byte, when the box loses focus.
    ''' </summary>
    Private Sub txt_install_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_install.LostFocus

        Dim sstr As String

        Dim lgstr As Long

        sstr = txt_install.Text
        lgstr = Len(sstr)
        ' Short text is padded with spaces so Mid always finds 16 characters; text of 16 or more
        ' is left as is and anything past the 16th character is dropped. Empty text is stored as
        ' 16 spaces.
        If lgstr < 16 Then
            Do While lgstr < 17
                sstr = sstr & " "
                lgstr = lgstr + 1
            Loop
        End If
        Dim strloc As Integer
        strloc = 0
        For row As Byte = 1 To 16
            SYSCONFIG(strloc) = Asc(Mid(sstr, row, 1))
            strloc = strloc + 1
        Next
        screenupdate()
    End Sub

    Private Sub CBX_baudrate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_baudrate.SelectedIndexChanged
        ' The combo box position itself is stored, so reordering the entries changes the stored
        ' codes.
        SYSCONFIG(66) = CBX_baudrate.SelectedIndex
        screenupdate()
    End Sub

    Private Sub CBX_parity_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_parity.SelectedIndexChanged
        Dim slct As Byte
        slct = CBX_parity.SelectedIndex
        ' Bits 0 and 1 of byte 67 hold the parity index; And 252 clears just those two before the
        ' index is merged, so the index must stay within 0 to 3, and the check-box bits 4 to 128
        ' of the same byte are kept.
        SYSCONFIG(67) = SYSCONFIG(67) And 252
        SYSCONFIG(67) = SYSCONFIG(67) Or slct
        screenupdate()
    End Sub


    ''' <summary>
    ''' Sets the upper limit of the ID from the type in SYSCONFIG(65), then stores the ID in
    ''' SYSCONFIG(64).
    ''' </summary>
    Private Sub IntIp_ID_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IntIp_ID.ValueChanged
        If SYSCONFIG(65) = 0 Then
            IntIp_ID.MaxValue = 12
        ElseIf SYSCONFIG(65) = 1 Then
            IntIp_ID.MaxValue = 16
            ' For type 1 the values 5 to 8 are skipped: stepping up from 4 to 5 jumps to 9, and
            ' stepping down from 9 to 8 jumps to 4.
            If IntIp_ID.Value = 5 Then
                IntIp_ID.Value = 9
            ElseIf IntIp_ID.Value = 8 Then
                IntIp_ID.Value = 4
            End If
        Else
            ' For other types the limit shrinks by eight per step of SYSCONFIG(90) while twice
            ' that amount still fits in 76, else it is 38. Example: SYSCONFIG(90) = 3 gives 64 <=
            ' 76 and a limit of 76 - 32 = 44; SYSCONFIG(90) = 4 gives 80 and the limit 38.
            If ((SYSCONFIG(90)) + 1) * 8 * 2 <= 76 Then
                IntIp_ID.MaxValue = 76 - (((SYSCONFIG(90)) + 1) * 8)
            Else
                IntIp_ID.MaxValue = 38
            End If
        End If
        ' Stored after the jump above, so for type 1 the adjusted value is the one written.
        SYSCONFIG(64) = IntIp_ID.Value
        screenupdate()
    End Sub

    ''' <summary>
    ''' AdjustACOdyntab runs before the new maximum is written to SYSCONFIG(69); the ACO selection
    ''' is then reset to the first entry (ACOnum 1, BVRADR_ACO 0) so the next ACO edit starts from
    ''' the first record. Only a mouse-up stores the value.
    ''' </summary>
    Private Sub IntIp_MAXBVR_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IntIp_MAXBVR.MouseUp
        AdjustACOdyntab()
        SYSCONFIG(69) = IntIp_MAXBVR.Value
        BVRADR_ACO = 0
        ACOnum = 1
        screenupdate()

    End Sub

    ''' <summary>
    ''' Stored only on mouse-up, so a change made from the keyboard is not written by this handler.
    ''' </summary>
    Private Sub IntIp_SPKNOW_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IntIp_SPKNOW.MouseUp
        SYSCONFIG(71) = IntIp_SPKNOW.Value
        screenupdate()
    End Sub

    ''' <summary>
    ''' Clearing a non-empty box raises TextChanged, which stores ten spaces for the current zone
    ''' record.
    ''' </summary>
    Private Sub TextBox1_ButtonCustomClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.ButtonCustomClick
        TextBox1.Text = ""
        TextBox1.Focus()
    End Sub

    Private Sub TextBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.DoubleClick
        TextBox1.SelectAll()

    End Sub

    ''' <summary>
    ''' Writes the text as a ten-character field in the zone table, ten bytes per record from 1216,
    ''' chosen by Zonestr. Example: Zonestr = 3 fills SYSCONFIG(1236) to SYSCONFIG(1245). Unlike
    ''' most handlers here it does not call screenupdate, so typing does not redraw the form.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim sstr As String

        Dim lgstr As Long

        sstr = TextBox1.Text
        lgstr = Len(sstr)
        ' Padding guarantees ten characters for Mid; longer text is cut at ten.
        If lgstr < 10 Then
            Do While lgstr < 11
                sstr = sstr & " "
                lgstr = lgstr + 1
            Loop
        End If
        Dim strloc As Integer
        strloc = 1216 + ((Zonestr - 1) * 10)
        For row As Byte = 1 To 10
            SYSCONFIG(strloc) = Asc(Mid(sstr, row, 1))
            strloc = strloc + 1
        Next
    End Sub

    Private Sub TextBox2_ButtonCustomClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.ButtonCustomClick
        TextBox2.Text = ""
        TextBox2.Focus()
    End Sub

    Private Sub TextBox2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.DoubleClick
        TextBox2.SelectAll()
    End Sub

    ''' <summary>
    ''' Same ten-byte field layout for input records, from 2496 and indexed by Inputstr; example:
    ''' Inputstr = 2 fills SYSCONFIG(2506) to SYSCONFIG(2515).
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Dim sstr As String

        Dim lgstr As Long

        sstr = TextBox2.Text
        lgstr = Len(sstr)
        If lgstr < 10 Then
            Do While lgstr < 11
                sstr = sstr & " "
                lgstr = lgstr + 1
            Loop
        End If
        Dim strloc As Integer
        strloc = 2496 + ((Inputstr - 1) * 10)
        For row As Byte = 1 To 10
            SYSCONFIG(strloc) = Asc(Mid(sstr, row, 1))
            strloc = strloc + 1
        Next

    End Sub

    Private Sub TextBox3_ButtonCustomClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.ButtonCustomClick
        TextBox3.Text = ""
        TextBox3.Focus()
    End Sub

    Private Sub TextBox3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.DoubleClick
        TextBox3.SelectAll()
    End Sub

    ''' <summary>
    ''' Same ten-byte field layout, from 3256 and indexed by DVAstr.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Dim sstr As String

        Dim lgstr As Long

        sstr = TextBox3.Text
        lgstr = Len(sstr)
        If lgstr < 10 Then
            Do While lgstr < 11
                sstr = sstr & " "
                lgstr = lgstr + 1
            Loop
        End If
        Dim strloc As Integer
        strloc = 3256 + ((DVAstr - 1) * 10)
        For row As Byte = 1 To 10
            SYSCONFIG(strloc) = Asc(Mid(sstr, row, 1))
            strloc = strloc + 1
        Next
    End Sub

    Private Sub TextBox4_ButtonCustomClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.ButtonCustomClick
        TextBox4.Text = ""
        TextBox4.Focus()
    End Sub

    Private Sub TextBox4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.DoubleClick
        TextBox4.SelectAll()
    End Sub

    ''' <summary>
    ''' Same ten-byte field layout, from 3556 and indexed by Faultstr; example: Faultstr = 1 fills
    ''' SYSCONFIG(3556) to SYSCONFIG(3565).
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Dim sstr As String

        Dim lgstr As Long

        sstr = TextBox4.Text
        lgstr = Len(sstr)
        If lgstr < 10 Then
            Do While lgstr < 11
                sstr = sstr & " "
                lgstr = lgstr + 1
            Loop
        End If
        Dim strloc As Integer
        strloc = 3556 + ((Faultstr - 1) * 10)
        For row As Byte = 1 To 10
            SYSCONFIG(strloc) = Asc(Mid(sstr, row, 1))
            strloc = strloc + 1
        Next
    End Sub

    ''' <summary>
    ''' Stores the type in SYSCONFIG(65), clears bit value 2 of SYSCONFIG(85) for any nonzero type,
    ''' and resets the ID to 1 and every text record index to the first record, so later text edits
    ''' write to the first record of each table. resetaux runs before the redraw.
    ''' </summary>
    Private Sub IntIp_type_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IntIp_type.MouseUp
        SYSCONFIG(65) = IntIp_type.Value
        If SYSCONFIG(65) > 0 Then
            SYSCONFIG(85) = SYSCONFIG(85) Or 2
            SYSCONFIG(85) = SYSCONFIG(85) Xor 2
        End If

        SYSCONFIG(64) = 1
        Zonestr = 1
        Inputstr = 1
        DVAstr = 1
        Faultstr = 1
        resetaux()
        screenupdate()
    End Sub

    ''' <summary>
    ''' Bit 0 of SYSCONFIG(85) follows the check state: set when checked, cleared by Or then Xor
    ''' when not.
    ''' </summary>
    Private Sub CBX_disaco_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBX_disaco.CheckedChanged

        If CBX_disaco.Checked = True Then
            SYSCONFIG(85) = SYSCONFIG(85) Or 1
        Else
            SYSCONFIG(85) = SYSCONFIG(85) Or 1
            SYSCONFIG(85) = SYSCONFIG(85) Xor 1
        End If
        screenupdate()
    End Sub

    ''' <summary>
    ''' build_rt_tab runs before the redraw on every change of the main tab.
    ''' </summary>
    Private Sub TabControl1_SelectedTabChanged(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles TabControl1.SelectedTabChanged
        build_rt_tab()
        screenupdate()
    End Sub

    ''' <summary>
    ''' The five F slots share one layout: one byte every 20 positions from 3782 (F1 3782, F2 3802,
    ''' up to F5 3862) holds 0, 1 or 2 as chosen by the OFF, SALL and DSALL buttons.
    ''' </summary>
    Private Sub F1_OFF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F1_OFF.Click
        SYSCONFIG(3782) = 0
        screenupdate()
    End Sub

    Private Sub F1_SALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F1_SALL.Click
        SYSCONFIG(3782) = 1
        screenupdate()
    End Sub

    Private Sub F1_DSALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F1_DSALL.Click
        SYSCONFIG(3782) = 2
        screenupdate()
    End Sub

    Private Sub F2_OFF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F2_OFF.Click
        SYSCONFIG(3802) = 0
        screenupdate()
    End Sub

    Private Sub F2_SALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F2_SALL.Click
        SYSCONFIG(3802) = 1
        screenupdate()
    End Sub

    Private Sub F2_DSALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F2_DSALL.Click
        SYSCONFIG(3802) = 2
        screenupdate()
    End Sub

    Private Sub F3_OFF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F3_OFF.Click
        SYSCONFIG(3822) = 0
        screenupdate()
    End Sub

    Private Sub F3_SALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F3_SALL.Click
        SYSCONFIG(3822) = 1
        screenupdate()
    End Sub

    Private Sub F3_DSALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F3_DSALL.Click
        SYSCONFIG(3822) = 2
        screenupdate()
    End Sub

    Private Sub F4_OFF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F4_OFF.Click
        SYSCONFIG(3842) = 0
        screenupdate()
    End Sub

    Private Sub F4_SALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F4_SALL.Click
        SYSCONFIG(3842) = 1
        screenupdate()
    End Sub

    Private Sub F4_DSALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F4_DSALL.Click
        SYSCONFIG(3842) = 2
        screenupdate()
    End Sub

    Private Sub F5_OFF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F5_OFF.Click
        SYSCONFIG(3862) = 0
        screenupdate()
    End Sub

    Private Sub F5_SALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F5_SALL.Click
        SYSCONFIG(3862) = 1
        screenupdate()
    End Sub

    Private Sub F5_DSALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles F5_DSALL.Click
        SYSCONFIG(3862) = 2
        screenupdate()
    End Sub

    Private Sub SideBar1_ExpandedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles SideBar1.ExpandedChange
        screenupdate()
    End Sub

    ''' <summary>
    ''' CheckBoxX3 and CheckBoxX4 act as a pair on bit 32 of SYSCONFIG(67): X3 clears it, X4 sets
    ''' it, and clicking either again leaves the bit as it is.
    ''' </summary>
    Private Sub CheckBoxX3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX3.Click
        SYSCONFIG(67) = SYSCONFIG(67) Or 32
        SYSCONFIG(67) = SYSCONFIG(67) Xor 32
        screenupdate()
    End Sub

    Private Sub CheckBoxX4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX4.Click
        SYSCONFIG(67) = SYSCONFIG(67) Or 32
        screenupdate()
    End Sub

    ''' <summary>
    ''' Flips bit 0x40 of SYSCONFIG(67). Turning it on always clears bit 2 of SYSCONFIG(102) and
    ''' disables altSurvFault; turning it off enables altSurvFault only while bit 0x10 of
    ''' SYSCONFIG(85) is clear, and otherwise clears bit 2 of SYSCONFIG(102) and keeps altSurvFault
    ''' disabled.
    ''' </summary>
    Private Sub CheckBoxX5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX5.MouseUp
        If (SYSCONFIG(67) And &H40) <> 0 Then
            SYSCONFIG(67) = SYSCONFIG(67) Xor &H40
            If (SYSCONFIG(85) And &H10) <> 0 Then
                SYSCONFIG(102) = SYSCONFIG(102) Or 2
                SYSCONFIG(102) = SYSCONFIG(102) Xor 2
                altSurvFault.Enabled = False
            Else
                altSurvFault.Enabled = True
            End If
        Else
            SYSCONFIG(67) = SYSCONFIG(67) Or &H40
            SYSCONFIG(102) = SYSCONFIG(102) Or 2
            SYSCONFIG(102) = SYSCONFIG(102) Xor 2
            altSurvFault.Enabled = False
        End If
        screenupdate()
    End Sub

    ''' <summary>
    ''' These mouse-up handlers flip one bit of SYSCONFIG(67) from its stored value, not from the
    ''' box's Checked state: X1 bit 16, X2 bit 128, X6 bit 4, X7 bit 8.
    ''' </summary>
    Private Sub CheckBoxX1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX1.MouseUp
        If (SYSCONFIG(67) And 16) <> 0 Then
            SYSCONFIG(67) = SYSCONFIG(67) Xor 16
        Else
            SYSCONFIG(67) = SYSCONFIG(67) Or 16
        End If
        screenupdate()
    End Sub

    Private Sub CheckBoxX2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX2.MouseUp
        If (SYSCONFIG(67) And &H80) <> 0 Then
            SYSCONFIG(67) = SYSCONFIG(67) Xor &H80
        Else
            SYSCONFIG(67) = SYSCONFIG(67) Or &H80
        End If
        screenupdate()
    End Sub

    Private Sub CheckBoxX6_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX6.MouseUp
        If (SYSCONFIG(67) And 4) <> 0 Then
            SYSCONFIG(67) = SYSCONFIG(67) Xor 4
        Else
            SYSCONFIG(67) = SYSCONFIG(67) Or 4
        End If
        screenupdate()
    End Sub

    Private Sub CheckBoxX7_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX7.MouseUp
        If (SYSCONFIG(67) And 8) <> 0 Then
            SYSCONFIG(67) = SYSCONFIG(67) Xor 8
        Else
            SYSCONFIG(67) = SYSCONFIG(67) Or 8
        End If
        screenupdate()
    End Sub

    ''' <summary>
    ''' Each of the three menu buttons selects one page of TabControl4 and checks only itself among
    ''' the five buttons, ButtonItem1 and ButtonItem2 included.
    ''' </summary>
    Private Sub ButtonItem12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click
        'user
        TabControl4.SelectedTabIndex = 0
        ButtonItem12.Checked = True 'user
        ButtonItem13.Checked = False 'config
        ButtonItem16.Checked = False 'advanced
        ButtonItem1.Checked = False       'pseudo inputs
        ButtonItem2.Checked = False       'VA indications
    End Sub

    Private Sub ButtonItem13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem13.Click
        'config
        TabControl4.SelectedTabIndex = 1
        ButtonItem12.Checked = False 'user
        ButtonItem13.Checked = True 'config
        ButtonItem16.Checked = False 'advanced
        ButtonItem1.Checked = False       'pseudo inputs
        ButtonItem2.Checked = False       'VA indications
    End Sub

    Private Sub ButtonItem16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem16.Click
        'advanced
        TabControl4.SelectedTabIndex = 2
        ButtonItem12.Checked = False 'user
        ButtonItem13.Checked = False 'config
        ButtonItem16.Checked = True 'advanced
        ButtonItem1.Checked = False       'pseudo inputs
        ButtonItem2.Checked = False       'VA indications
    End Sub

    ''' <summary>
    ''' Flips bit 128 of SYSCONFIG(85) on each mouse-up, whatever the box shows.
    ''' </summary>
    Private Sub CheckBoxX8_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX8.MouseUp
        SYSCONFIG(85) = SYSCONFIG(85) Xor 128
        screenupdate()
    End Sub

    ''' <summary>
    ''' CheckBoxX9 to CheckBoxX16 each flip one bit of SYSCONFIG(86), from bit value 1 for X9,
    ''' doubling, up to 128 for X16.
    ''' </summary>
    Private Sub CheckBoxX9_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX9.MouseUp
        SYSCONFIG(86) = SYSCONFIG(86) Xor 1
        screenupdate()
    End Sub

    Private Sub CheckBoxX10_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX10.MouseUp
        SYSCONFIG(86) = SYSCONFIG(86) Xor 2
        screenupdate()
    End Sub

    Private Sub CheckBoxX11_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX11.MouseUp
        SYSCONFIG(86) = SYSCONFIG(86) Xor 4
        screenupdate()
    End Sub

    Private Sub CheckBoxX12_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX12.MouseUp
        SYSCONFIG(86) = SYSCONFIG(86) Xor 8
        screenupdate()
    End Sub

    Private Sub CheckBoxX13_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX13.MouseUp
        SYSCONFIG(86) = SYSCONFIG(86) Xor 16
        screenupdate()
    End Sub

    Private Sub CheckBoxX14_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX14.MouseUp
        SYSCONFIG(86) = SYSCONFIG(86) Xor 32
        screenupdate()
    End Sub

    Private Sub CheckBoxX15_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX15.MouseUp
        SYSCONFIG(86) = SYSCONFIG(86) Xor 64
        screenupdate()
    End Sub

    Private Sub CheckBoxX16_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX16.MouseUp
        SYSCONFIG(86) = SYSCONFIG(86) Xor 128
        screenupdate()
    End Sub

    ''' <summary>
    ''' Switches the main tab strip to its second page, shows that page's title in
    ''' frm_main.LabelItem1, then calls frm_main.mHost.ContextChanged.
    ''' </summary>
    Private Sub BubbleButton6_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton6.Click
        TabControl1.SelectedTabIndex = 1
        My.Forms.frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        My.Forms.frm_main.mHost.ContextChanged()
    End Sub

    ''' <summary>
    ''' Same as BubbleButton6 for the third page, followed by a redraw.
    ''' </summary>
    Private Sub BubbleButton7_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton7.Click
        TabControl1.SelectedTabIndex = 2
        My.Forms.frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        My.Forms.frm_main.mHost.ContextChanged()
        screenupdate()
    End Sub

End Class
