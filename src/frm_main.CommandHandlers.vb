' Handles the main window's commands and device exchanges, and saves window and display choices to
' settings. Device calls fill SEND_BUF, call SendReceivePacket and read answers out of
' RECEIVE_BUF, which every device routine here shares. On a failed exchange the firmware and
' backup routines turn tmr_USB back on, and CreateNewDocument turns it off while it builds a tab.
' Every tab opened in MainBar gets a Tag: 1 for a configuration file, 2 for a browser and 3 for
' help, and only Tag 1 asks to be saved on close. Language changes, settings resets and theme
' changes write to My.Settings; the first two then restart the program.
Imports System.Threading.Thread
Imports System.Deployment.Application
Imports System.Resources
Imports DevComponents.DotNetBar
Imports Innovasys.Windows.Forms.DynamicHelp
Imports DevComponents.Editors

Partial Public Class frm_main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm
    Implements IDynamicHelpContext


    ''' <summary>
    ''' Asks the device for its firmware text and zone count. On success it shows both on labels; on
    ''' failure it shows an error and turns tmr_USB back on.
    ''' </summary>
    Private Sub getfirmware()
        Dim i
        Array.Clear(SEND_BUF, 0, 256)
        SEND_BUF(0) = &H4      'calibration header
        ' SendReceivePacket returning 1 is the only result taken as success. Any other value goes
        ' to the error branch.
        If SendReceivePacket(SEND_BUF, 256, RECEIVE_BUF, 256, 1000, 5000) = 1 Then
            FWversion = ""
            ' The answer holds 16 characters, one per byte, in RECEIVE_BUF(6) to RECEIVE_BUF(21).
            ' They are joined in order into FWversion.
            For i = 0 To 15
                FWversion = FWversion + Chr(RECEIVE_BUF(i + 6))
            Next i
            lblfirmware.Text = FWversion

            ' Byte 22 is stored as MaxZoneNum and also shown after the "BVRD" prefix. A value of
            ' 8, for example, displays as "BVRD8".
            MaxZoneNum = RECEIVE_BUF(22)
            lbl_mictype.Text = "BVRD" & RECEIVE_BUF(22)
        Else  'system fault
            MsgBox(MyRS.GetString("Z_FWrqtfail"), MsgBoxStyle.Critical, Application.ProductName + " - " + MyRS.GetString("Z_ERRstr"))
            tmr_USB.Enabled = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Auto_read selects the behaviour. 1 asks the user first, 2 reads without asking, and 0 or any
    ''' other value does nothing. The AR_prompt, AR_always and AR_never handlers set these values.
    ''' </summary>
    Private Sub getautoread()
        If My.Settings.Auto_read = 1 Then
            Dim msgB As Object = MsgBox(MyRS.GetString("Z_Autoread"), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Application.ProductName + " - " + MyRS.GetString("Z_SysQuery"))  'read stuff
            If msgB = MsgBoxResult.Yes Then
                ' Readcount goes up before each full read, the same way QBut_read_Click does it.
                Readcount += 1
                ReadAllData(True)
            End If
        ElseIf My.Settings.Auto_read = 2 Then
            Readcount += 1
            ReadAllData(True)
        End If


    End Sub

    ''' <summary>
    ''' Uses Auto_backup the same way Auto_read is used: 1 asks, 2 runs without asking, and any
    ''' other value returns at once. A backup reads 5120 bytes from the device, 64 at a time, into
    ''' SYSCONFIG_tmp, then calls savebackup.
    ''' </summary>
    Private Sub getautobackup()


        If My.Settings.Auto_backup = 1 Then
            Dim msgB As Long = MsgBox(MyRS.GetString("Z_Autobackup"), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Application.ProductName + " - " + MyRS.GetString("Z_SysQuery"))
            ' Any answer other than Yes ends the routine before a packet is sent.
            If msgB <> vbYes Then Exit Sub  'no backup required

        ElseIf My.Settings.Auto_backup = 2 Then
        Else  'disable auto backup
            Exit Sub
        End If

        USBprogbar.Text = MyRS.GetString("Z_Backup")
        Dim index As Object = 0
        ' 5 * 1024 = 5120 bytes in total. At 64 bytes per packet that makes 80 requests, with
        ' block numbers 0 to 79 in SEND_BUF(2).
        Dim numleft As Object = &H5 * &H400
        Dim i


        ' The progress bar counts bytes, so Maximum and each +64 step use the same unit as
        ' numleft.
        USBprogbar.Maximum = numleft
        USBprogbar.Value = 0
        Array.Clear(SEND_BUF, 0, 256)
        SEND_BUF(0) = &H1      'assign download command to usb buffer
        SEND_BUF(2) = 0        'start at data command block zero

        ' The loop ends only when numleft reaches exactly 0. This works because 5120 is a whole
        ' multiple of the 64-byte step.
        Do While numleft <> 0

            ' DoEvents lets the window repaint and handle input between the 80 blocking round
            ' trips.
            Application.DoEvents()
            'send download request and get reply
            If SendReceivePacket(SEND_BUF, 256, RECEIVE_BUF, 256, 1000, 5000) = 1 Then

                'copy rec buf to download block
                For i = 0 To 63
                    ' Each block's payload starts at RECEIVE_BUF(6). index keeps counting across
                    ' blocks, so block n fills SYSCONFIG_tmp(n*64) to SYSCONFIG_tmp(n*64+63).
                    SYSCONFIG_tmp(index) = RECEIVE_BUF(i + 6)
                    index += 1
                Next i

                'update progress bar
                USBprogbar.Value += 64
                numleft -= 64
                ' Raising the block number in SEND_BUF makes the next pass of the loop ask for the
                ' next 64 bytes.
                SEND_BUF(2) += 1   ' up the data command number
            Else
                ' On failure the bar is reset to 0 so tmr_progress hides it, and the partial data
                ' is not saved.
                USBprogbar.Value = 0
                MsgBox(MyRS.GetString("Z_Downloadfailstr"), MsgBoxStyle.Critical, Application.ProductName + " - " + MyRS.GetString("Z_ERRstr"))
                tmr_USB.Enabled = True
                Exit Sub
            End If
        Loop
        ' Resetting Value to 0 lets tmr_progress hide the bar on its next tick.
        USBprogbar.Value = 0

        savebackup()

    End Sub
    ''' <summary>
    ''' Writes SYSCONFIG_hdr to a new .bbc file under the Documents backup folder. The name holds
    ''' the long date and a counter, so backups already on disk are never overwritten.
    ''' </summary>
    Private Sub savebackup()
        Dim mfilen As String
        Dim ccnt As Long = 1

        ' The counter starts at 1 and goes up until a name is free. If "(1)" and "(2)" exist for
        ' today, for example, the file is written as "(3)".
        Do
            mfilen = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\RenroRa\" & Application.ProductName & "\Backups\Backupfile - " & Now.ToLongDateString & " (" & ccnt & ").bbc"
            If My.Computer.FileSystem.FileExists(mfilen) Then
                ccnt += 1
            Else
                Exit Do
            End If
        Loop

        'save header info
        savefileheader(True)
        ' Uses the fixed file number 1, so no other file may hold number 1 open when this runs.
        FileOpen(1, mfilen, OpenMode.Binary, OpenAccess.Default)
        FilePut(1, SYSCONFIG_hdr)
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Reads the stored password and microphone system text from the device. The answer is used
    ''' only if its first byte echoes the command byte that was sent.
    ''' </summary>
    Private Sub getpassword()
        Dim index As Byte
        Array.Clear(SEND_BUF, 0, 256)
        SEND_BUF(0) = &H2
        SEND_BUF(1) = &H0

        SEND_BUF(2) = &H10      ' NUM PW/MIC ID BYTES
        ' The Then branch is empty on purpose: success falls through to the parsing below, and the
        ' Else branch reports the failure and leaves.
        If SendReceivePacket(SEND_BUF, 256, RECEIVE_BUF, 256, 1000, 5000) = 1 AndAlso RECEIVE_BUF(0) = SEND_BUF(0) Then 'packet returned with correct header

        Else  'system fault
            MsgBox(MyRS.GetString("Z_PWrqtfail"), MsgBoxStyle.Critical, Application.ProductName + " - " + MyRS.GetString("Z_DataReadStr"))
            Exit Sub
        End If

        'write data to password
        SYSPASSWORD = ""
        ' The password is the 15 bytes at positions 6 to 20, turned into characters one by one.
        index = 6
        Do While index < 21
            SYSPASSWORD = SYSPASSWORD & Chr(RECEIVE_BUF(index))
            index += 1
        Loop

        'write data to microphone system
        MicSystem = ""
        ' The microphone system text is the next 10 bytes, at positions 21 to 30.
        index = 21
        Do While index < 21 + 10
            MicSystem = MicSystem & Chr(RECEIVE_BUF(index))
            index += 1
        Loop


    End Sub

    ''' <summary>
    ''' Sends SYSPASSWORD back to the device with the write command byte. The answer is only checked
    ''' for the echoed command byte.
    ''' </summary>
    Public Sub writepassword()
        Dim pwpos As Byte
        Array.Clear(SEND_BUF, 0, 256)
        SEND_BUF(0) = &H82
        SEND_BUF(1) = &H0
        SEND_BUF(2) = &H10      ' NUM PW/MIC ID BYTES

        pwpos = 1

        ' pwpos runs from 1 to 15. It picks the 1-based character from Mid$ and places it at
        ' SEND_BUF(pwpos + 5), so the characters fill bytes 6 to 20, the same range getpassword
        ' reads.
        Do While pwpos < 16
            SEND_BUF(pwpos + 5) = Asc(Mid$(SYSPASSWORD, pwpos, 1))
            pwpos += 1
        Loop


        ' Only one reply byte is requested, because only the echoed command byte is checked.
        If SendReceivePacket(SEND_BUF, 256, RECEIVE_BUF, 1, 1000, 5000) = 1 AndAlso RECEIVE_BUF(0) = SEND_BUF(0) Then 'packet returned with correct header

        Else  'system fault
            MsgBox(MyRS.GetString("Z_PWwtfail"), MsgBoxStyle.Critical, Application.ProductName + " - " + MyRS.GetString("Z_DataWriteStr"))
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' The timer turns itself off on its first tick, so each time it is started it fires only once.
    ''' </summary>
    Private Sub tmr_ribbon1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr_ribbon1.Tick


        tmr_ribbon1.Enabled = False

    End Sub
    ''' <summary>
    ''' Maps the menu slot number 1 to 4 to the matching Recent_File setting. Any other number
    ''' leaves mfile empty, so the file-exists check fails and the not-found message is shown.
    ''' </summary>
    Private Sub loadrecentfile(ByVal filenum As Byte)
        Dim mfile As String = ""
        Select Case filenum
            Case 1
                mfile = My.Settings.Recent_File_1
            Case 2
                mfile = My.Settings.Recent_File_2
            Case 3
                mfile = My.Settings.Recent_File_3
            Case 4
                mfile = My.Settings.Recent_File_4
        End Select

        If My.Computer.FileSystem.FileExists(mfile) = False Then
            MsgBox(MyRS.GetString("Z_FNF"), MsgBoxStyle.Critical, Application.ProductName + " - " + MyRS.GetString("Z_ERRstr"))
        Else
            loadfile(mfile)
        End If
    End Sub

    ''' <summary>
    ''' Newcount is raised before CreateNewDocument so the new tab title carries the new number. For
    ''' example, the third new file is titled "New File - 3".
    ''' </summary>
    Private Sub But_createnewfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_createnewfile.Click

        Newcount = Newcount + 1
        CreateNewDocument()
    End Sub
    ''' <summary>
    ''' Places a new mdi_Config form inside a MainBar dock tab with Tag 1, which marks it as a file
    ''' that the close handler asks to save.
    ''' </summary>
    Sub CreateNewDocument()
        Dim frm_new As New mdi_Config
        Dim newitem As New DevComponents.DotNetBar.DockContainerItem

        ' tmr_USB is turned off while the tab is built and turned back on after it has focus.
        tmr_USB.Enabled = False

        ' TopLevel must be False before the form can be hosted as a control inside the dock item.
        frm_new.TopLevel = False
        frm_new.BubbleBar2.AnimationEnabled = True
        frm_new.PanelEx2.Enabled = True

        newitem.Text = "New File" & " - " & Newcount
        newitem.Tag = 1
        newitem.Control = frm_new
        MainBar.Items.Add(newitem)
        MainBar.SelectedDockContainerItem = newitem
        MainBar.Visible = True
        MainBar.SelectedDockContainerItem.Focus()
        tmr_USB.Enabled = True

    End Sub


    Private Sub But_loadfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_loadfile.Click
        loadfile("")
    End Sub

    Private Sub But_savefile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_savefile.Click
        savefile()
    End Sub

    ''' <summary>
    ''' Each recent-file entry does nothing if its setting is empty.
    ''' </summary>
    Private Sub RF_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RF_1.Click
        If My.Settings.Recent_File_1 <> "" Then loadrecentfile(1)
    End Sub

    Private Sub RF_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RF_2.Click
        If My.Settings.Recent_File_2 <> "" Then loadrecentfile(2)
    End Sub

    Private Sub RF_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RF_3.Click
        If My.Settings.Recent_File_3 <> "" Then loadrecentfile(3)
    End Sub

    Private Sub RF_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RF_4.Click
        If My.Settings.Recent_File_4 <> "" Then loadrecentfile(4)
    End Sub

    Private Sub But_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_close.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Each AR_ and AB_ handler stores 0, 1 or 2 and then calls LoadSettings. These are the values
    ''' getautoread and getautobackup test.
    ''' </summary>
    Private Sub AR_always_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AR_always.Click
        My.Settings.Auto_read = 2
        LoadSettings()

    End Sub

    Private Sub AR_prompt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AR_prompt.Click
        My.Settings.Auto_read = 1
        LoadSettings()
    End Sub

    Private Sub AR_never_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AR_never.Click
        My.Settings.Auto_read = 0
        LoadSettings()
    End Sub

    Private Sub AB_always_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AB_always.Click
        My.Settings.Auto_backup = 2
        LoadSettings()
    End Sub

    Private Sub AB_prompt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AB_prompt.Click
        My.Settings.Auto_backup = 1
        LoadSettings()
    End Sub

    Private Sub AB_never_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AB_never.Click
        My.Settings.Auto_backup = 0
        LoadSettings()
    End Sub

    Private Sub QBut_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QBut_new.Click
        Newcount = Newcount + 1
        CreateNewDocument()
    End Sub

    Private Sub QBut_load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QBut_load.Click
        loadfile("")
    End Sub
    Private Sub QBut_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QBut_save.Click
        savefile()
    End Sub
    Private Sub QBut_password_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QBut_password.Click, ButtonItem109.Click
        frm_PW.Show(Me)
    End Sub

    ''' <summary>
    ''' My.Settings.Save runs before Application.Restart, so a new language setting is on disk when
    ''' the restarted program starts.
    ''' </summary>
    Private Sub restartprogram()
        My.Settings.Save()
        MsgBox(MyRS.GetString("Z_Restart"), MsgBoxStyle.Exclamation, Application.ProductName)
        Application.Restart()


    End Sub

    ''' <summary>
    ''' Only a Standard progress bar is affected. It is hidden while Value is 0 and shown otherwise,
    ''' which is why the backup code resets Value to 0 when it finishes or fails.
    ''' </summary>
    Private Sub tmr_progress_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr_progress.Tick
        If USBprogbar.ProgressType = DevComponents.DotNetBar.eProgressItemType.Standard Then

            If USBprogbar.Value = 0 Then
                USBprogbar.Visible = False
            Else
                USBprogbar.Visible = True
            End If
            Bar1.Refresh()
        End If
    End Sub

    Private Sub QBut_disconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QBut_disconnect.Click

        USB_close()
    End Sub

    ''' <summary>
    ''' Each of the two bound buttons counts a read and then does a full read with the True
    ''' argument, the same call getautoread makes.
    ''' </summary>
    Private Sub QBut_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QBut_read.Click, ButtonItem16.Click
        Readcount = Readcount + 1
        ReadAllData(True)
    End Sub

    Private Sub QBut_write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QBut_write.Click, ButtonItem13.Click
        WriteAllData()
    End Sub

    ''' <summary>
    ''' An empty Language string selects the default language. Every language handler below stores
    ''' its culture name and then restarts.
    ''' </summary>
    Private Sub Lang_dflt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lang_dflt.Click
        My.Settings.Language = ""
        restartprogram()
    End Sub

    Private Sub Lang_en_GB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lang_en_GB.Click
        My.Settings.Language = "en-GB"
        restartprogram()
    End Sub
    Private Sub Lang_fr_FR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lang_fr_FR.Click

        My.Settings.Language = "fr-FR"
        restartprogram()
    End Sub
    Private Sub Lang_de_DE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lang_de_DE.Click

        My.Settings.Language = "de-DE"
        restartprogram()
    End Sub
    Private Sub Lang_sv_SE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lang_sv_SE.Click

        My.Settings.Language = "sv-SE"
        restartprogram()
    End Sub


    Private Sub Lang_nl_NL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lang_nl_NL.Click

        My.Settings.Language = "nl-NL"
        restartprogram()
    End Sub
    Private Sub Lang_it_IT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lang_it_IT.Click

        My.Settings.Language = "it-IT"
        restartprogram()
    End Sub
    Private Sub Lang_de_AT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lang_de_AT.Click

        My.Settings.Language = "de-AT"
        restartprogram()
    End Sub
    Private Sub Lang_cs_CZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lang_cs_CZ.Click

        My.Settings.Language = "cs-CZ"
        restartprogram()
    End Sub
    Private Sub Lang_pl_PL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lang_pl_PL.Click

        My.Settings.Language = "pl-PL"
        restartprogram()
    End Sub
    Private Sub Lang_sk_SK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lang_sk_SK.Click

        My.Settings.Language = "sk-SK"
        restartprogram()
    End Sub
    Private Sub Lang_es_ES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lang_es_ES.Click

        My.Settings.Language = "es-ES"
        restartprogram()
    End Sub
    Private Sub Lang_de_CH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lang_de_CH.Click

        My.Settings.Language = "de-CH"
        restartprogram()
    End Sub

    ''' <summary>
    ''' Each theme button sets the style and clears any tint. It saves the style, sets Theme_color
    ''' to Empty and Color_bypass to True, so a saved custom tint is not applied over the fixed
    ''' theme.
    ''' </summary>
    Private Sub But_office2007blue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_office2007blue.Click
        StyleManager.Style = eStyle.Office2007Blue
        StyleManager.ColorTint = Color.Empty
        My.Settings.NewAppStyle = DevComponents.DotNetBar.StyleManager.Style
        My.Settings.Theme_color = Color.Empty
        My.Settings.Color_bypass = True

    End Sub

    Private Sub But_office2007black_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_office2007black.Click
        StyleManager.Style = eStyle.Office2007Black
        StyleManager.ColorTint = Color.Empty
        My.Settings.NewAppStyle = DevComponents.DotNetBar.StyleManager.Style
        My.Settings.Theme_color = Color.Empty
        My.Settings.Color_bypass = True
    End Sub

    Private Sub But_office2007silver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_office2007silver.Click
        StyleManager.Style = eStyle.Office2007Silver
        StyleManager.ColorTint = Color.Empty
        My.Settings.NewAppStyle = DevComponents.DotNetBar.StyleManager.Style
        My.Settings.Theme_color = Color.Empty
        My.Settings.Color_bypass = True
    End Sub

    Private Sub But_vistaglass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_office2007vistaglass.Click
        StyleManager.Style = eStyle.Office2007VistaGlass
        StyleManager.ColorTint = Color.Empty
        My.Settings.NewAppStyle = DevComponents.DotNetBar.StyleManager.Style
        My.Settings.Theme_color = Color.Empty
        My.Settings.Color_bypass = True
    End Sub

    Private Sub Q_butWiz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q_butWiz.Click
        frm_wizard.Show(Me)


    End Sub


    ''' <summary>
    ''' The colour picker can preview tints and then be closed without a choice. On opening, the
    ''' current tint is saved and m_ColorSelected is cleared. On closing with no colour chosen, the
    ''' saved tint is put back and the previewed tint is dropped.
    ''' </summary>
    Private Sub buttonStyleCustom_ExpandChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles buttonStyleCustom.ExpandChange
        If buttonStyleCustom.Expanded Then
            m_ColorSelected = False
            Current_color = StyleManager.ColorTint
        ElseIf Not m_ColorSelected Then
            StyleManager.ColorTint = Current_color
        End If
    End Sub

    ''' <summary>
    ''' Previews apply the hovered colour live. Only SelectedColorChanged keeps it.
    ''' </summary>
    Private Sub buttonStyleCustom_ColorPreview(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.ColorPreviewEventArgs) Handles buttonStyleCustom.ColorPreview
        DevComponents.DotNetBar.StyleManager.ColorTint = e.Color
    End Sub

    Private Sub buttonStyleCustom_SelectedColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonStyleCustom.SelectedColorChanged

        ' Setting m_ColorSelected stops the close handler above from undoing the choice.
        ' Color_bypass False marks the saved tint as the one to use.
        m_ColorSelected = True
        My.Settings.Theme_color = StyleManager.ColorTint
        My.Settings.Color_bypass = False
    End Sub

    Private Sub QBut_dis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QBut_dis.Click
        USB_close()
    End Sub

    Private Sub ButtonItem79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem79.Click, ButtonItem17.Click
        frm_About.Show(Me)
    End Sub

    ''' <summary>
    ''' Location, size and window state are each written to settings as they change. Size is saved
    ''' only at ResizeEnd, so a drag saves once at the end.
    ''' </summary>
    Private Sub frm_main_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        My.Settings.my_location = Me.Location
    End Sub


    Private Sub frm_main_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        My.Settings.WinSize = Me.Size
    End Sub

    Private Sub frm_main_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        My.Settings.WinState = WindowState
    End Sub

    ''' <summary>
    ''' Opens a help browser tab with Tag 3 and its bar3 hidden. HTMLlocation is set before the
    ''' mdi_browser form is built, so the new form can read it.
    ''' </summary>
    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem102.Click, ButtonItem1.Click
        Dim frm_new As New mdi_browser
        Dim newitem As New DevComponents.DotNetBar.DockContainerItem

        HTMLlocation = HTMLsource + "webframe.html"
        frm_new.TopLevel = False
        frm_new.bar3.Visible = False
        newitem.Text = "Online help"
        newitem.Tag = 3
        newitem.Control = frm_new
        MainBar.Items.Add(newitem)
        MainBar.SelectedDockContainerItem = newitem
        MainBar.Visible = True
    End Sub

    ''' <summary>
    ''' Resets settings in memory, deletes the settings file next to the program if it exists, and
    ''' restarts. Settings are not saved first, so the reset values are what the restarted program
    ''' sees.
    ''' </summary>
    Private Sub ButtonItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem14.Click

        My.Settings.Reset()
        Dim file As String

        file = Application.StartupPath & "\" & Application.ProductName & "_settings"
        If My.Computer.FileSystem.FileExists(file) Then
            My.Computer.FileSystem.DeleteFile(file)
        End If
        Application.Restart()
    End Sub

    ''' <summary>
    ''' Every ribbon tab click, tab strip change and dock item click below calls
    ''' mHost.ContextChanged.
    ''' </summary>
    Private Sub RibbonTabItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonTabItem1.Click
        mHost.ContextChanged()
    End Sub

    Private Sub RibbonTabItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonTabItem2.Click
        mHost.ContextChanged()
    End Sub

    Private Sub RibbonTabItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonTabItem3.Click
        mHost.ContextChanged()
    End Sub

    Private Sub RibbonTabItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonTabItem4.Click
        mHost.ContextChanged()
    End Sub


    Private Sub tabStrip1_SelectedTabChanged(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles tabStrip1.SelectedTabChanged
        mHost.ContextChanged()
    End Sub

    ''' <summary>
    ''' RemoveDockTab is set to True before the prompt. Only Tag 1 file tabs ask to save: Yes saves
    ''' first, Cancel keeps the tab open, and No just closes it.
    ''' </summary>
    Private Sub DotNetBarManager1_DockTabClosing(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.DockTabClosingEventArgs) Handles DotNetBarManager1.DockTabClosing
        e.RemoveDockTab = True

        If e.DockContainerItem.Tag = 1 Then

            Dim result As DialogResult = MessageBox.Show("File '" + e.DockContainerItem.Text + "' is about to close. Save it?", "File Closing", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

            If result = DialogResult.Yes Then
                savefile()
            ElseIf result = DialogResult.Cancel Then
                e.Cancel = True
            End If
        End If
        mHost.ContextChanged()
    End Sub

    Private Sub DotNetBarManager1_ExpandedChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles DotNetBarManager1.ExpandedChange

    End Sub

    Private Sub DotNetBarManager1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DotNetBarManager1.GotFocus
    End Sub

    Private Sub DotNetBarManager1_ItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DotNetBarManager1.ItemClick
        mHost.ContextChanged()
    End Sub


    ''' <summary>
    ''' Opens a plain browser tab with Tag 2, and bar3 is left visible.
    ''' </summary>
    Private Sub ButtonItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem11.Click
        Dim frm_new As New mdi_browser
        Dim newitem As New DevComponents.DotNetBar.DockContainerItem

        frm_new.TopLevel = False

        newitem.Text = "Browser window"
        newitem.Tag = 2
        newitem.Control = frm_new
        MainBar.Items.Add(newitem)
        MainBar.SelectedDockContainerItem = newitem
        MainBar.Visible = True

    End Sub

    ''' <summary>
    ''' The selected dock item must hold an mdi_Config form, because its Control is cast to one. Tab
    ''' index 9 and sub-tab 0 are selected after the read, so the data is already loaded when that
    ''' page appears.
    ''' </summary>
    Private Sub ButtonItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click

        Dim frm_container As mdi_Config

        Readcount = Readcount + 1
        ReadAllData(False)
        frm_container = MainBar.SelectedDockContainerItem.Control
        frm_container.TabControl1.SelectedTabIndex = 9
        frm_container.TabControl3.SelectedTabIndex = 0

    End Sub

    ''' <summary>
    ''' Holds the SelectedDockTab value from the last tick, and 0 when no bar is active. It is used
    ''' to find out when the active dock tab has changed.
    ''' </summary>
    Private CurActiveTabcount As Integer
    ''' <summary>
    ''' Polls the active bar on each tick. It calls ContextChanged once when the active bar goes
    ''' away, and whenever the selected dock tab differs from the last value seen.
    ''' </summary>
    Private Sub tmrDYNAMIC_Tick(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles tmrDYNAMIC.Tick

        Dim bar As DevComponents.DotNetBar.Bar = Me.GetActiveBar()
        If bar Is Nothing Then
            If Me.CurActiveTabcount <> 0 Then
                Me.CurActiveTabcount = 0
                Me.mHost.ContextChanged()
            End If
        Else
            If Me.CurActiveTabcount <> bar.SelectedDockTab Then
                Me.mHost.ContextChanged()
            End If
            Me.CurActiveTabcount = bar.SelectedDockTab
        End If

    End Sub
    ''' <summary>
    ''' CancelDefault stops the viewer from opening the link itself. Instead, the last path part of
    ''' the link is joined to HTMLsource and shown in a new Tag 3 browser tab.
    ''' </summary>
    Private Sub DynamicHelpViewer1_ShowingHelp(ByVal sender As System.Object, ByVal e As Innovasys.Windows.Forms.DynamicHelp.ShowingHelpEventArgs) Handles DynamicHelpViewer1.ShowingHelp
        e.CancelDefault = True
        Dim check As String = e.Href
        Dim filename As String
        Dim ccnt As Long
        Dim chk As String

        Dim len1 As Long = Len(check)
        ccnt = 0
        chk = ""
        ' Scans backward from the end until it reaches the last "/". For example, with "a/b.htm"
        ' (length 7), ccnt ends at 6, so Mid(check, 3, 5) gives "b.htm".
        Do While chk <> "/"
            chk = Mid(check, len1 - ccnt, 1)
            ccnt = ccnt + 1
        Loop

        filename = Mid(check, len1 - ccnt + 2, ccnt - 1)
        HTMLlocation = HTMLsource & filename
        Dim frm_new As New mdi_browser
        Dim newitem As New DevComponents.DotNetBar.DockContainerItem

        frm_new.TopLevel = False

        frm_new.bar3.Visible = False
        newitem.Text = "Dynamic help window"
        newitem.Tag = 3
        newitem.Control = frm_new
        MainBar.Items.Add(newitem)
        MainBar.SelectedDockContainerItem = newitem
        MainBar.Visible = True

    End Sub
    ''' <summary>
    ''' Follows the same pattern as the Office 2007 theme buttons: tint cleared, style saved, and
    ''' the custom colour bypassed.
    ''' </summary>
    Private Sub But_office2010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_office2010silver.Click
        StyleManager.Style = eStyle.Office2010Silver
        StyleManager.ColorTint = Color.Empty
        My.Settings.NewAppStyle = DevComponents.DotNetBar.StyleManager.Style
        My.Settings.Theme_color = Color.Empty
        My.Settings.Color_bypass = True
    End Sub

    Private Sub But_Windows7blue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Windows7blue.Click
        StyleManager.Style = eStyle.Windows7Blue
        StyleManager.ColorTint = Color.Empty
        My.Settings.NewAppStyle = DevComponents.DotNetBar.StyleManager.Style
        My.Settings.Theme_color = Color.Empty
        My.Settings.Color_bypass = True
    End Sub

    ''' <summary>
    ''' While ButtonItem100 is expanded, its popup is placed at the top-left corner of
    ''' GalleryContainer3's display area.
    ''' </summary>
    Private Sub ButtonItem100_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem100.EnabledChanged
        If ButtonItem100.Expanded Then
            ButtonItem100.PopupLocation = GalleryContainer3.DisplayRectangle.Location
        End If

    End Sub


   
End Class
