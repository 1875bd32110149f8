Partial Public Class frm_main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

#Region " "

    Private livestep As Byte

#End Region

    'recently used files
    Private Sub saverecentfiles(ByVal savestring As String)
        ' A path already in one of the four slots leaves the list order unchanged. A new path goes
        ' to slot 1, the others move down and slot 4's entry is dropped.
        Select Case savestring
            Case My.Settings.Recent_File_1
                'do nothing
            Case My.Settings.Recent_File_2
                'do nothing
            Case My.Settings.Recent_File_3
                'do nothing
            Case My.Settings.Recent_File_4
                'do nothing
            Case Else
                My.Settings.Recent_File_4 = My.Settings.Recent_File_3
                My.Settings.Recent_File_3 = My.Settings.Recent_File_2
                My.Settings.Recent_File_2 = My.Settings.Recent_File_1
                My.Settings.Recent_File_1 = savestring
                My.Settings.Save()
                LoadSettings()
        End Select
    End Sub
#Region " Open File "
    Private Sub ToolStripButton8_Click(ByVal sender As Object, ByVal e As EventArgs)
        loadfile("")
    End Sub
    Public Sub loadfile(ByVal path As String)
        ' The USB timer is held off while the dialog and message boxes are open and turned back on
        ' at the end whatever the result, also after an error such as a file that cannot be opened.
        On Error GoTo loaderror
        tmr_USB.Enabled = False

        Dim i, j As Integer
        Dim x As Long
        Dim chksum As Long
        Dim a As String
        Dim y As String
        Dim selectedFilePath As String
        If path = "" Then
            OpenFileDialog1.Title = MyRS.GetString("Z_LoadFile")
            OpenFileDialog1.InitialDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\RenroRa\" & Application.ProductName
            OpenFileDialog1.CheckPathExists = True
            ' FileName is cleared first, so cancelling the dialog leaves an empty path and nothing
            ' is loaded.
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Filter = "Melritec Calnoza Config Files(*.bbc)|*.bbc|All files (*.*)|*.*"
            OpenFileDialog1.ShowDialog()
            selectedFilePath = OpenFileDialog1.FileName
        Else
            selectedFilePath = path
        End If

        If selectedFilePath <> "" Then
            ' An empty file gives an empty array, which fails the length test below and shows the
            ' structure error.
            Dim lngFileLength As Long = FileLen(selectedFilePath)
            Dim b(lngFileLength - 1) As Byte
            FileOpen(1, selectedFilePath, OpenMode.Binary)
            FileGet(1, b)
            FileClose(1)
            ' Anything shorter than the 34-byte header is treated as having no "BBCH" tag.
            If lngFileLength >= 34 Then
                a = Chr(b(0)) & Chr(b(1)) & Chr(b(2)) & Chr(b(3))
            Else
                a = ""
            End If
            If a = "BBCH" Then
                ' Bytes 4-5 and 6-7 are big-endian 16-bit values that must equal the fixed numbers
                ' checked here. Each check has its own error message.
                i = b(4)
                i = i * 256
                i = i + b(5)
                If i = 7689 Then
                    j = b(6)
                    j = j * 256
                    j = j + b(7)
                    If j = 65365 Then
                        a = ""
                        x = 0
                        ' This reads up to 16 characters from bytes 8-23 and stops at the first
                        ' space, because setting x to 15 ends the loop after the increment.
                        Do While x < 16
                            y = Chr(b(8 + x))
                            If y = " " Then
                                x = 15
                            Else
                                a = a & y
                            End If
                            x = x + 1
                        Loop
                        a = Application.ProductVersion
                        If a = Application.ProductVersion Then
                            i = b(24)
                            i = i * 256
                            i = i + b(25)
                            i = i + 1
                            ' Bytes 24-25 hold a big-endian count that is one less than the whole
                            ' file length. For a 34-byte header plus a 5120-byte payload (5154
                            ' bytes), they must hold 5153.
                            If i = lngFileLength Then
                                i = b(26)
                                i = i * 256
                                i = i + b(27)
                                ' Bytes 26-27 must hold the file length minus 35, so the same
                                ' 5154-byte file stores 5119 here. A mismatch, or less than 5120
                                ' bytes after the header, shows the size error and nothing is loaded.
                                If i = lngFileLength - 34 - 1 And lngFileLength - 34 >= 5120 Then        ' file length minus 34 byte header
                                    j = b(28)
                                    j = j * 256
                                    j = j + b(29)
                                    chksum = 0
                                    x = 34
                                    ' The checksum is the sum of every byte after the 34-byte
                                    ' header, kept to 16 bits, and it is compared with big-endian
                                    ' bytes 28-29. For example, a running sum of 70000 is masked
                                    ' to 4464 (0x1170).
                                    Do While x < FileLen(selectedFilePath)
                                        chksum = chksum + b(x)
                                        If chksum > 65535 Then
                                            chksum = chksum And 65535
                                        End If
                                        x = x + 1
                                    Loop
                                    If chksum = j Then
                                        a = Chr(b(30)) & Chr(b(31)) & Chr(b(32)) & Chr(b(33))
                                        If a = "DATA" Then
                                            Dim newMDIchild As New mdi_Config
                                            Dim i2 As New DevComponents.DotNetBar.DockContainerItem
                                            newMDIchild.TopLevel = False
                                            ' A Tag of 1 is what the timer tick uses to recognise
                                            ' a config window, so the tick only reads values from
                                            ' or drives buttons on dock items marked this way.
                                            i2.Tag = 1
                                            i2.Control = newMDIchild
                                            MainBar.Items.Add(i2)
                                            MainBar.SelectedDockContainerItem = i2
                                            MainBar.Visible = True
                                            MainBar.SelectedDockContainerItem.Focus()
                                            ' Exactly 5120 bytes starting at offset 34 go into the
                                            ' new window's SYSCONFIG; the size check above has
                                            ' made sure the file carries that much.
                                            Array.Copy(b, 34, newMDIchild.SYSCONFIG, 0, 5120)
                                            updatedoctagfilename(selectedFilePath)
                                            CurrentFilename = selectedFilePath
                                            saverecentfiles(selectedFilePath)
                                        Else
                                            MsgBox(MyRS.GetString("Z_LDdata"), MsgBoxStyle.Critical, Application.ProductName & " - " & MyRS.GetString("Z_LoadFile"))
                                        End If
                                    Else
                                        ' prompt user to continue loading
                                        If MsgBox(MyRS.GetString("Z_LDchecksum") & vbCrLf & "Calculated = 0x" & Hex(chksum) & ". Stored = 0x" & Hex(j) & ". Continue Loading anyway?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, Application.ProductName & " - " & MyRS.GetString("Z_LoadFile")) = MsgBoxResult.Yes Then
                                            a = Chr(b(30)) & Chr(b(31)) & Chr(b(32)) & Chr(b(33))
                                            If a = "DATA" Then
                                                Dim newMDIchild As New mdi_Config
                                                Dim i2 As New DevComponents.DotNetBar.DockContainerItem
                                                newMDIchild.TopLevel = False
                                                i2.Tag = 1
                                                i2.Control = newMDIchild
                                                MainBar.Items.Add(i2)
                                                MainBar.SelectedDockContainerItem = i2
                                                MainBar.Visible = True
                                                MainBar.SelectedDockContainerItem.Focus()
                                                Array.Copy(b, 34, newMDIchild.SYSCONFIG, 0, 5120)
                                                updatedoctagfilename(selectedFilePath)
                                                CurrentFilename = selectedFilePath
                                                saverecentfiles(selectedFilePath)
                                            Else
                                                MsgBox(MyRS.GetString("Z_LDdata"), MsgBoxStyle.Critical, Application.ProductName & " - " & MyRS.GetString("Z_LoadFile"))
                                            End If
                                        End If
                                    End If
                                Else
                                    MsgBox(MyRS.GetString("Z_LDsize"), MsgBoxStyle.Critical, Application.ProductName & " - " & MyRS.GetString("Z_LoadFile"))
                                End If
                            Else
                                MsgBox(MyRS.GetString("Z_LDfsize"), MsgBoxStyle.Critical, Application.ProductName & " - " & MyRS.GetString("Z_LoadFile"))
                            End If
                        Else
                            MsgBox(MyRS.GetString("Z_LDversion"), MsgBoxStyle.Critical, Application.ProductName & " - " & MyRS.GetString("Z_LoadFile"))
                        End If
                    Else
                        MsgBox(MyRS.GetString("Z_LDpid"), MsgBoxStyle.Critical, Application.ProductName & " - " & MyRS.GetString("Z_LoadFile"))
                    End If
                Else
                    MsgBox(MyRS.GetString("Z_LDvid"), MsgBoxStyle.Critical, Application.ProductName & " - " & MyRS.GetString("Z_LoadFile"))
                End If
            Else
                MsgBox(MyRS.GetString("Z_LDfstruct"), MsgBoxStyle.Critical, Application.ProductName & " - " & MyRS.GetString("Z_LoadFile"))
            End If
        End If
        tmr_USB.Enabled = True
        Exit Sub
loaderror:
        FileClose(1)
        MsgBox("An error was detected upon loading configuration file..." & vbCrLf & vbCrLf & "Error code : " & Err.Number & vbCrLf & vbCrLf & "Error description : " & Err.Description, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "BVRD file load error")
        tmr_USB.Enabled = True
    End Sub
#End Region
    Private Sub tmr_USB_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr_USB.Tick
        If livestep = 0 Then        'not sure what to use as initilizor
            livestep = 0
        End If

        ' Any run-time error jumps to restarttimer, which sets the interval and re-enables the
        ' timer, so a failing USB call cuts the tick short but never stops polling.
        On Error GoTo restarttimer
        ' The timer stays off for the whole tick so that slow USB calls or the dialogs shown below
        ' cannot start another tick part way through.
        tmr_USB.Enabled = False

        'update wizard to latest connection status
        If lbl_USBlink.Text = MyRS.GetString("Z_Connectedstr") Then
            frm_wizard.CheckBoxX5.Enabled = True
        Else
            frm_wizard.CheckBoxX5.Enabled = False
        End If

        ' The link state is kept only as the label text and compared with the localised strings.
        ' On an error the link is closed only if the label says connected, and it is opened only
        ' if the label says disconnected, so each change is acted on once.
        USBAPI.GetMPUSBDeviceCount()
        If USBAPI.bUSBError Then
            If lbl_USBlink.Text = MyRS.GetString("Z_Connectedstr") Then
                USB_close()
            End If
        Else
            If lbl_USBlink.Text = MyRS.GetString("Z_Disconnectedstr") Then
                USB_open()
                ' The label is checked again after USB_open, and the device reads below run only
                ' when the link actually came up.
                If lbl_USBlink.Text = MyRS.GetString("Z_Connectedstr") Then
                    getfirmware()
                    Disp_Cust_Supertooltip(0)       'update cust name in supertooltip
                    getpassword()                   'load the password from the device
                    getautobackup()                 'autobackup settings
                    getautoread()                   'autoread settings
                    getmicsystem()
                    screenupdate()                  'initilize form data
                    If My.Settings.Runwizard = True Then frm_wizard.Show()
                    ' On a fresh connection to a locked unit the password form is raised above
                    ' this form and given focus.
                    If SYSUNLOCKED = False Then
                        SysPWstat.Text = "Locked"
                        frm_PW.Show(Me)
                        frm_PW.BringToFront()
                        Me.Focus()
                        frm_PW.Focus()
                    End If
                End If
            End If
        End If

        ' The lock state is applied to the read and write buttons on every tick, whether or not
        ' the link changed, so they follow SYSUNLOCKED within one interval.
        If SYSUNLOCKED = False Then
            SysPWstat.Text = "Locked"
            QBut_read.Enabled = False
            QBut_write.Enabled = False
        Else
            SysPWstat.Text = "Unlocked"
            QBut_read.Enabled = True
            QBut_write.Enabled = True
        End If
        'real time updates here dev 13
        For Each i As DevComponents.DotNetBar.Bar In DotNetBarManager1.Bars
            ' Bar1 and Bar2 hold the status labels and are never config windows, and bars with no
            ' selected tab (-1) are skipped.
            If i.Name <> "Bar2" And i.Name <> "Bar1" Then
                If i.SelectedDockTab > -1 Then
                    If i.SelectedDockContainerItem.Tag = 1 Then     'its an mfi window
                        Dim nwf As mdi_Config = i.SelectedDockContainerItem.Control
                        If nwf.TabControl1.SelectedTabIndex = 9 Then        'this is the live realtime screens enabled only when this has focus
                            If nwf.TabControl3.SelectedTabIndex = 0 Then    'zones data
                                ' The counter livestep spreads the real-time reads over ticks, and
                                ' each sub-tab reads only when livestep has its own value. Together
                                ' with the increment and wrap at the end of the tick, one open config
                                ' window gives a read of sub-tab 0 every 2nd tick, of sub-tab 1
                                ' every 2nd tick and of the LCD sub-tab every 3rd tick (at 500 ms:
                                ' 1 s, 1 s, 1.5 s).
                                If livestep = 0 Then                              '/\
                                    Getrealtimevalues(0)                    'these will need to be added for display too
                                    livestep = livestep + 1                           'there is no support for these units yet
                                End If                                  '||
                            ElseIf nwf.TabControl3.SelectedTabIndex = 1 Then    'setup data         this is only called when this window is visible
                                If livestep = 1 Then
                                    Getrealtimevalues(1)
                                    Getrealtimevalues(2)
                                    livestep = livestep + 1
                                End If
                            Else                                                    'lcd numbers        this is only called when this window is visible
                                If livestep = 2 Then
                                    Getrealtimevalues(3)
                                    livestep = livestep + 1
                                End If
                            End If
                        ElseIf nwf.TabControl1.SelectedTabIndex = 10 Then                                 'this is the test mode page enabled only when this has focus
                            TestMode = True   'test mode entered
                            ' za starts at the zone count and drops by 8 at each pair of LCD
                            ' buttons that matches. Once one step matches, every later step
                            ' matches too. For example, with 40 zones the 128 to 48 pairs show
                            ' "XX" and the 40 to 8 pairs become LCD 1 to LCD 10. A zone count
                            ' above 128 or not a multiple of 8 matches no step, so every LCD
                            ' button is disabled.
                            Dim za As Byte = MaxZoneNum
                            Dim zb As Byte = 1
                            If za = 128 Then
                                nwf.ButtonX36.Enabled = True        'this is common for all panels
                                nwf.ButtonX36.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX55.Enabled = True        'this is common for all panels
                                nwf.ButtonX55.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX36.Enabled = False        'this is common for all panels
                                nwf.ButtonX36.Text = "XX"
                                nwf.ButtonX55.Enabled = False        'this is common for all panels
                                nwf.ButtonX55.Text = "XX"
                            End If
                            If za = 120 Then
                                nwf.ButtonX9.Enabled = True        'this is common for all panels
                                nwf.ButtonX9.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX54.Enabled = True        'this is common for all panels
                                nwf.ButtonX54.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX9.Enabled = False        'this is common for all panels
                                nwf.ButtonX9.Text = "XX"
                                nwf.ButtonX54.Enabled = False        'this is common for all panels
                                nwf.ButtonX54.Text = "XX"
                            End If
                            If za = 112 Then
                                nwf.ButtonX12.Enabled = True        'this is common for all panels
                                nwf.ButtonX12.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX53.Enabled = True        'this is common for all panels
                                nwf.ButtonX53.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX12.Enabled = False        'this is common for all panels
                                nwf.ButtonX12.Text = "XX"
                                nwf.ButtonX53.Enabled = False        'this is common for all panels
                                nwf.ButtonX53.Text = "XX"
                            End If
                            If za = 104 Then
                                nwf.ButtonX11.Enabled = True        'this is common for all panels
                                nwf.ButtonX11.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX52.Enabled = True        'this is common for all panels
                                nwf.ButtonX52.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX11.Enabled = False        'this is common for all panels
                                nwf.ButtonX11.Text = "XX"
                                nwf.ButtonX52.Enabled = False        'this is common for all panels
                                nwf.ButtonX52.Text = "XX"
                            End If
                            If za = 96 Then
                                nwf.ButtonX14.Enabled = True        'this is common for all panels
                                nwf.ButtonX14.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX51.Enabled = True        'this is common for all panels
                                nwf.ButtonX51.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX14.Enabled = False        'this is common for all panels
                                nwf.ButtonX14.Text = "XX"
                                nwf.ButtonX51.Enabled = False        'this is common for all panels
                                nwf.ButtonX51.Text = "XX"
                            End If
                            If za = 88 Then
                                nwf.ButtonX13.Enabled = True        'this is common for all panels
                                nwf.ButtonX13.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX50.Enabled = True        'this is common for all panels
                                nwf.ButtonX50.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX13.Enabled = False        'this is common for all panels
                                nwf.ButtonX13.Text = "XX"
                                nwf.ButtonX50.Enabled = False        'this is common for all panels
                                nwf.ButtonX50.Text = "XX"
                            End If
                            If za = 80 Then
                                nwf.ButtonX16.Enabled = True        'this is common for all panels
                                nwf.ButtonX16.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX49.Enabled = True        'this is common for all panels
                                nwf.ButtonX49.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX16.Enabled = False        'this is common for all panels
                                nwf.ButtonX16.Text = "XX"
                                nwf.ButtonX49.Enabled = False        'this is common for all panels
                                nwf.ButtonX49.Text = "XX"
                            End If
                            If za = 72 Then
                                nwf.ButtonX15.Enabled = True        'this is common for all panels
                                nwf.ButtonX15.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX48.Enabled = True        'this is common for all panels
                                nwf.ButtonX48.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX15.Enabled = False        'this is common for all panels
                                nwf.ButtonX15.Text = "XX"
                                nwf.ButtonX48.Enabled = False        'this is common for all panels
                                nwf.ButtonX48.Text = "XX"
                            End If
                            If za = 64 Then
                                nwf.ButtonX39.Enabled = True        'this is common for all panels
                                nwf.ButtonX39.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX47.Enabled = True        'this is common for all panels
                                nwf.ButtonX47.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX39.Enabled = False        'this is common for all panels
                                nwf.ButtonX39.Text = "XX"
                                nwf.ButtonX47.Enabled = False        'this is common for all panels
                                nwf.ButtonX47.Text = "XX"
                            End If
                            If za = 56 Then
                                nwf.ButtonX38.Enabled = True        'this is common for all panels
                                nwf.ButtonX38.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX46.Enabled = True        'this is common for all panels
                                nwf.ButtonX46.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX38.Enabled = False        'this is common for all panels
                                nwf.ButtonX38.Text = "XX"
                                nwf.ButtonX46.Enabled = False
                                nwf.ButtonX46.Text = "XX"
                            End If
                            If za = 48 Then
                                nwf.ButtonX37.Enabled = True        'this is common for all panels
                                nwf.ButtonX37.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX45.Enabled = True        'this is common for all panels
                                nwf.ButtonX45.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX37.Enabled = False        'this is common for all panels
                                nwf.ButtonX37.Text = "XX"
                                nwf.ButtonX45.Enabled = False        'this is common for all panels
                                nwf.ButtonX45.Text = "XX"
                            End If
                            If za = 40 Then
                                nwf.ButtonX35.Enabled = True        'this is common for all panels
                                nwf.ButtonX35.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX44.Enabled = True        'this is common for all panels
                                nwf.ButtonX44.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX35.Enabled = False        'this is common for all panels
                                nwf.ButtonX35.Text = "XX"
                                nwf.ButtonX44.Enabled = False        'this is common for all panels
                                nwf.ButtonX44.Text = "XX"
                            End If
                            If za = 32 Then
                                nwf.ButtonX20.Enabled = True        'this is common for all panels
                                nwf.ButtonX20.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX43.Enabled = True        'this is common for all panels
                                nwf.ButtonX43.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX20.Enabled = False        'this is common for all panels
                                nwf.ButtonX20.Text = "XX"
                                nwf.ButtonX43.Enabled = False        'this is common for all panels
                                nwf.ButtonX43.Text = "XX"
                            End If
                            If za = 24 Then
                                nwf.ButtonX19.Enabled = True        'this is common for all panels
                                nwf.ButtonX19.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX42.Enabled = True        'this is common for all panels
                                nwf.ButtonX42.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX19.Enabled = False        'this is common for all panels
                                nwf.ButtonX19.Text = "XX"
                                nwf.ButtonX42.Enabled = False        'this is common for all panels
                                nwf.ButtonX42.Text = "XX"
                            End If
                            If za = 16 Then
                                nwf.ButtonX18.Enabled = True        'this is common for all panels
                                nwf.ButtonX18.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX41.Enabled = True        'this is common for all panels
                                nwf.ButtonX41.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX18.Enabled = False        'this is common for all panels
                                nwf.ButtonX18.Text = "XX"
                                nwf.ButtonX41.Enabled = False        'this is common for all panels
                                nwf.ButtonX41.Text = "XX"
                            End If
                            If za = 8 Then
                                nwf.ButtonX17.Enabled = True        'this is common for all panels
                                nwf.ButtonX17.Text = "LCD " & zb
                                zb = zb + 1
                                nwf.ButtonX40.Enabled = True        'this is common for all panels
                                nwf.ButtonX40.Text = "LCD " & zb
                                zb = zb + 1
                                za = za - 8
                            Else
                                nwf.ButtonX17.Enabled = False        'this is common for all panels
                                nwf.ButtonX17.Text = "XX"
                                nwf.ButtonX40.Enabled = False        'this is common for all panels
                                nwf.ButtonX40.Text = "XX"
                            End If
                            nwf.ButtonX56.Enabled = True        'this is sounder common for all panels
                            nwf.ButtonX56.Text = "DVA"
                            TestModeRQT(nwf)
                            ' The jump leaves the bar loop early and skips the counter step and
                            ' the test mode exit, so test mode stays on for as long as a window
                            ' shows the test page.
                            GoTo updatelive
                        End If
                    End If
                End If
            End If
        Next
        ' livestep cycles through 0, 1 and 2. This step is skipped while the test page is
        ' showing, because the jump to updatelive bypasses it.
        livestep = livestep + 1
        If livestep > 2 Then livestep = 0

        ' Test mode ends on the first tick in which no config window shows the test page, so
        ' DisableTestMode runs once per exit rather than every tick.
        If TestMode Then
            TestMode = False
            DisableTestMode()
        End If

updatelive:

        updaterealtimevalues()

restarttimer:
        ' The interval is set back to 500 ms on every path, including after an error.
        tmr_USB.Interval = 500 '500ms
        tmr_USB.Enabled = True
    End Sub
End Class
