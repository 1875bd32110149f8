' Restores menu choices and recent-file labels from application settings, and stores the docking
' layout and settings when the form closes. It also moves one 5120-byte configuration between a
' USB device and document tabs. ReadAllData fetches the data in 64-byte blocks into SYSCONFIG_tmp
' and opens a new tab whose mdi_Config receives a copy. WriteAllData sends the selected tab's
' SYSCONFIG in 64-byte blocks through SYSCONFIG_wrt, and Verify then reads the data back and
' compares it. savefile has savefileheader build a 5154-byte buffer, a 34-byte header followed by
' the data, and writes it to disk. Tabs tagged 1 are the configuration documents these paths act
' on, and GetActiveBar picks the bar they come from.
Option Strict Off
Option Explicit On
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.SuperGrid
Imports System.IO
Partial Public Class frm_main
    Inherits Office2007RibbonForm
#Region " Settings saving/loading & defaults "
    Private Sub LoadSettings()
        Dim templen As Integer
        Dim char_loc As Integer
        Dim namelen As Byte
        On Error Resume Next
        ' All three items are cleared first so that only one stays checked. A stored value outside
        ' 0 to 2 leaves all three unchecked.
        AR_never.Checked = False : AR_prompt.Checked = False : AR_always.Checked = False
        If My.Settings.Auto_read = 0 Then
            AR_never.Checked = True
        ElseIf My.Settings.Auto_read = 1 Then
            AR_prompt.Checked = True
        ElseIf My.Settings.Auto_read = 2 Then
            AR_always.Checked = True
        End If
        AB_never.Checked = False : AB_prompt.Checked = False : AB_always.Checked = False
        If My.Settings.Auto_backup = 0 Then
            AB_never.Checked = True
        ElseIf My.Settings.Auto_backup = 1 Then
            AB_prompt.Checked = True
        ElseIf My.Settings.Auto_backup = 2 Then
            AB_always.Checked = True
        End If

        ' The same steps repeat for each of the four entries. An empty entry shows "---" and has
        ' no tooltip.
        templen = Len(My.Settings.Recent_File_1)
        If templen = 0 Then
            RF_1.Text = "&1. ---"
            RF_1.Tooltip = ""
        Else
            char_loc = templen
            ' Scans back from the last character to the last backslash or slash, and the label
            ' shows only the name after it. Example: "C:\a\cfg.bbc" gives "&1. cfg.bbc".
            Do While Mid(My.Settings.Recent_File_1, char_loc, 1) <> "\" And Mid(My.Settings.Recent_File_1, char_loc, 1) <> "/"
                char_loc = char_loc - 1
                If char_loc = 0 Then
                    ' A stored path with no backslash or slash stops loading here after four
                    ' saverecentfiles("") calls. Later entries keep their current labels.
                    saverecentfiles("")
                    saverecentfiles("")
                    saverecentfiles("")
                    saverecentfiles("")
                    Exit Sub
                End If
            Loop
            RF_1.Text = "&1. "
            ' Steps past the separator so that only the characters after it are copied into the
            ' label.
            char_loc = char_loc + 1
            Do While char_loc < templen + 1
                RF_1.Text = RF_1.Text & Mid(My.Settings.Recent_File_1, char_loc, 1)
                char_loc = char_loc + 1
            Loop
            templen = Len(RF_1.Text)
            ' The 38-character limit includes the four-character prefix. Example: "&1. " plus a
            ' 40-character name is 44 characters, so the label keeps the first 38 and adds " ...".
            If templen > 38 Then RF_1.Text = Mid(RF_1.Text, 1, 38) & " ..."
            ' The tooltip keeps the full stored path, because the label may show a shortened name.
            RF_1.Tooltip = My.Settings.Recent_File_1
        End If

        templen = Len(My.Settings.Recent_File_2)
        If templen = 0 Then
            RF_2.Text = "&2. ---"
            RF_2.Tooltip = ""
        Else
            char_loc = templen
            Do While Mid(My.Settings.Recent_File_2, char_loc, 1) <> "\" And Mid(My.Settings.Recent_File_2, char_loc, 1) <> "/"
                char_loc = char_loc - 1
                If char_loc = 0 Then
                    saverecentfiles("")
                    saverecentfiles("")
                    saverecentfiles("")
                    saverecentfiles("")
                    Exit Sub
                End If
            Loop
            RF_2.Text = "&2. "
            char_loc = char_loc + 1
            Do While char_loc < templen + 1
                RF_2.Text = RF_2.Text & Mid(My.Settings.Recent_File_2, char_loc, 1)
                char_loc = char_loc + 1
            Loop
            templen = Len(RF_2.Text)
            If templen > 38 Then RF_2.Text = Mid(RF_2.Text, 1, 38) & " ..."
            RF_2.Tooltip = My.Settings.Recent_File_2
        End If

        templen = Len(My.Settings.Recent_File_3)
        If templen = 0 Then
            RF_3.Text = "&3. ---"
            RF_3.Tooltip = ""
        Else
            char_loc = templen
            Do While Mid(My.Settings.Recent_File_3, char_loc, 1) <> "\" And Mid(My.Settings.Recent_File_3, char_loc, 1) <> "/"
                char_loc = char_loc - 1
                If char_loc = 0 Then
                    saverecentfiles("")
                    saverecentfiles("")
                    saverecentfiles("")
                    saverecentfiles("")
                    Exit Sub
                End If
            Loop
            RF_3.Text = "&3. "
            char_loc = char_loc + 1
            Do While char_loc < templen + 1
                RF_3.Text = RF_3.Text & Mid(My.Settings.Recent_File_3, char_loc, 1)
                char_loc = char_loc + 1
            Loop
            templen = Len(RF_3.Text)
            If templen > 38 Then RF_3.Text = Mid(RF_3.Text, 1, 38) & " ..."
            RF_3.Tooltip = My.Settings.Recent_File_3
        End If

        templen = Len(My.Settings.Recent_File_4)
        If templen = 0 Then
            RF_4.Text = "&4. ---"
            RF_4.Tooltip = ""
            ' An empty fourth entry ends loading, just as the normal end of the routine does.
            Exit Sub
        Else
            char_loc = templen
            Do While Mid(My.Settings.Recent_File_4, char_loc, 1) <> "\" And Mid(My.Settings.Recent_File_4, char_loc, 1) <> "/"
                char_loc = char_loc - 1
                If char_loc = 0 Then
                    saverecentfiles("")
                    saverecentfiles("")
                    saverecentfiles("")
                    saverecentfiles("")
                    Exit Sub
                End If
            Loop
            RF_4.Text = "&4. "
            char_loc = char_loc + 1
            Do While char_loc < templen + 1
                RF_4.Text = RF_4.Text & Mid(My.Settings.Recent_File_4, char_loc, 1)
                char_loc = char_loc + 1
            Loop
            templen = Len(RF_4.Text)
            If templen > 38 Then RF_4.Text = Mid(RF_4.Text, 1, 38) & " ..."
            RF_4.Tooltip = My.Settings.Recent_File_4
        End If
        Exit Sub
        MsgBox(MyRS.GetString("Z_EM1"), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Application.ProductName & " - " & MyRS.GetString("Z_ERRstr"))
    End Sub
    Private Sub frm_main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim b As Bar
        Dim n As Integer
        Dim q As Integer
        Dim t As Integer
        Dim LayoutFile As String
        ' Test mode is turned off before the layout, the settings and any unsaved tabs are
        ' handled.
        DisableTestMode()
        LayoutFile = Application.StartupPath & "\" & Application.ProductName & "_settings"
        ' The layout is written only when the layout file already exists, so closing never creates
        ' it.
        If File.Exists(LayoutFile) Then
            DotNetBarManager1.SaveLayout(LayoutFile)
        End If

        ' Saving settings
        My.Settings.Save()

        ' Bars are visited from last to first. Each bar is focused and a tab selected before the
        ' question is asked, because savefile takes its data through GetActiveBar and that bar's
        ' selected tab.
        For n = DotNetBarManager1.Bars.Count To 1 Step -1
            DotNetBarManager1.Bars(n - 1).Focus()
            b = DotNetBarManager1.Bars(n - 1)
            ' A missing bar ends the whole handler, so the bars after it are not checked.
            If b Is Nothing Then Exit Sub
            With b
                q = .Items.Count
                ' Tabs are stepped through from the last index down to 0. A bar that is not docked
                ' as a document area ends its scan after the first check.
                Do While q > 0
                    .SelectedDockTab = q - 1
                    ' If the tab selection does not take and reads back as -1, the scan of this
                    ' bar stops.
                    If .SelectedDockTab = -1 Then
                        q = 0
                    Else
                        If .DockSide = eDockSide.Document Then
                            With .SelectedDockContainerItem
                                If .Tag Is Nothing Then
                                ' Only tabs tagged 1, which are configuration documents, lead to
                                ' the save question. Tabs with no tag are skipped.
                                ElseIf .Tag = 1 Then
                                    t = MessageBox.Show("File '" & .Text & " is about to close. Save it?", "File Closing", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                                    If t = Windows.Forms.DialogResult.Yes Then savefile()
                                End If
                            End With
                            q = q - 1
                        Else
                            q = 0
                        End If
                    End If
                Loop
            End With
        Next
    End Sub
#End Region
    Public Sub screenupdate()
        ' With no active MDI child, or a child that does not convert to mdi_Config, nothing is
        ' refreshed.
        If Me.ActiveMdiChild Is Nothing Then Exit Sub
        Dim tmp As mdi_Config
        tmp = CType(Me.ActiveMdiChild, mdi_Config)
        If tmp Is Nothing Then Exit Sub
        tmp.screenupdate()
    End Sub
    Private Sub USB_open()
        On Error Resume Next
        ' Errors are skipped, so a failed open is noticed only through the pipe handles. A
        ' negative handle on either pipe means the device is not usable.
        USBAPI.OpenMPUSBDevice()
        If myOutPipe < 0 Or myInPipe < 0 Then
            MsgBox(MyRS.GetString("Z_PortOpenFail"), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Application.ProductName & " - " & MyRS.GetString("Z_ERRstr"))
            Exit Sub
        End If
        lbl_USBlink.Text = MyRS.GetString("Z_Connectedstr")
        USBprogbar.Refresh()
        ' These controls are enabled only after both pipes are open. Read and write stay as they
        ' were.
        QBut_dis.Enabled = True
        QBut_password.Enabled = True
        ButtonItem12.Enabled = True ' Custom tooltip
    End Sub
    Private Sub USB_close()
        On Error Resume Next
        DisableTestMode()
        ' Clearing both unlock flags means that a device plugged in next asks for its own
        ' password.
        SYSUNLOCKED = False : TESTUNLOCKED = False ' A device plugged in next asks for its own password.
        lbl_USBlink.Text = MyRS.GetString("Z_Disconnectedstr")
        USBprogbar.Value = 0
        QBut_read.Enabled = False
        QBut_write.Enabled = False
        QBut_dis.Enabled = False
        QBut_password.Enabled = False
        ButtonItem12.Enabled = False ' Custom tooltip
        Disp_Cust_Supertooltip(1)
        lbl_mictype.Text = "---"
        ' The interface is reset before the device is closed. The active child view is refreshed
        ' last, after FWversion has been cleared.
        USBAPI.CloseMPUSBDevice()
        frm_PW.Close()
        FWversion = ""
        screenupdate()
    End Sub
    Public Sub ReadAllData(ByVal prompt As Boolean)
        Dim temp As Integer
        Dim reply As Long
        Dim xn As mdi_Config
        Dim itm As DockContainerItem
        ' The USB timer is stopped while packets are exchanged and started again on both the
        ' success and the failure paths.
        tmr_USB.Enabled = False
        QBut_read.Enabled = False : QBut_write.Enabled = False ' Disable read & write
        USBprogbar.Text = MyRS.GetString("Z_Downloadingstr")
        Disp_Cust_Supertooltip(2)
        Dim p As Byte : Dim con1 : Dim size : con1 = 0 : size = &H1400
        USBprogbar.Maximum = size : USBprogbar.Value = 0 ' Maximum value 5120 (single configuration)
        ' SEND_BUF(2) carries the block index. It starts at 0 and rises after each good reply, so
        ' block n fills bytes 64n to 64n+63. The 5120 bytes take 80 packets.
        Array.Clear(SEND_BUF, 0, &H100) : SEND_BUF(0) = 1 : SEND_BUF(2) = 0
        Do While size <> 0 ' Reading all eeprom data
            Application.DoEvents()
            If USBAPI.SendReceivePacket(SEND_BUF, &H100, RECEIVE_BUF, &H100, 1000, 5000) = 1 Then
                temp = 0
                Do While temp < 64
                    ' Each reply carries its 64 data bytes starting at offset 6.
                    SYSCONFIG_tmp(con1) = RECEIVE_BUF(temp + 6) ' Single usable by system register
                    temp = temp + 1 : con1 = con1 + 1
                Loop
                USBprogbar.Value = USBprogbar.Value + 64
                size = size - 64 ' Total number of bytes to read
                p = p + 1
                SEND_BUF(2) = SEND_BUF(2) + 1
            Else
                Me.Enabled = True
                MsgBox(MyRS.GetString("Z_Downloadfailstr"), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Application.ProductName & " - " & MyRS.GetString("Z_ERRstr"))
                USBprogbar.Value = 0
                tmr_USB.Enabled = True
                Exit Sub
            End If
        Loop
        ' Everything received OK, prepare for saving.
        xn = New mdi_Config : itm = New DockContainerItem : xn.TopLevel = False
        ' Tag 1 marks the new tab as a configuration document. WriteAllData, savefile and the
        ' closing check act only on tabs with this tag.
        itm.Text = "Device read - " & Readcount : itm.Tag = 1 : itm.Control = xn : MainBar.Items.Add(itm)

        MainBar.SelectedDockContainerItem = itm
        MainBar.Visible = True
        ' The data is copied into the tab's own array, so later reads or verifies that overwrite
        ' SYSCONFIG_tmp leave the tab unchanged.
        Array.Copy(SYSCONFIG_tmp, 0, xn.SYSCONFIG, 0, &H1400)
        ' Data read from the device has no file yet, so the current file name is cleared.
        CurrentFilename = "" ' Reset filename
        ' When prompt is False, the save question is skipped whatever Auto_read holds.
        If prompt = True Then
            ' Auto_read 0 or 1 asks whether to save, while 2 skips the question.
            If My.Settings.Auto_read < 2 Then ' Determine if save prompt has to be displayed
                reply = MsgBox(MyRS.GetString("Z_Downloadsave"), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Application.ProductName & " - " & MyRS.GetString("Z_DataReadStr"))
                If reply = MsgBoxResult.Yes Then savefile() ' Save data eventually
            End If
        End If

        USBprogbar.Value = 0 : Custom_SuperTT.HideTooltip() : tmr_USB.Enabled = True
    End Sub
    Public Sub WriteAllData()
        Dim reply As Long
        Dim b As Bar
        b = GetActiveBar()
        ' Writing needs an active bar with a selected tab tagged 1. Otherwise nothing is sent and
        ' no question is asked.
        If b Is Nothing Then Exit Sub
        If b.SelectedDockContainerItem Is Nothing Then Exit Sub
        If b.SelectedDockContainerItem.Tag <> 1 Then Exit Sub

        Dim x As mdi_Config
        x = CType(b.SelectedDockContainerItem.Control, mdi_Config)
        reply = MsgBox(MyRS.GetString("Z_Uploadprompt"), MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, Application.ProductName & " - " & MyRS.GetString("Z_DataWriteStr"))
        If reply = MsgBoxResult.Yes Then
            QBut_read.Enabled = False : QBut_write.Enabled = False ' Disable read & write
' A retry after a failed verify jumps back here. The tab's data is copied again and all 80 blocks
' are resent from block 0.
nextconfig:
            System.Array.Copy(x.SYSCONFIG, SYSCONFIG_wrt, 5120)
            USBprogbar.Text = MyRS.GetString("Z_Uploadingstr") : Disp_Cust_Supertooltip(3) : tmr_USB.Enabled = False
            Dim temp As Integer, con1, size
            con1 = 0 : size = 5120 : USBprogbar.Maximum = size : USBprogbar.Value = 0 ' Maximum value 5120 (one configuration)
            Array.Clear(SEND_BUF, 0, 256) : SEND_BUF(0) = 129 : SEND_BUF(1) = 64 : SEND_BUF(2) = 0 ' Preparing data
            ' The first 64 bytes are loaded before the loop. Each acknowledged packet then loads
            ' the next block into the same buffer.
            Do While con1 < 64 ' Prepare first data block here
                SEND_BUF(con1 + 6) = SYSCONFIG_wrt(con1) ' Single usable by system register
                con1 = con1 + 1
            Loop
            Do While size <> 0
                Application.DoEvents()
                If USBAPI.SendReceivePacket(SEND_BUF, 256, RECEIVE_BUF, 1, 1000, 5000) = 1 Then
                    ' A reply counts as an acknowledgement only when its first byte echoes the
                    ' command byte that was sent.
                    If RECEIVE_BUF(0) = SEND_BUF(0) Then
                        temp = 0
                        ' con1 starts at 64 and gains 64 with each acknowledgement, so it reaches
                        ' 5120 after 79 of them. On the 80th, nothing more is copied and size
                        ' drops to 0, which ends the loop.
                        Do While temp < 64 And con1 < 5120
                            SEND_BUF(temp + 6) = SYSCONFIG_wrt(con1)
                            temp = temp + 1 : con1 = con1 + 1
                        Loop
                        SEND_BUF(2) = SEND_BUF(2) + 1
                        USBprogbar.Value = USBprogbar.Value + 64
                        size = size - 64 ' Total number of bytes to read
                    Else
                        Me.Enabled = True
                        MsgBox(MyRS.GetString("Z_Uploadfailstr"), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Application.ProductName & " - " & MyRS.GetString("Z_ERRstr"))
                        USBprogbar.Value = 0
                        tmr_USB.Enabled = True
                        Exit Sub
                    End If
                Else
                    Me.Enabled = True
                    MsgBox(MyRS.GetString("Z_Uploadfailstr"), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Application.ProductName & " - " & MyRS.GetString("Z_ERRstr"))
                    USBprogbar.Value = 0
                    tmr_USB.Enabled = True
                    Exit Sub
                End If
            Loop
            ' Verify runs only after all 80 blocks have been acknowledged.
            If Verify() = True Then
                screenupdate()
                USBprogbar.Value = 0 : Custom_SuperTT.HideTooltip() : tmr_USB.Enabled = True
            Else ' Verify failed, display warning
                reply = MsgBox(MyRS.GetString("Z_Verifyfailprompt"), MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question, Application.ProductName & " - " & MyRS.GetString("Z_ERRstr"))
                If reply = MsgBoxResult.Yes Then
                    GoTo nextconfig
                Else
                    screenupdate()
                    USBprogbar.Value = 0 : Custom_SuperTT.HideTooltip() : tmr_USB.Enabled = True
                End If
            End If
        End If
    End Sub
    Private Function Verify() As Boolean
        USBprogbar.Text = MyRS.GetString("Z_VerifyingStr") : Disp_Cust_Supertooltip(4)
        ' Verify reads the whole configuration back into SYSCONFIG_tmp in 80 blocks of 64 bytes,
        ' replacing what the last device read left there.
        Dim temp, con1, size : con1 = 0 : size = 5120 : USBprogbar.Maximum = size : USBprogbar.Value = 0 ' Maximum value 5120 (one configuration)

        Array.Clear(SEND_BUF, 0, 256) : SEND_BUF(0) = 1 : SEND_BUF(1) = 64 : SEND_BUF(2) = 0 ' Read eeprom data in temp storage for verification
        Do While size <> 0
            Application.DoEvents()
            If USBAPI.SendReceivePacket(SEND_BUF, 256, RECEIVE_BUF, 256, 1000, 5000) = 1 Then
                temp = 0 : Do While temp < 64
                    SYSCONFIG_tmp(con1) = RECEIVE_BUF(temp + 6)
                    temp = temp + 1 : con1 = con1 + 1
                Loop
                USBprogbar.Value = USBprogbar.Value + 64
                size = size - 64 ' Total number of bytes to read
                SEND_BUF(2) = SEND_BUF(2) + 1
            Else
                ' Any failed exchange counts as a failed verify. The caller then offers to write
                ' everything again.
                Return False
            End If
        Loop

        ' Every one of the 5120 bytes must match what was sent. The first difference returns
        ' False.
        con1 = 0 : Do While con1 <> 5120 ' Compare verification readback data with original data
            If SYSCONFIG_wrt(con1) <> SYSCONFIG_tmp(con1) Then
                Return False
            End If
            con1 = con1 + 1
        Loop
        Return True
    End Function
#Region " Save screen data to file " ' ================================================================================ Save screen data to file
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        savefile()
    End Sub
    Public Sub savefile()
        Dim fstart As Long, tlen As Long, tstr As String, b As Bar
        ' Any error during the save, including a missing active bar or tab, jumps to ERR_. There,
        ' file 1 is closed and the error number and text are shown.
        On Error GoTo ERR_
        b = GetActiveBar()
        If b.SelectedDockContainerItem.Tag <> 1 Then Exit Sub
        SaveFileDialog1.Title = MyRS.GetString("Z_SaveFile") ' "Save file"
        SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\RenroRa\" & Application.ProductName ' Directory
        SaveFileDialog1.CheckPathExists = True : SaveFileDialog1.OverwritePrompt = True
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Filter = "RenroRa Config Files(*.bbc)|*.bbc|All files (*.*)|*.*" ' Filter
        SaveFileDialog1.ShowDialog()
        ' A cancelled dialog leaves FileName empty, so nothing is written and the recent list
        ' stays as it is.
        If SaveFileDialog1.FileName <> "" Then
            If SaveFileDialog1.FileName <> "" Then
                ' An existing file is deleted first, because Binary mode writes over a file
                ' without shortening it. Old bytes past the new data would otherwise remain.
                If FileIO.FileSystem.FileExists(SaveFileDialog1.FileName) = True Then FileIO.FileSystem.DeleteFile(SaveFileDialog1.FileName)
                ' The tab is renamed after the chosen file before the header is built from that
                ' tab's data.
                updatedoctagfilename(SaveFileDialog1.FileName)
                ' False makes the header take its data from the active tab rather than from
                ' SYSCONFIG_tmp.
                savefileheader(False)
                FileOpen(1, SaveFileDialog1.FileName, OpenMode.Binary)
                ' The whole 5154-byte buffer built by savefileheader is written in one call.
                FilePut(1, SYSCONFIG_hdr)
                FileClose(1)
                ' Find current filename
                fstart = Len(SaveFileDialog1.FileName) : tlen = 0
                tstr = Mid(SaveFileDialog1.FileName, fstart)
                Do Until tstr = "\" Or tstr = "/"
                    fstart = fstart - 1
                    tlen = tlen + 1
                    tstr = Mid(SaveFileDialog1.FileName, fstart, 1)
                Loop
                fstart = fstart + 1 ' fstart = start
                ' The chosen path becomes the current file name and is then added to the
                ' recent-file list.
                CurrentFilename = SaveFileDialog1.FileName
            End If
            saverecentfiles(SaveFileDialog1.FileName)
            screenupdate()

        End If
        Exit Sub
ERR_:
        FileClose(1)
        MsgBox("An error was detected upon saving configuration file..." & vbCrLf & vbCrLf & "Error code : " & Err.Number & vbCrLf & vbCrLf & "Error description : " & Err.Description, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "BVRD file save error")
    End Sub
    ''' <summary>
    ''' Sets the tab text to the file name after the last backslash or slash. Example: "C:\cfg\a.bbc" has 12
    ''' characters with its last backslash at 7, so the tab reads "a.bbc - " followed by the tab
    ''' count. Names of 4 characters or fewer leave the text unchanged.
    ''' </summary>
    Private Sub updatedoctagfilename(ByVal filename As String)
        Dim fstart As Long, tlen As Long, b As Bar, tstr As String
        b = GetActiveBar()
        tlen = Len(filename)
        If tlen > 4 Then
            fstart = tlen
            tstr = ""
            Do Until tstr = "\" Or tstr = "/"
                tstr = Mid(filename, fstart, 1)
                fstart = fstart - 1
            Loop
            fstart = fstart + 1
            tstr = Mid(filename, fstart + 1, tlen - fstart)
            ' The number after the name is the bar's total tab count, not the tab's position.
            b.SelectedDockContainerItem.Text = tstr & " - " & b.Items.Count
        End If
    End Sub
#End Region
    Public Function GetActiveBar() As Bar
        Dim ctrl As Control
        Dim iActCtl As Bar
        Dim bFound As Boolean
        iActCtl = Nothing
        ctrl = Me.ActiveControl
        bFound = False
        ' With no active control, the result is Nothing.
        If Not ctrl Is Nothing Then
            Do
                ' Walks up the parent chain from the active control and returns the first Bar
                ' found. If no ancestor is a Bar, the result is Nothing.
                If TypeOf ctrl Is Bar Then
                    iActCtl = CType(ctrl, Bar)
                    bFound = True
                End If
                If ctrl Is Nothing Then Exit Do
                ctrl = ctrl.Parent
                If bFound = True Then Exit Do
            Loop
        End If
        Return iActCtl
    End Function
    Private Sub savefileheader(ByVal BUrqt As Boolean)
        ' Zeroing the whole buffer first leaves every byte that is not set below at 0.
        Array.Clear(SYSCONFIG_hdr, 0, 5154)
        Dim chksum As Long, cnt As Long, tmpval As Long, hibyte As Long, lobyte As Long
        Dim verstr As String
        Dim verlen As Long
        Dim pos As Byte
        ' When BUrqt is True, the data comes from SYSCONFIG_tmp, which holds the last device read
        ' or verify. When it is False, the data comes from the selected tab of the active bar. In
        ' both cases it lands at offset 34.
        If BUrqt Then
            Array.Copy(SYSCONFIG_tmp, 0, SYSCONFIG_hdr, 34, 5120)
        Else
            Dim b As Bar
            b = GetActiveBar()
            Dim x As mdi_Config
            x = CType(b.SelectedDockContainerItem.Control, mdi_Config)
            Array.Copy(x.SYSCONFIG, 0, SYSCONFIG_hdr, 34, 5120)
        End If
        ' File identifier
        SYSCONFIG_hdr(0) = 66
        SYSCONFIG_hdr(1) = 66
        SYSCONFIG_hdr(2) = 67
        SYSCONFIG_hdr(3) = 72
        SYSCONFIG_hdr(4) = 30
        SYSCONFIG_hdr(5) = 9
        SYSCONFIG_hdr(6) = 255
        SYSCONFIG_hdr(7) = 85
        ' Program version
        verstr = Application.ProductVersion
        verlen = Len(verstr)
        pos = 0
        Do While verlen > 0
            SYSCONFIG_hdr(8 + pos) = Asc(Mid(verstr, pos + 1, 1))
            verlen = verlen - 1
            pos = pos + 1
        Loop
        SYSCONFIG_hdr(8 + pos) = 32
        ' Total file length
        tmpval = 5154
        hibyte = tmpval And &HFF00
        hibyte = hibyte / 256
        lobyte = tmpval And &HFF
        SYSCONFIG_hdr(24) = hibyte
        SYSCONFIG_hdr(25) = lobyte
        ' Data length
        tmpval = 5120
        hibyte = tmpval And &HFF00
        hibyte = hibyte / 256
        lobyte = tmpval And &HFF
        SYSCONFIG_hdr(26) = hibyte
        SYSCONFIG_hdr(27) = lobyte
        SYSCONFIG_hdr(30) = 68
        SYSCONFIG_hdr(31) = 65
        SYSCONFIG_hdr(32) = 84
        SYSCONFIG_hdr(33) = 65
        ' Checksum of data block
        chksum = 0
        ' The checksum adds up only the 5120 data bytes at offsets 34 to 5153. It is kept to 16
        ' bits by masking whenever it passes 65535. Example: a running sum of 65540 becomes 4.
        For cnt = 0 To 5119
            chksum = chksum + SYSCONFIG_hdr(34 + cnt)
            If chksum > 65535 Then chksum = chksum And &HFFFF
        Next
        ' The checksum is stored high byte first in bytes 28 and 29, just before the fixed
        ' four-byte marker at 30 to 33.
        SYSCONFIG_hdr(28) = (chksum And &HFF00) / 256
        SYSCONFIG_hdr(29) = chksum And &HFF
    End Sub
End Class
