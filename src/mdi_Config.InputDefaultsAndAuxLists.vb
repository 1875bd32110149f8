' Event handlers for the configuration form that edit the shared SYSCONFIG table and then call
' screenupdate to refresh the display. One button asks for confirmation, then picks a table of 76
' ten-character input labels. The choice rests on SYSCONFIG(65) and, for two of its values,
' SYSCONFIG(90), and the labels are written as character codes into SYSCONFIG from index 2496. Two
' sliders store their value in SYSCONFIG(83) and SYSCONFIG(84) and show it as an attenuation in
' dB. Two pairs of list views use drag and drop: dragging starts a move, and a drop on the on or
' off list calls a toggle routine with True or False. For the aux pair, toggleauxchannel sets or
' clears one bit per selected input in a bitmask that starts at SYSCONFIG(73).
Imports System.Security
Imports System.Environment
Imports DevComponents.DotNetBar
Imports System.IO.Ports
Imports System.Drawing
Imports System.Resources

Partial Public Class mdi_Config
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads a default set of input names into SYSCONFIG. The steps are: confirm with the user,
    ''' choose one of six label tables, copy it into tlabels, write 760 character codes, then
    ''' refresh the screen.
    ''' </summary>
    Private Sub But_LDDIPbvrd2m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_LDDIPbvrd2m.Click
        ' Declared with upper bound 76, so it has 77 slots, but only slots 0 to 75 are filled by
        ' Array.Copy and read by the write loop.
        Dim tlabels(76) As String
        Dim Asciiname As String
        Dim AsciiNo As Integer
        Dim Bitloop As Byte
        Dim i As Byte

        ' Each table holds 76 entries, in 19 rows of four. Every entry is exactly ten characters
        ' padded with spaces, because the write loop reads characters 1 to 10 of each one. Here
        ' only the first 20 slots are named and the remaining 56 are "Unused".
        Dim bvrd1aLabels() As Object = _
        {"Input 1a  ", "Input 2a  ", "Input 3a  ", "Input 4a  ", _
        "Input 1b  ", "Input 2b  ", "Input 3b  ", "Input 4b  ", _
        "Input 5a  ", "Input 6a  ", "Input 7a  ", "Input 8a  ", _
        "Input 9   ", "Input 10  ", "Input 11  ", "Input 12  ", _
        "IP8b AUX A", "IP7b AUX B", "IP6b AUX C", "IP5b AUX D", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    "}

        ' Matches bvrd1aLabels except for slots 8 to 15, which are numbered 9 to 16 instead of 5a
        ' to 8a and 9 to 12.
        Dim bvrd2aLabels() As Object = _
        {"Input 1a  ", "Input 2a  ", "Input 3a  ", "Input 4a  ", _
        "Input 1b  ", "Input 2b  ", "Input 3b  ", "Input 4b  ", _
        "Input 9   ", "Input 10  ", "Input 11  ", "Input 12  ", _
        "Input 13  ", "Input 14  ", "Input 15  ", "Input 16  ", _
        "IP8b AUX A", "IP7b AUX B", "IP6b AUX C", "IP5b AUX D", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
         "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    ", _
        "Unused    ", "Unused    ", "Unused    ", "Unused    "}

    ' Pairs a and b for inputs 1 to 8, then single inputs 9 to 68, which fills all 76 slots with
    ' no "Unused" entries.
    Dim bvrd2mLabels() As Object = _
        {"Input 1a  ", "Input 1b  ", "Input 2a  ", "Input 2b  ", _
        "Input 3a  ", "Input 3b  ", "Input 4a  ", "Input 4b  ", _
        "Input 5a  ", "Input 5b  ", "Input 6a  ", "Input 6b  ", _
        "Input 7a  ", "Input 7b  ", "Input 8a  ", "Input 8b  ", _
  "Input 9   ", "Input 10  ", "Input 11  ", "Input 12  ", _
        "Input 13  ", "Input 14  ", "Input 15  ", "Input 16  ", _
        "Input 17  ", "Input 18  ", "Input 19  ", "Input 20  ", _
        "Input 21  ", "Input 22  ", "Input 23  ", "Input 24  ", _
       "Input 25  ", "Input 26  ", "Input 27  ", "Input 28  ", _
      "Input 29  ", "Input 30  ", "Input 31  ", "Input 32  ", _
      "Input 33  ", "Input 34  ", "Input 35  ", "Input 36  ", _
        "Input 37  ", "Input 38  ", "Input 39  ", "Input 40  ", _
        "Input 41  ", "Input 42  ", "Input 43  ", "Input 44  ", _
        "Input 45  ", "Input 46  ", "Input 47  ", "Input 48  ", _
        "Input 49  ", "Input 50  ", "Input 51  ", "Input 52  ", _
        "Input 53  ", "Input 54  ", "Input 55  ", "Input 56  ", _
        "Input 57  ", "Input 58  ", "Input 59  ", "Input 60  ", _
        "Input 61  ", "Input 62  ", "Input 63  ", "Input 64  ", _
        "Input 65  ", "Input 66  ", "Input 67  ", "Input 68  "}

        ' Entries are written to SYSCONFIG exactly in this order, so slot n of the table always
        ' lands at SYSCONFIG(2496 + 10 * n).
        Dim bvrd3aLabels() As Object = _
            {"Input 1a  ", "Input 1b  ", "Input 2a  ", "Input 2b  ", _
        "Input 3a  ", "Input 3b  ", "Input 4a  ", "Input 4b  ", _
        "Input 5a  ", "Input 5b  ", "Input 6a  ", "Input 6b  ", _
        "Input 7a  ", "Input 7b  ", "Input 8a  ", "Input 8b  ", _
        "Input 9a  ", "Input 9b  ", "Input 10a ", "Input 10b ", _
        "Input 11a ", "Input 11b ", "Input 12a ", "Input 12b ", _
        "Input 13a ", "Input 13b ", "Input 14a ", "Input 14b ", _
        "Input 15a ", "Input 15b ", "Input 16a ", "Input 16b ", _
        "Input 17  ", "Input 18  ", "Input 19  ", "Input 20  ", _
        "Input 21  ", "Input 22  ", "Input 23  ", "Input 24  ", _
        "Input 25  ", "Input 26  ", "Input 27  ", "Input 28  ", _
        "Input 29  ", "Input 30  ", "Input 31  ", "Input 32  ", _
        "Input 33  ", "Input 34  ", "Input 33  ", "Input 34  ", _
        "Input 35  ", "Input 36  ", "Input 37  ", "Input 38  ", _
        "Input 39  ", "Input 40  ", "Input 41  ", "Input 42  ", _
        "Input 35  ", "Input 36  ", "Input 37  ", "Input 38  ", _
        "Input 39  ", "Input 40  ", "Input 41  ", "Input 42  ", _
        "Input 43  ", "Input 44  ", "Input 45  ", "Input 46  ", _
        "Input 47  ", "Input 48  ", "Input 49  ", "Input 50  "}

        ' This and the next two tables extend the run of a/b pairs: pairs 1 to 24 here, 1 to 32 in
        ' bvrd3cLabels and 1 to 38 in bvrd3dLabels. Single numbered inputs fill the slots that
        ' remain.
        Dim bvrd3bLabels() As Object = _
        {"Input 1a  ", "Input 1b  ", "Input 2a  ", "Input 2b  ", _
        "Input 3a  ", "Input 3b  ", "Input 4a  ", "Input 4b  ", _
        "Input 5a  ", "Input 5b  ", "Input 6a  ", "Input 6b  ", _
        "Input 7a  ", "Input 7b  ", "Input 8a  ", "Input 8b  ", _
        "Input 9a  ", "Input 9b  ", "Input 10a ", "Input 10b ", _
        "Input 11a ", "Input 11b ", "Input 12a ", "Input 12b ", _
        "Input 13a ", "Input 13b ", "Input 14a ", "Input 14b ", _
        "Input 15a ", "Input 15b ", "Input 16a ", "Input 16b ", _
        "Input 17a ", "Input 17b ", "Input 18a ", "Input 18b ", _
        "Input 19a ", "Input 19b ", "Input 20a ", "Input 20b ", _
        "Input 21a ", "Input 21b ", "Input 22a ", "Input 22b ", _
        "Input 23a ", "Input 23b ", "Input 24a ", "Input 24b ", _
        "Input 25  ", "Input 26  ", "Input 27  ", "Input 28  ", _
          "Input 29  ", "Input 30  ", "Input 31  ", "Input 32  ", _
      "Input 33  ", "Input 34  ", "Input 35  ", "Input 36  ", _
      "Input 37  ", "Input 38  ", "Input 39  ", "Input 40  ", _
      "Input 41  ", "Input 42  ", "Input 43  ", "Input 44  ", _
      "Input 45  ", "Input 46  ", "Input 47  ", "Input 48  ", _
      "Input 49  ", "Input 50  ", "Input 51  ", "Input 52  "}

        Dim bvrd3cLabels() As Object = _
        {"Input 1a  ", "Input 1b  ", "Input 2a  ", "Input 2b  ", _
        "Input 3a  ", "Input 3b  ", "Input 4a  ", "Input 4b  ", _
        "Input 5a  ", "Input 5b  ", "Input 6a  ", "Input 6b  ", _
        "Input 7a  ", "Input 7b  ", "Input 8a  ", "Input 8b  ", _
        "Input 9a  ", "Input 9b  ", "Input 10a ", "Input 10b ", _
        "Input 11a ", "Input 11b ", "Input 12a ", "Input 12b ", _
        "Input 13a ", "Input 13b ", "Input 14a ", "Input 14b ", _
        "Input 15a ", "Input 15b ", "Input 16a ", "Input 16b ", _
        "Input 17a ", "Input 17b ", "Input 18a ", "Input 18b ", _
        "Input 19a ", "Input 19b ", "Input 20a ", "Input 20b ", _
        "Input 21a ", "Input 21b ", "Input 22a ", "Input 22b ", _
        "Input 23a ", "Input 23b ", "Input 24a ", "Input 24b ", _
        "Input 25a ", "Input 25b ", "Input 26a ", "Input 26b ", _
        "Input 27a ", "Input 27b ", "Input 28a ", "Input 28b ", _
          "Input 29a ", "Input 29b ", "Input 30a ", "Input 30b ", _
      "Input 31a ", "Input 31b ", "Input 32a ", "Input 32b ", _
      "Input 33  ", "Input 34  ", "Input 35  ", "Input 36  ", _
      "Input 37  ", "Input 38  ", "Input 39  ", "Input 40  ", _
      "Input 41  ", "Input 42  ", "Input 43  ", "Input 44  "}

        Dim bvrd3dLabels() As Object = _
        {"Input 1a  ", "Input 1b  ", "Input 2a  ", "Input 2b  ", _
        "Input 3a  ", "Input 3b  ", "Input 4a  ", "Input 4b  ", _
        "Input 5a  ", "Input 5b  ", "Input 6a  ", "Input 6b  ", _
        "Input 7a  ", "Input 7b  ", "Input 8a  ", "Input 8b  ", _
        "Input 9a  ", "Input 9b  ", "Input 10a ", "Input 10b ", _
        "Input 11a ", "Input 11b ", "Input 12a ", "Input 12b ", _
        "Input 13a ", "Input 13b ", "Input 14a ", "Input 14b ", _
        "Input 15a ", "Input 15b ", "Input 16a ", "Input 16b ", _
        "Input 17a ", "Input 17b ", "Input 18a ", "Input 18b ", _
        "Input 19a ", "Input 19b ", "Input 20a ", "Input 20b ", _
        "Input 21a ", "Input 21b ", "Input 22a ", "Input 22b ", _
        "Input 23a ", "Input 23b ", "Input 24a ", "Input 24b ", _
          "Input 25a ", "Input 25b ", "Input 26a ", "Input 26b ", _
      "Input 27a ", "Input 27b ", "Input 28a ", "Input 28b ", _
      "Input 29a ", "Input 29b ", "Input 30a ", "Input 30b ", _
      "Input 31a ", "Input 31b ", "Input 32a ", "Input 32b ", _
      "Input 33a ", "Input 33b ", "Input 34a ", "Input 34b ", _
      "Input 35a ", "Input 35b ", "Input 36a ", "Input 36b ", _
      "Input 37a ", "Input 37b ", "Input 38a ", "Input 38b "}

        ' Holds the MsgBoxResult as a Long. With the YesNo style only Yes or No can come back, so
        ' No leaves before any SYSCONFIG byte is touched.
        Dim intResult As Long
        ' The prompt shows the current SYSCONFIG(65) value between two resource strings, so the
        ' user sees which setting the labels will follow.
        intResult = MsgBox(MyRS.GetString("Z_IPbvrd2m_1") & SYSCONFIG(65) & MyRS.GetString("Z_IPbvr20_2"), MsgBoxStyle.Question + _
        MsgBoxStyle.YesNo, Application.ProductName & " - " & MyRS.GetString("Z_SysQuery"))
        Select Case intResult
            Case MsgBoxResult.No
                Exit Sub
            Case MsgBoxResult.Yes
                'Proceed
        End Select

        ' Mapping: 0 uses bvrd1a, 1 uses bvrd2a. For 2 or 3, SYSCONFIG(90) values 0 to 4 choose
        ' bvrd2m, bvrd3a, bvrd3b, bvrd3c and bvrd3d in that order.
        Select Case SYSCONFIG(65)
            Case 0
                ' Copies the first 76 element references from the Object array into the String
                ' array. Each element is cast on the way in, which works because every entry is a
                ' string.
                Array.Copy(bvrd1aLabels, tlabels, 76)
            Case 1
                Array.Copy(bvrd2aLabels, tlabels, 76)
            Case 2, 3
                Select Case SYSCONFIG(90)
                    Case 0
                        Array.Copy(bvrd2mLabels, tlabels, 76)
                    Case 1
                        Array.Copy(bvrd3aLabels, tlabels, 76)
                    Case 2
                        Array.Copy(bvrd3bLabels, tlabels, 76)
                    Case 3
                        Array.Copy(bvrd3cLabels, tlabels, 76)
                    Case 4
                        Array.Copy(bvrd3dLabels, tlabels, 76)
                End Select
        End Select

        ' Start of the label area. With 76 labels of 10 characters it spans 760 entries, from 2496
        ' to 3255. For example, the label in slot 2 occupies 2516 to 2525.
        AsciiNo = 2496
        For Bitloop = 0 To 75
            Asciiname = tlabels(Bitloop)
            For i = 1 To 10
                ' Asc gives the character code of one character. "Input 1a  " therefore yields the
                ' codes of I, n, p, u, t, space, 1, a, space, space, and trailing spaces are kept
                ' as space codes rather than dropped.
                SYSCONFIG(AsciiNo) = Asc(Mid$(Asciiname, i, 1))
                AsciiNo += 1
            Next
        Next
        ' Called once after all 760 codes are written, so the display is refreshed from the new
        ' labels in one pass.
        screenupdate()
    End Sub

  
    ''' <summary>
    ''' Stores the slider position in SYSCONFIG(83) and shows it as attenuation counted down from
    ''' 10.
    ''' </summary>
    Private Sub slr_SurvAtten_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slr_SurvAtten.ValueChanged
        SYSCONFIG(83) = slr_SurvAtten.Value
        ' The & operator binds more loosely than -, so 10 - SYSCONFIG(83) is worked out first. A
        ' value of 4 shows "-6dB" and a value of 10 shows "-0dB".
        LabelX35.Text = "-" & 10 - SYSCONFIG(83) & "dB"

    End Sub
    ''' <summary>
    ''' Settings are saved before the message and the restart, so the new process starts with the
    ''' values just written.
    ''' </summary>
    Private Sub restartprogram()
        My.Settings.Save()
        MsgBox(MyRS.GetString("Z_Restart"), MsgBoxStyle.Exclamation, Application.ProductName)
        Application.Restart()
    End Sub

    ''' <summary>
    ''' Same display rule as the surveillance slider, applied to SYSCONFIG(84) and LabelX37: a value
    ''' of 7 shows "-3dB".
    ''' </summary>
    Private Sub slr_VoiceLvl1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slr_VoiceLvl1.ValueChanged
        SYSCONFIG(84) = slr_VoiceLvl1.Value
        LabelX37.Text = "-" & 10 - SYSCONFIG(84) & "dB"
    End Sub


    ''' <summary>
    ''' A drop on the off list clears aux bits. The handler only checks that the data carries a
    ''' ListViewItem; the bits that change come from the selection, not from the dropped item.
    ''' </summary>
    Private Sub LV_Aux_Off_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_Aux_Off.DragDrop
        Dim sourceLV As ListView = sender
        Dim dragitem As ListViewItem
        Dim Ptx, Pty As Integer
        Ptx = sourceLV.PointToClient(New Point(e.X, e.Y)).X
        Pty = sourceLV.PointToClient(New Point(e.X, e.Y)).Y
        'determine the ListViewItem being dragged - the DragDropEventArgs do not
        ' tell you this
        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then
            dragitem = e.Data.GetData("System.Windows.Forms.ListViewItem")
            ' False makes toggleauxchannel clear the bit of every item currently selected in
            ' LV_Aux, which may be more than the one item dragged.
            toggleauxchannel(False)
        End If
    End Sub
    ''' <summary>
    ''' Turns the input numbers of selected list items into bit positions within the mask that
    ''' starts at SYSCONFIG(73). With True it sets bits for items selected in LV_Aux_Off; with False
    ''' it clears bits for items selected in LV_Aux.
    ''' </summary>
    Private Sub toggleauxchannel(ByVal setclr As Boolean)
        Dim cic As Integer
        Dim Cnt As Long
        Dim x As Long
        Dim NewIP As String
        Dim AUXIP As Byte
        Dim outputcount As Byte

        ' False is the clear branch, so its items are read from LV_Aux, the list the bits are
        ' being removed from.
        If setclr = False Then
            ' The count is a Byte, so each list must hold no more than 255 items. The index is an
            ' Integer, so an empty list gives the limit -1 and the loop does not run.
            outputcount = LV_Aux.Items.Count
            For cic = 0 To outputcount - 1
                If LV_Aux.Items(cic).Selected Then
                    Cnt = 68 + 5    ' First working byte   
                    x = 1
                    NewIP = 1
                    ' Converts the text in the item's second column to a Byte, so the text must be
                    ' a whole number from 0 to 255. Both 0 and 1 map to bit 0 of SYSCONFIG(73).
                    AUXIP = LV_Aux.Items(cic).SubItems(1).Text
                    ' NewIP is a String, and Visual Basic compares it with the Byte as a number.
                    ' The loop moves one bit per input and passes to the next byte after bit 7.
                    ' For AUXIP 10, inputs 2 to 8 shift x up to 128, input 9 wraps to Cnt 74 with
                    ' x 1, and input 10 gives x 2.
                    While NewIP < AUXIP
                        x *= 2
                        If x = 256 Then
                            Cnt += 1
                            x = 1
                        End If
                        NewIP += 1
                    End While
                    ' Setting the bit with Or and then toggling it with Xor always leaves it
                    ' cleared, whatever its previous state. The other seven bits in the byte stay
                    ' unchanged.
                    SYSCONFIG(Cnt) = SYSCONFIG(Cnt) Or x
                    SYSCONFIG(Cnt) = SYSCONFIG(Cnt) Xor x
                End If
            Next
        Else
            ' True is the set branch, so its items are read from LV_Aux_Off, the list the bits are
            ' being added from.
            outputcount = LV_Aux_Off.Items.Count
            For cic = 0 To outputcount - 1
                If LV_Aux_Off.Items(cic).Selected Then
                    'set 
                    Cnt = 68 + 5    ' First working byte   
                    x = 1
                    NewIP = 1
                    ' Same bit placement as the clear branch: input n lands in byte 73 + (n - 1) \
                    ' 8 at bit (n - 1) Mod 8. For example, input 17 gives SYSCONFIG(75) with x 1.
                    AUXIP = LV_Aux_Off.Items(cic).SubItems(1).Text
                    While NewIP < AUXIP
                        x *= 2
                        If x = 256 Then
                            Cnt += 1
                            x = 1
                        End If
                        NewIP += 1
                    End While
                    ' Or only sets the chosen bit. An input that is already set stays set, so a
                    ' repeated drop does not change anything.
                    SYSCONFIG(Cnt) = SYSCONFIG(Cnt) Or x
                End If
            Next
        End If
        ' Runs after either branch, once per drop rather than once per item, so the lists and
        ' display show the updated mask.
        screenupdate()
    End Sub


    ''' <summary>
    ''' Accepts a move for any dragged data. The check for a ListViewItem happens only in the
    ''' DragDrop handler.
    ''' </summary>
    Private Sub LV_Aux_Off_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_Aux_Off.DragEnter
        e.Effect = DragDropEffects.Move
    End Sub

    ''' <summary>
    ''' Passes the ListViewItem itself as the drag data, which is what the drop handlers look for by
    ''' its type name.
    ''' </summary>
    Private Sub LV_Aux_Off_ItemDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles LV_Aux_Off.ItemDrag
        ' Set the drag drop effects to move
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub
    ''' <summary>
    ''' A drop on the aux list sets bits for every item selected in LV_Aux_Off, the reverse of the
    ''' drop on the off list.
    ''' </summary>
    Private Sub LV_Aux_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_Aux.DragDrop
        Dim sourceLV As ListView = sender
        Dim dragitem As ListViewItem
        Dim Ptx, Pty As Integer
        Ptx = sourceLV.PointToClient(New Point(e.X, e.Y)).X
        Pty = sourceLV.PointToClient(New Point(e.X, e.Y)).Y
        'determine the ListViewItem being dragged - the DragDropEventArgs do not
        ' tell you this
        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then
            dragitem = e.Data.GetData("System.Windows.Forms.ListViewItem")
            toggleauxchannel(True)
        End If

    End Sub

    Private Sub LV_Aux_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_Aux.DragEnter
        e.Effect = DragDropEffects.Move
    
    End Sub

    Private Sub LV_Aux_ItemDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles LV_Aux.ItemDrag
        ' Set the drag drop effects to move
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub


    ''' <summary>
    ''' Handles a drop on the aco off list in the same way as the aux off drop, passing False to
    ''' toggleacooutput.
    ''' </summary>
    Private Sub LV_aco_Off_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_aco_Off.DragDrop

        Dim sourceLV As ListView = sender
        Dim dragitem As ListViewItem
        Dim Ptx, Pty As Integer
        Ptx = sourceLV.PointToClient(New Point(e.X, e.Y)).X
        Pty = sourceLV.PointToClient(New Point(e.X, e.Y)).Y
        'determine the ListViewItem being dragged - the DragDropEventArgs do not
        ' tell you this
        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then
            dragitem = e.Data.GetData("System.Windows.Forms.ListViewItem")
            ' False here matches the flag the aux off drop passes, and the call runs only when the
            ' drag carried a ListViewItem.
            toggleacooutput(False)
        End If

    End Sub

    ''' <summary>
    ''' Accepts a move for any data, leaving the ListViewItem check to the drop handler.
    ''' </summary>
    Private Sub LV_aco_Off_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_aco_Off.DragEnter
        e.Effect = DragDropEffects.Move

    End Sub

    ''' <summary>
    ''' Starts a move drag with the item, which the DragDrop handler on the other aco list receives.
    ''' </summary>
    Private Sub LV_aco_Off_ItemDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles LV_aco_Off.ItemDrag
        ' Set the drag drop effects to move
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub
    ''' <summary>
    ''' A drop on the aco list passes True to toggleacooutput, pairing with the False passed by the
    ''' aco off drop.
    ''' </summary>
    Private Sub LV_aco_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_aco.DragDrop
        Dim sourceLV As ListView = sender
        Dim dragitem As ListViewItem
        Dim Ptx, Pty As Integer
        Ptx = sourceLV.PointToClient(New Point(e.X, e.Y)).X
        Pty = sourceLV.PointToClient(New Point(e.X, e.Y)).Y
        'determine the ListViewItem being dragged - the DragDropEventArgs do not
        ' tell you this
        If e.Data.GetDataPresent("System.Windows.Forms.ListViewItem", False) Then
            dragitem = e.Data.GetData("System.Windows.Forms.ListViewItem")
            toggleacooutput(True)
        End If
    End Sub


    ''' <summary>
    ''' Same move effect as the other lists, so every list accepts drops the same way.
    ''' </summary>
    Private Sub LV_aco_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LV_aco.DragEnter
        e.Effect = DragDropEffects.Move
       
    End Sub

    ''' <summary>
    ''' Starts a move drag from the aco list with the item as data, ready for a drop on LV_aco_Off.
    ''' </summary>
    Private Sub LV_aco_ItemDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles LV_aco.ItemDrag
        ' Set the drag drop effects to move
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub

End Class
