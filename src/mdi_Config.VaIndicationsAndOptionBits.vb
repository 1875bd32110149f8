' Fills the configuration form's check boxes from the shared SYSCONFIG byte table and writes the
' user's choices back into it. updateVAIndications reads two blocks of 30 fixed-width 10-character
' captions through getNextConfigString. It sets each box's tick from one bit of a packed option
' byte, and shows or hides the upper boxes of each block by the value in SYSCONFIG(65). The
' MouseUp handlers flip single bits of SYSCONFIG(102) or store the LCD contrast value in
' SYSCONFIG(99), then call screenupdate.
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Partial Public Class mdi_Config
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets captions, ticks and visibility for two banks of 30 check boxes: CheckBoxX20-49 and
    ''' CheckBoxX50-79. All data comes from SYSCONFIG, so the table must be loaded before this runs.
    ''' </summary>
    Private Sub updateVAIndications()

        'Configure the Voice indication buttons
        If SYSCONFIG(65) < 2 Then
            ' When SYSCONFIG(65) is 0 or 1, the last ten boxes of the first bank are hidden. Their
            ' captions and ticks below are still assigned.
            Me.CheckBoxX40.Visible = False
            Me.CheckBoxX41.Visible = False
            Me.CheckBoxX42.Visible = False
            Me.CheckBoxX43.Visible = False
            Me.CheckBoxX44.Visible = False
            Me.CheckBoxX45.Visible = False
            Me.CheckBoxX46.Visible = False
            Me.CheckBoxX47.Visible = False
            Me.CheckBoxX48.Visible = False
            Me.CheckBoxX49.Visible = False
        Else
            ' At 2 or above, the whole first bank of 30 boxes is shown.
            Me.CheckBoxX40.Visible = True
            Me.CheckBoxX41.Visible = True
            Me.CheckBoxX42.Visible = True
            Me.CheckBoxX43.Visible = True
            Me.CheckBoxX44.Visible = True
            Me.CheckBoxX45.Visible = True
            Me.CheckBoxX46.Visible = True
            Me.CheckBoxX47.Visible = True
            Me.CheckBoxX48.Visible = True
            Me.CheckBoxX49.Visible = True
        End If
        ' The first bank's captions are 30 consecutive 10-byte fields starting at offset 2496.
        ' Each call advances p by 10, so the captions cover offsets 2496 through 2795.
        Dim p As Integer = 2496
        ' For example, this call reads bytes 2496-2505 and leaves p at 2506. The next call then
        ' reads 2506-2515.
        CheckBoxX20.Text = getNextConfigString(p)
        CheckBoxX21.Text = getNextConfigString(p)
        CheckBoxX22.Text = getNextConfigString(p)
        CheckBoxX23.Text = getNextConfigString(p)
        CheckBoxX24.Text = getNextConfigString(p)
        CheckBoxX25.Text = getNextConfigString(p)
        CheckBoxX26.Text = getNextConfigString(p)
        CheckBoxX27.Text = getNextConfigString(p)
        CheckBoxX28.Text = getNextConfigString(p)
        CheckBoxX29.Text = getNextConfigString(p)
        CheckBoxX30.Text = getNextConfigString(p)
        CheckBoxX31.Text = getNextConfigString(p)
        CheckBoxX32.Text = getNextConfigString(p)
        CheckBoxX33.Text = getNextConfigString(p)
        CheckBoxX34.Text = getNextConfigString(p)
        CheckBoxX35.Text = getNextConfigString(p)
        CheckBoxX36.Text = getNextConfigString(p)
        CheckBoxX37.Text = getNextConfigString(p)
        CheckBoxX38.Text = getNextConfigString(p)
        CheckBoxX39.Text = getNextConfigString(p)
        ' CheckBoxX40 gets the 21st field (2696-2705) whether or not it is visible.
        CheckBoxX40.Text = getNextConfigString(p)
        CheckBoxX41.Text = getNextConfigString(p)
        CheckBoxX42.Text = getNextConfigString(p)
        CheckBoxX43.Text = getNextConfigString(p)
        CheckBoxX44.Text = getNextConfigString(p)
        CheckBoxX45.Text = getNextConfigString(p)
        CheckBoxX46.Text = getNextConfigString(p)
        CheckBoxX47.Text = getNextConfigString(p)
        CheckBoxX48.Text = getNextConfigString(p)
        CheckBoxX49.Text = getNextConfigString(p)

        ' Each box maps to one bit. "And mask" isolates the bit, and Math.Sign turns any nonzero
        ' result into 1. The result is therefore 0 or 1, which converts to CheckState Unchecked or
        ' Checked and never to Indeterminate. For example, if SYSCONFIG(95) = 5, then X20 (mask 1)
        ' and X22 (mask 4) are ticked and X21 is not.
        CheckBoxX20.CheckState = Math.Sign(SYSCONFIG(95) And 1)
        CheckBoxX21.CheckState = Math.Sign(SYSCONFIG(95) And 2)
        CheckBoxX22.CheckState = Math.Sign(SYSCONFIG(95) And 4)
        CheckBoxX23.CheckState = Math.Sign(SYSCONFIG(95) And 8)
        CheckBoxX24.CheckState = Math.Sign(SYSCONFIG(95) And 16)
        CheckBoxX25.CheckState = Math.Sign(SYSCONFIG(95) And 32)
        CheckBoxX26.CheckState = Math.Sign(SYSCONFIG(95) And 64)
        CheckBoxX27.CheckState = Math.Sign(SYSCONFIG(95) And 128)
        ' SYSCONFIG(96) holds the next eight boxes, X28-X35, in bits 0-7.
        CheckBoxX28.CheckState = Math.Sign(SYSCONFIG(96) And 1)
        CheckBoxX29.CheckState = Math.Sign(SYSCONFIG(96) And 2)
        CheckBoxX30.CheckState = Math.Sign(SYSCONFIG(96) And 4)
        CheckBoxX31.CheckState = Math.Sign(SYSCONFIG(96) And 8)
        CheckBoxX32.CheckState = Math.Sign(SYSCONFIG(96) And 16)
        CheckBoxX33.CheckState = Math.Sign(SYSCONFIG(96) And 32)
        CheckBoxX34.CheckState = Math.Sign(SYSCONFIG(96) And 64)
        CheckBoxX35.CheckState = Math.Sign(SYSCONFIG(96) And 128)
        ' SYSCONFIG(97) covers X36-X43. Its bits 4-7 belong to boxes that are hidden when
        ' SYSCONFIG(65) < 2.
        CheckBoxX36.CheckState = Math.Sign(SYSCONFIG(97) And 1)
        CheckBoxX37.CheckState = Math.Sign(SYSCONFIG(97) And 2)
        CheckBoxX38.CheckState = Math.Sign(SYSCONFIG(97) And 4)
        CheckBoxX39.CheckState = Math.Sign(SYSCONFIG(97) And 8)
        CheckBoxX40.CheckState = Math.Sign(SYSCONFIG(97) And 16)
        CheckBoxX41.CheckState = Math.Sign(SYSCONFIG(97) And 32)
        CheckBoxX42.CheckState = Math.Sign(SYSCONFIG(97) And 64)
        CheckBoxX43.CheckState = Math.Sign(SYSCONFIG(97) And 128)
        ' Only bits 0-5 of SYSCONFIG(98) are read, for X44-X49. Bits 6 and 7 are not shown
        ' anywhere on this form.
        CheckBoxX44.CheckState = Math.Sign(SYSCONFIG(98) And 1)
        CheckBoxX45.CheckState = Math.Sign(SYSCONFIG(98) And 2)
        CheckBoxX46.CheckState = Math.Sign(SYSCONFIG(98) And 4)
        CheckBoxX47.CheckState = Math.Sign(SYSCONFIG(98) And 8)
        CheckBoxX48.CheckState = Math.Sign(SYSCONFIG(98) And 16)
        CheckBoxX49.CheckState = Math.Sign(SYSCONFIG(98) And 32)


        'Configure the Voice indication buttons
        If SYSCONFIG(65) < 2 Then
            ' The same SYSCONFIG(65) test hides the second bank from X57 up, which is 23 boxes,
            ' leaving only X50-X56 visible.
            Me.CheckBoxX57.Visible = False
            Me.CheckBoxX58.Visible = False
            Me.CheckBoxX59.Visible = False
            Me.CheckBoxX60.Visible = False
            Me.CheckBoxX61.Visible = False
            Me.CheckBoxX62.Visible = False
            Me.CheckBoxX63.Visible = False
            Me.CheckBoxX64.Visible = False
            Me.CheckBoxX65.Visible = False
            Me.CheckBoxX66.Visible = False
            Me.CheckBoxX67.Visible = False
            Me.CheckBoxX68.Visible = False
            Me.CheckBoxX69.Visible = False
            Me.CheckBoxX70.Visible = False
            Me.CheckBoxX71.Visible = False
            Me.CheckBoxX72.Visible = False
            Me.CheckBoxX73.Visible = False
            Me.CheckBoxX74.Visible = False
            Me.CheckBoxX75.Visible = False
            Me.CheckBoxX76.Visible = False
            Me.CheckBoxX77.Visible = False
            Me.CheckBoxX78.Visible = False
            Me.CheckBoxX79.Visible = False

        Else
            ' At 2 or above, all of X57-X79 are shown again.
            Me.CheckBoxX57.Visible = True
            Me.CheckBoxX58.Visible = True
            Me.CheckBoxX59.Visible = True
            Me.CheckBoxX60.Visible = True
            Me.CheckBoxX61.Visible = True
            Me.CheckBoxX62.Visible = True
            Me.CheckBoxX63.Visible = True
            Me.CheckBoxX64.Visible = True
            Me.CheckBoxX65.Visible = True
            Me.CheckBoxX66.Visible = True
            Me.CheckBoxX67.Visible = True
            Me.CheckBoxX68.Visible = True
            Me.CheckBoxX69.Visible = True
            Me.CheckBoxX70.Visible = True
            Me.CheckBoxX71.Visible = True
            Me.CheckBoxX72.Visible = True
            Me.CheckBoxX73.Visible = True
            Me.CheckBoxX74.Visible = True
            Me.CheckBoxX75.Visible = True
            Me.CheckBoxX76.Visible = True
            Me.CheckBoxX77.Visible = True
            Me.CheckBoxX78.Visible = True
            Me.CheckBoxX79.Visible = True

        End If
        ' p is reset to the start of the second bank's captions: another 30 fields of 10 bytes,
        ' covering offsets 3256 through 3555.
        p = 3256
        ' This reads bytes 3256-3265 and leaves p at 3266.
        Me.CheckBoxX50.Text = Me.getNextConfigString(p)
        Me.CheckBoxX51.Text = Me.getNextConfigString(p)
        Me.CheckBoxX52.Text = Me.getNextConfigString(p)
        Me.CheckBoxX53.Text = Me.getNextConfigString(p)
        Me.CheckBoxX54.Text = Me.getNextConfigString(p)
        Me.CheckBoxX55.Text = Me.getNextConfigString(p)
        Me.CheckBoxX56.Text = Me.getNextConfigString(p)
        Me.CheckBoxX57.Text = Me.getNextConfigString(p)
        Me.CheckBoxX58.Text = Me.getNextConfigString(p)
        Me.CheckBoxX59.Text = Me.getNextConfigString(p)
        Me.CheckBoxX60.Text = Me.getNextConfigString(p)
        Me.CheckBoxX61.Text = Me.getNextConfigString(p)
        Me.CheckBoxX62.Text = Me.getNextConfigString(p)
        Me.CheckBoxX63.Text = Me.getNextConfigString(p)
        Me.CheckBoxX64.Text = Me.getNextConfigString(p)
        Me.CheckBoxX65.Text = Me.getNextConfigString(p)
        Me.CheckBoxX66.Text = Me.getNextConfigString(p)
        Me.CheckBoxX67.Text = Me.getNextConfigString(p)
        Me.CheckBoxX68.Text = Me.getNextConfigString(p)
        Me.CheckBoxX69.Text = Me.getNextConfigString(p)
        Me.CheckBoxX70.Text = Me.getNextConfigString(p)
        Me.CheckBoxX71.Text = Me.getNextConfigString(p)
        Me.CheckBoxX72.Text = Me.getNextConfigString(p)
        Me.CheckBoxX73.Text = Me.getNextConfigString(p)
        Me.CheckBoxX74.Text = Me.getNextConfigString(p)
        Me.CheckBoxX75.Text = Me.getNextConfigString(p)
        Me.CheckBoxX76.Text = Me.getNextConfigString(p)
        Me.CheckBoxX77.Text = Me.getNextConfigString(p)
        Me.CheckBoxX78.Text = Me.getNextConfigString(p)
        Me.CheckBoxX79.Text = Me.getNextConfigString(p)

        ' The second bank's ticks are packed in SYSCONFIG(91)-(94), with the same bit order and
        ' Math.Sign conversion as the first bank. SYSCONFIG(91) gives X50-X57.
        CheckBoxX50.CheckState = Math.Sign(SYSCONFIG(91) And 1)
        CheckBoxX51.CheckState = Math.Sign(SYSCONFIG(91) And 2)
        CheckBoxX52.CheckState = Math.Sign(SYSCONFIG(91) And 4)
        CheckBoxX53.CheckState = Math.Sign(SYSCONFIG(91) And 8)
        CheckBoxX54.CheckState = Math.Sign(SYSCONFIG(91) And 16)
        CheckBoxX55.CheckState = Math.Sign(SYSCONFIG(91) And 32)
        CheckBoxX56.CheckState = Math.Sign(SYSCONFIG(91) And 64)
        CheckBoxX57.CheckState = Math.Sign(SYSCONFIG(91) And 128)

        ' SYSCONFIG(92) bits 0-7 give X58-X65.
        CheckBoxX58.CheckState = Math.Sign(SYSCONFIG(92) And 1)
        CheckBoxX59.CheckState = Math.Sign(SYSCONFIG(92) And 2)
        CheckBoxX60.CheckState = Math.Sign(SYSCONFIG(92) And 4)
        CheckBoxX61.CheckState = Math.Sign(SYSCONFIG(92) And 8)
        CheckBoxX62.CheckState = Math.Sign(SYSCONFIG(92) And 16)
        CheckBoxX63.CheckState = Math.Sign(SYSCONFIG(92) And 32)
        CheckBoxX64.CheckState = Math.Sign(SYSCONFIG(92) And 64)
        CheckBoxX65.CheckState = Math.Sign(SYSCONFIG(92) And 128)

        ' SYSCONFIG(93) bits 0-7 give X66-X73.
        CheckBoxX66.CheckState = Math.Sign(SYSCONFIG(93) And 1)
        CheckBoxX67.CheckState = Math.Sign(SYSCONFIG(93) And 2)
        CheckBoxX68.CheckState = Math.Sign(SYSCONFIG(93) And 4)
        CheckBoxX69.CheckState = Math.Sign(SYSCONFIG(93) And 8)
        CheckBoxX70.CheckState = Math.Sign(SYSCONFIG(93) And 16)
        CheckBoxX71.CheckState = Math.Sign(SYSCONFIG(93) And 32)
        CheckBoxX72.CheckState = Math.Sign(SYSCONFIG(93) And 64)
        CheckBoxX73.CheckState = Math.Sign(SYSCONFIG(93) And 128)

        ' As with SYSCONFIG(98), only bits 0-5 of SYSCONFIG(94) are read, giving X74-X79.
        CheckBoxX74.CheckState = Math.Sign(SYSCONFIG(94) And 1)
        CheckBoxX75.CheckState = Math.Sign(SYSCONFIG(94) And 2)
        CheckBoxX76.CheckState = Math.Sign(SYSCONFIG(94) And 4)
        CheckBoxX77.CheckState = Math.Sign(SYSCONFIG(94) And 8)
        CheckBoxX78.CheckState = Math.Sign(SYSCONFIG(94) And 16)
        CheckBoxX79.CheckState = Math.Sign(SYSCONFIG(94) And 32)

    End Sub
    ''' <summary>
    ''' Returns the 10-character field that starts at strPtr. Because strPtr is ByRef, it is left
    ''' pointing just past the field, 10 higher. This lets callers read consecutive fields by
    ''' calling repeatedly with the same variable.
    ''' </summary>
    Private Function getNextConfigString(ByRef strPtr As Integer) As String
        Dim str As String
        str = ""
        Dim cnt2 As Integer
        ' The field width is fixed at ten bytes regardless of content. An early terminator byte
        ' does not stop the read.
        For cnt2 = 0 To 9
            ' Each table byte is converted with Chr, so the caption uses the table's byte values
            ' directly as character codes.
            str = str & Chr(SYSCONFIG(strPtr))
            strPtr = strPtr + 1        ' point to next character
        Next
        ' LTrim and RTrim remove only space characters. Padding made of any other character, such
        ' as byte 0, stays in the caption.
        getNextConfigString = LTrim(RTrim(str))
    End Function
    Private Sub vaActiveBuzzer_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles vaActiveBuzzer.MouseUp
        ' The effect is a toggle of bit 0 of SYSCONFIG(102). If the bit is set, Xor clears it;
        ' otherwise Or sets it. The stored bit flips on every mouse release, whatever the control
        ' itself displays.
        If (SYSCONFIG(102) And 1) Then
            SYSCONFIG(102) = SYSCONFIG(102) Xor 1
        Else
            SYSCONFIG(102) = SYSCONFIG(102) Or 1
        End If
        screenupdate()
    End Sub
    Private Sub IntegerInput1_LCD_Contrast_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IntegerInput1_LCD_Contrast.MouseUp
        ' The contrast value is copied into SYSCONFIG(99) when the mouse is released over the
        ' input.
        SYSCONFIG(99) = IntegerInput1_LCD_Contrast.Value
        screenupdate()
    End Sub
    Private Sub altSurvFault_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles altSurvFault.MouseUp
        ' Toggles bit 1 (mask 2) of SYSCONFIG(102), using the same Xor-or-Or pattern as
        ' vaActiveBuzzer.
        If (SYSCONFIG(102) And 2) Then
            SYSCONFIG(102) = SYSCONFIG(102) Xor 2
        Else
            SYSCONFIG(102) = SYSCONFIG(102) Or 2
        End If
        screenupdate()
    End Sub
    Private Sub disablePTTLevel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles disablePTTLevel1.MouseUp
        ' Toggles bit 2 (mask 4) of SYSCONFIG(102).
        If (SYSCONFIG(102) And 4) Then
            SYSCONFIG(102) = SYSCONFIG(102) Xor 4
        Else
            SYSCONFIG(102) = SYSCONFIG(102) Or 4
        End If
        screenupdate()
    End Sub
    Private Sub EnableTimerRestarts_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EnableTimerRestarts.MouseUp
        ' Toggles bit 3 (mask 8) of SYSCONFIG(102). Bits 0-3 of this byte are each owned by
        ' exactly one of the four toggle handlers in this code.
        If (SYSCONFIG(102) And 8) Then
            SYSCONFIG(102) = SYSCONFIG(102) Xor 8
        Else
            SYSCONFIG(102) = SYSCONFIG(102) Or 8
        End If
        screenupdate()
    End Sub
End Class
