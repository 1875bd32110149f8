' Handles the configuration form's navigation buttons, the system text field, a PA/voice alarm
' flag, LCD test selections and an RS485 link test, working mostly through the shared SYSCONFIG
' byte array and members of frm_main. Navigation handlers move TabControl1 to a fixed page, copy
' that page's caption into frm_main.LabelItem1 and then call frm_main.mHost.ContextChanged().
' Handlers that edit settings write bytes into SYSCONFIG and then call screenupdate() to redraw.
' The LCD test buttons only store a number in frm_main.LCDcount for other code to act on. The
' RS485 part lists the COM ports that open, opens the chosen one, and lets DataReceived append
' incoming bytes to rxbuf.
#Region "Imports"
Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar
#End Region

Partial Public Class mdi_Config
    Inherits System.Windows.Forms.Form

#Region "Private Fields"

#End Region

    'Global dim

#Region "Configuration Menu Button Bar Selection"

    'Button Bar on Config Menu
    Private Sub BubbleButton8_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton8.Click
        ' The index is set before SelectedTab.Text is read, so the label shows the caption of the
        ' page just selected; ContextChanged is called last, after both the tab and the label have
        ' changed.
        TabControl1.SelectedTabIndex = 3
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub BubbleButton9_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton9.Click
        TabControl1.SelectedTabIndex = 4
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub BubbleButton10_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton10.Click
        TabControl1.SelectedTabIndex = 5
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub BubbleButton11_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton11.Click
        TabControl1.SelectedTabIndex = 6
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub BubbleButton12_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton12.Click
        TabControl1.SelectedTabIndex = 7
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub BubbleButton14_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton14.Click
        ' The index does not follow the button numbers here: BubbleButton14 selects page 9 and
        ' BubbleButton13 below selects page 8.
        TabControl1.SelectedTabIndex = 9
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub BubbleButton13_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton13.Click
        TabControl1.SelectedTabIndex = 8
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        TabControl1.SelectedTabIndex = 1
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        ' Each ButtonX handler also pulses a matching companion button, ButtonX23 for page 1
        ' through ButtonX31 for page 9, as well as switching the tab.
        ButtonX23.Pulse()
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        TabControl1.SelectedTabIndex = 2
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        ButtonX24.Pulse()
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        TabControl1.SelectedTabIndex = 3
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        ButtonX25.Pulse()
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub ButtonX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX4.Click
        TabControl1.SelectedTabIndex = 4
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        ButtonX26.Pulse()
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub ButtonX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX5.Click
        TabControl1.SelectedTabIndex = 5
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        ButtonX27.Pulse()
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub ButtonX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX6.Click
        TabControl1.SelectedTabIndex = 6
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        ButtonX28.Pulse()
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub ButtonX7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX7.Click
        TabControl1.SelectedTabIndex = 7
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        ButtonX29.Pulse()
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub ButtonX8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX8.Click
        TabControl1.SelectedTabIndex = 8
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        ButtonX30.Pulse()
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub ButtonX10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX10.Click
        ' ButtonX10 takes page 9 with ButtonX31, because ButtonX9 is one of the LCD test buttons
        ' further down.
        TabControl1.SelectedTabIndex = 9
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        ButtonX31.Pulse()
        frm_main.mHost.ContextChanged()
    End Sub
    Private Sub BubbleButton1_Click(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ClickEventArgs) Handles BubbleButton1.Click
        ' Page 10 is the highest index that any handler in this group selects.
        TabControl1.SelectedTabIndex = 10
        frm_main.LabelItem1.Text = TabControl1.SelectedTab.Text
        frm_main.mHost.ContextChanged()
    End Sub
#End Region

#Region "SYSTEM"

    'Other information (text and code)

    'Text selection and code calculation
    Private Sub txt_otherinfo_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_otherinfo.DoubleClick
        ' Double-clicking selects all of the text, so whatever is typed next replaces the whole
        ' field.
        txt_otherinfo.SelectAll()
    End Sub
    Private Sub txt_otherinfo_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_otherinfo.KeyUp
        ' The text is committed only on Enter; LostFocus below commits it in the same way, so the
        ' two bodies must be kept identical.
        If e.KeyCode = Keys.Enter Then
            Dim tempstr, sciistr As String
            Dim size As Long

            tempstr = txt_otherinfo.Text
            size = Len(tempstr)

            ' The padding makes positions 1 to 48 always hold a character, since Asc raises an
            ' error on the empty string that Mid returns past the end. For example, "ABC" (length
            ' 3) gets 46 spaces and becomes 49 long. Text of 48 characters or more is not padded,
            ' and anything after position 48 is dropped.
            If size < 48 Then
                Do While size < 49
                    tempstr += " "
                    size += 1
                Loop
            End If

            Dim i As Integer
            Dim temp As Byte

            ' Text position 1 goes to SYSCONFIG(16) and position 48 to SYSCONFIG(63), so the field
            ' fills exactly the 48 bytes from 16 to 63 inclusive.
            i = 16
            For temp = 1 To 48
                sciistr = Mid(tempstr, temp, 1)
                SYSCONFIG(i) = Asc(sciistr)
                i += 1
            Next

            ' Redraws the form from SYSCONFIG after the 48 bytes have been written.
            screenupdate()

        End If
    End Sub
    Private Sub txt_otherinfo_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_otherinfo.LostFocus

        Dim tempstr, sciistr As String
        Dim size As Long

        ' Same encoding as the Enter handler: pad short text, then store characters 1 to 48 as
        ' codes in SYSCONFIG(16) to SYSCONFIG(63), so leaving the field saves it even without
        ' Enter.
        tempstr = txt_otherinfo.Text
        size = Len(tempstr)

        If size < 48 Then
            Do While size < 49
                tempstr += " "
                size += 1
            Loop
        End If

        Dim i As Integer
        Dim temp As Byte

        i = 16
        For temp = 1 To 48
            sciistr = Mid(tempstr, temp, 1)
            SYSCONFIG(i) = Asc(sciistr)
            i += 1
        Next

        screenupdate()

    End Sub
    'Debug
    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        ' Selects page 3 of TabControl4 and marks ButtonItem1 as the only checked item among the
        ' five ButtonItems set here.
        TabControl4.SelectedTabIndex = 3
        ButtonItem12.Checked = False
        ButtonItem13.Checked = False
        ButtonItem16.Checked = False
        ButtonItem1.Checked = True
        ButtonItem2.Checked = False
    End Sub

    ''' <summary>
    ''' Adds nine child nodes under parent, each labelled with ten characters read from ten
    ''' consecutive SYSCONFIG bytes. Block j starts at 3556 + (j*10) - 10; for example, j = 3 gives
    ''' 3576 and reads bytes 3576 to 3585, and j = 9 ends at byte 3645. The characters are not
    ''' trimmed, so any padding stored in a block shows in the node text.
    ''' </summary>
    Private Sub addchildnodes(ByVal parent As Node)
        Dim nodetext As String
        Dim j As Byte

        For j = 1 To 9
            Dim childNode As New DevComponents.AdvTree.Node
            Dim i As Byte
            Dim temp As Integer

            nodetext = ""
            temp = 3556 ' start at channel 1 address
            temp += (j * 10) - 10 'move to correct channel
            For i = 0 To 9
                ' Each byte is turned back into a character with Chr and appended, building the
                ' ten-character label in order.
                nodetext = nodetext & Chr(SYSCONFIG(temp))
                temp += 1
            Next i

            childNode.Text = nodetext
            childNode.Image = My.Resources._10
            parent.Nodes.Add(childNode)
        Next j
    End Sub

    Private Sub AdvTree1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles AdvTree1.Scroll
        ' The timer is switched off and on again only when it is already running, so scrolling the
        ' tree never starts a stopped timer.
        If frm_main.tmr_USB.Enabled = True Then
            frm_main.tmr_USB.Enabled = False
            frm_main.tmr_USB.Enabled = True
        End If
    End Sub

#Region "PA/VOICE ALARM OPTION"
    'PA/Voice alarm
    Private Sub CheckBoxX17_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxX17.MouseUp
        ' XOR with &H2 flips only bit 1 of SYSCONFIG(85) and leaves the other bits alone; for
        ' example, &H05 becomes &H07 and a second click restores &H05. Each mouse-up flips the bit
        ' once, so the stored bit and the check box must start out in step.
        SYSCONFIG(85) = SYSCONFIG(85) Xor &H2
        screenupdate()
    End Sub
#End Region

#Region "LCD TEST AND RS485 TEST LINK"
    Private Sub ButtonX36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX36.Click
        ' Each LCD test button only sets frm_main.LCDcount. The buttons come in pairs that set
        ' consecutive values (here 31 and 32), covering 1 to 32 in all, with 128 and 255 set by
        ' ButtonX56 and ButtonX22 below.
        frm_main.LCDcount = 31
    End Sub
    Private Sub ButtonX55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX55.Click
        frm_main.LCDcount = 32
    End Sub
    Private Sub ButtonX9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX9.Click
        frm_main.LCDcount = 29
    End Sub
    Private Sub ButtonX54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX54.Click
        frm_main.LCDcount = 30
    End Sub
    Private Sub ButtonX12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX12.Click
        frm_main.LCDcount = 27
    End Sub
    Private Sub ButtonX53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX53.Click
        frm_main.LCDcount = 28
    End Sub
    Private Sub ButtonX11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX11.Click
        frm_main.LCDcount = 25
    End Sub
    Private Sub ButtonX52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX52.Click
        frm_main.LCDcount = 26
    End Sub
    Private Sub ButtonX14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX14.Click
        frm_main.LCDcount = 23
    End Sub
    Private Sub ButtonX51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX51.Click
        frm_main.LCDcount = 24
    End Sub
    Private Sub ButtonX13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX13.Click
        frm_main.LCDcount = 21
    End Sub
    Private Sub ButtonX50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX50.Click
        frm_main.LCDcount = 22
    End Sub
    Private Sub ButtonX16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX16.Click
        frm_main.LCDcount = 19
    End Sub
    Private Sub ButtonX49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX49.Click
        frm_main.LCDcount = 20
    End Sub
    Private Sub ButtonX15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX15.Click
        frm_main.LCDcount = 17
    End Sub
    Private Sub ButtonX48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX48.Click
        frm_main.LCDcount = 18
    End Sub
    Private Sub ButtonX39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX39.Click
        frm_main.LCDcount = 15
    End Sub
    Private Sub ButtonX47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX47.Click
        frm_main.LCDcount = 16
    End Sub
    Private Sub ButtonX38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX38.Click
        frm_main.LCDcount = 13
    End Sub
    Private Sub ButtonX46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX46.Click
        frm_main.LCDcount = 14
    End Sub
    Private Sub ButtonX37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX37.Click
        frm_main.LCDcount = 11
    End Sub
    Private Sub ButtonX45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX45.Click
        frm_main.LCDcount = 12
    End Sub
    Private Sub ButtonX35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX35.Click
        frm_main.LCDcount = 9
    End Sub
    Private Sub ButtonX44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX44.Click
        frm_main.LCDcount = 10
    End Sub
    Private Sub ButtonX20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX20.Click
        frm_main.LCDcount = 7
    End Sub
    Private Sub ButtonX43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX43.Click
        frm_main.LCDcount = 8
    End Sub
    Private Sub ButtonX19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX19.Click
        frm_main.LCDcount = 5
    End Sub
    Private Sub ButtonX42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX42.Click
        frm_main.LCDcount = 6
    End Sub
    Private Sub ButtonX18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX18.Click
        frm_main.LCDcount = 3
    End Sub
    Private Sub ButtonX41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX41.Click
        frm_main.LCDcount = 4
    End Sub
    Private Sub ButtonX17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX17.Click
        ' ButtonX17 and ButtonX40 set the lowest pair, 1 and 2.
        frm_main.LCDcount = 1
    End Sub
    Private Sub ButtonX40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX40.Click
        frm_main.LCDcount = 2
    End Sub
    Private Sub ButtonX56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX56.Click
        ' 128 lies outside the 1-to-32 range used by the paired buttons.
        frm_main.LCDcount = 128
    End Sub
    Private Sub ButtonX22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX22.Click
        ' 255 is the largest value any button here assigns.
        frm_main.LCDcount = 255
    End Sub
    Private Sub ButtonX21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX21.Click
        ' With On Error Resume Next, a name that fails to open just moves on to the next
        ' statement; IsOpen then stays False, so that port is not listed.
        On Error Resume Next
        cmb_port.Items.Clear()
        ' The timeout timer is stopped while ports are probed and is enabled again only when a
        ' port is chosen in the combo box.
        RS485timeout.Enabled = False

        ' Tries every name from COM1 to COM255 in turn.
        For i As Byte = 1 To 255
            RS485_comms.PortName = "COM" & i
            ' Each name is probed by closing and then opening; a port that opens is added to the
            ' list and closed again at once, so the scan leaves it free.
            RS485_comms.Close()
            RS485_comms.Open()

            If RS485_comms.IsOpen Then
                cmb_port.Items.Add(RS485_comms.PortName)
                RS485_comms.Close()
            End If
        Next

        ' Makes sure the scan leaves no port open.
        If RS485_comms.IsOpen Then RS485_comms.Close()
        ' The combo handlers below ignore this placeholder text, so showing it never triggers an
        ' open.
        cmb_port.Text = "SELECT COMMS PORT"
        transmissionFaultLED.BackColor = Color.WhiteSmoke
        systemFaultLED.BackColor = Color.WhiteSmoke
        ' The packet counters and the two fault indicators are reset, so each scan starts a fresh
        ' test display.
        rxPacketErrors.Text = 0
        rxPacketTimeouts.Text = 0
        rxPacketsOK.Text = 0
    End Sub
    ''' <summary>
    ''' SerialPort raises DataReceived on a worker thread, not the UI thread. Every byte waiting is
    ''' read, as one event may stand for several. Each byte is stored as its decimal value plus a
    ''' space, so &amp;H41 followed by &amp;H0D becomes "65 13 ". RS485counter is cleared every time
    ''' data arrives.
    ''' </summary>
    Private Sub RS485_comms_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles RS485_comms.DataReceived
        RS485counter = 0
        Do While RS485_comms.BytesToRead > 0
            rxbuf = rxbuf & RS485_comms.ReadByte & " " 'read one byte
        Loop
    End Sub
    Private Sub cmb_port_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmb_port.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Neither the placeholder nor empty text is treated as a port name.
            If cmb_port.Text = "SELECT COMMS PORT" Then Exit Sub
            If cmb_port.Text = "" Then Exit Sub

            ' SerialPort does not allow PortName to change while the port is open, so the current
            ' port is closed first.
            RS485_comms.Close()
            RS485_comms.PortName = cmb_port.Text
            Try
                RS485_comms.Open()
            Catch ex As Exception
                ' An open that fails is reported in a message box titled with the product name and
                ' the string MyRS returns for "Z_ERRstr"; the port stays closed.
                MsgBox(ex.Message, MsgBoxStyle.Critical, Application.ProductName & " - " & MyRS.GetString("Z_ERRstr"))
            End Try
        End If
    End Sub
    Private Sub cmb_port_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_port.SelectedIndexChanged
        If cmb_port.Text = "SELECT COMMS PORT" Then Exit Sub
        If cmb_port.Text = "" Then Exit Sub

        ' Same close, rename and open sequence as the Enter handler above.
        RS485_comms.Close()
        RS485_comms.PortName = cmb_port.Text
        Try
            RS485_comms.Open()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Application.ProductName & " - " & MyRS.GetString("Z_ERRstr"))
        End Try
        ' Unlike the Enter handler, this one turns the timeout timer back on, and it does so even
        ' when Open has just failed.
        RS485timeout.Enabled = True
    End Sub
    Private Sub DVAHoldTime_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DVAHoldTime.KeyUp
        Dim time As Integer
        If e.KeyCode = Keys.Enter Then
            ' The restart option is enabled first, so every choice other than "None" leaves it
            ' usable; only "None" unchecks and disables it.
            EnableTimerRestarts.Enabled = True
            ' Each menu text maps to minutes times 120; for example, "7 mins" gives 840 and "60
            ' mins" gives 7200. Text that matches no case leaves time at its default of 0 but,
            ' unlike "None", leaves EnableTimerRestarts enabled.
            Select Case DVAHoldTime.Text
                Case "None"
                    time = 0
                    EnableTimerRestarts.Checked = False
                    EnableTimerRestarts.Enabled = False
                Case "1 min"
                    time = 120
                Case "2 mins"
                    time = 240
                Case "3 mins"
                    time = 360
                Case "4 mins"
                    time = 480
                Case "5 mins"
                    time = 600
                Case "6 mins"
                    time = 720
                Case "7 mins"
                    time = 840
                Case "8 mins"
                    time = 960
                Case "9 mins"
                    time = 1080
                Case "10 mins"
                    time = 1200
                Case "11 mins"
                    time = 1320
                Case "12 mins"
                    time = 1440
                Case "13 mins"
                    time = 1560
                Case "14 mins"
                    time = 1680
                Case "15 mins"
                    time = 1800
                Case "16 mins"
                    time = 1920
                Case "17 mins"
                    time = 2040
                Case "18 mins"
                    time = 2160
                Case "19 mins"
                    time = 2280
                Case "20 mins"
                    time = 2400
                Case "21 mins"
                    time = 2520
                Case "22 mins"
                    time = 2640
                Case "23 mins"
                    time = 2760
                Case "24 mins"
                    time = 2880
                Case "25 mins"
                    time = 3000
                Case "26 mins"
                    time = 3120
                Case "27 mins"
                    time = 3240
                Case "28 mins"
                    time = 3360
                Case "29 mins"
                    time = 3480
                Case "30 mins"
                    time = 3600
                Case "31 mins"
                    time = 3720
                Case "32 mins"
                    time = 3840
                Case "33 mins"
                    time = 3960
                Case "34 mins"
                    time = 4080
                Case "35 mins"
                    time = 4200
                Case "36 mins"
                    time = 4320
                Case "37 mins"
                    time = 4440
                Case "38 mins"
                    time = 4560
                Case "39 mins"
                    time = 4680
                Case "40 mins"
                    time = 4800
                Case "41 mins"
                    time = 4920
                Case "42 mins"
                    time = 5040
                Case "43 mins"
                    time = 5160
                Case "44 mins"
                    time = 5280
                Case "45 mins"
                    time = 5400
                Case "46 mins"
                    time = 5520
                Case "47 mins"
                    time = 5640
                Case "48 mins"
                    time = 5760
                Case "49 mins"
                    time = 5880
                Case "50 mins"
                    time = 6000
                Case "51 mins"
                    time = 6120
                Case "52 mins"
                    time = 6240
                Case "53 mins"
                    time = 6360
                Case "54 mins"
                    time = 6480
                Case "55 mins"
                    time = 6600
                Case "56 mins"
                    time = 6720
                Case "57 mins"
                    time = 6840
                Case "58 mins"
                    time = 6960
                Case "59 mins"
                    time = 7080
                Case "60 mins"
                    time = 7200
            End Select

            ' The value is stored as two bytes, low byte first. For 7200, 7200 Mod 256 = 32 goes
            ' to SYSCONFIG(100) and Int(7200 / 256) = 28 goes to SYSCONFIG(101); the largest
            ' value, 7200, fits in 16 bits.
            SYSCONFIG(100) = time Mod 256
            SYSCONFIG(101) = Int(time / 256)
        End If

    End Sub
#End Region
#End Region

End Class
