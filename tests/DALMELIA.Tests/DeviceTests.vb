Imports DevComponents.DotNetBar

''' <summary>
''' The USB device jobs through frm_main against the device stand-in, whose folder each test makes
''' and plugs in through DALMELIA_DEVICE: connect, password, read, write and verify, a transfer cut
''' short by pulling the board out, and the live view.
''' </summary>
Public Class DeviceTests
    Implements IDisposable

    ''' <summary>
    ''' The board's password.txt holds this; the program keeps it padded with spaces to 15
    ''' characters, and the check is case-sensitive, since "sesame42" is refused.
    ''' </summary>
    Private Const Pw As String = "Sesame42"
    ''' <summary>
    ''' The GUID gives each test instance its own board folder; Dispose deletes it and its
    ''' -unplugged twin.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "dalmelia-device-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly F As frm_main = MainForm()
    ''' <summary>
    ''' Saved before the constructor changes these three settings, and put back by Dispose in the
    ''' same order.
    ''' </summary>
    Private ReadOnly Kept As Object() = {My.Settings.Auto_backup, My.Settings.Auto_read, My.Settings.Runwizard}
    ''' <summary>
    ''' The dock tabs open before the test, so that Dispose closes only the ones the test opened.
    ''' </summary>
    Private Tabs As DockContainerItem()

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Put("password.txt", Pw) : Put("firmware.txt", "FW 2.05 TEST") : Put("zones.txt", "40")
        ' config.bin starts as Pattern's 5120 bytes, so a read, a backup or a partial write can be
        ' compared with it byte by byte.
        File.WriteAllBytes(Path.Combine(Folder, "config.bin"), Pattern())
        Run(Sub()
                ' Auto_backup = 0 keeps a connect from writing a backup, unlike the 2 the backup
                ' test sets; the other two settings are cleared as well.
                My.Settings.Auto_backup = 0 : My.Settings.Auto_read = 0 : My.Settings.Runwizard = False
                Tabs = F.MainBar.Items.OfType(Of DockContainerItem)().ToArray()
            End Sub)
    End Sub

    <Fact>
    Public Sub PluggingInShowsTheDeviceAndAsksForItsPasswordAndPullingOutClosesTheLink()
        ' No replies are given and Seen must stay empty: connecting and disconnecting show no
        ' message box.
        Using a = Answer()
            Plug()
            Run(Sub()
                    Assert.Empty(a.Seen)
                    ' "FW 2.05 TEST" has 12 characters, so the label carries 4 trailing spaces;
                    ' zones.txt's 40 gives the BVRD40 label and MaxZoneNum 40.
                    Assert.Equal({"FW 2.05 TEST    ", "BVRD40", "Locked"}, {F.lblfirmware.Text, F.lbl_mictype.Text, F.SysPWstat.Text})
                    Assert.Equal(40, F.MaxZoneNum)
                    ' 8 characters plus 7 spaces.
                    Assert.Equal(Pw.PadRight(15), F.SYSPASSWORD)
                    Assert.True(F.QBut_password.Enabled)
                    Assert.False(F.QBut_read.Enabled Or F.QBut_write.Enabled)
                    Assert.False(PwForm.TabItem2.Visible)
                End Sub)
            ' Clearing DALMELIA_DEVICE pulls the board out; the label changes only when tmr_USB
            ' next polls, hence WaitFor.
            Environment.SetEnvironmentVariable("DALMELIA_DEVICE", Nothing)
            WaitFor(Function() F.lbl_USBlink.Text = "Disconnected")
            Run(Sub()
                    Assert.Equal("---", F.lbl_mictype.Text)
                    Assert.False(F.QBut_password.Enabled)
                    Assert.False(Application.OpenForms.OfType(Of frm_PW)().Any(Function(p) p.Visible))
                    Assert.Empty(a.Seen)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectingBacksUpTheDeviceWhenAutoBackupIsAlways()
        ' Listing the folder first lets Except find the new file, and Single fails if a connect
        ' wrote none or several.
        Dim backups = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "RenroRa", Application.ProductName, "Backups")
        Dim before = Directory.GetFiles(backups)
        Run(Sub() My.Settings.Auto_backup = 2)
        Using Answer()
            Plug()
        End Using
        Dim made = Directory.GetFiles(backups).Except(before).Single()
        ' A backup has the .bbc layout: a 34-byte header, then the 5120 data bytes, which must
        ' equal config.bin.
        Assert.Equal(Pattern(), File.ReadAllBytes(made).Skip(34).Take(5120).ToArray())
        File.Delete(made)
    End Sub

    <Fact>
    Public Sub PasswordDialogUnlocksOnlyWithTheDevicePassword()
        Plug()
        ' Two OK replies, one for each message: the refusal (Z_PWentry_4), then the acceptance
        ' (Z_PWentry_1).
        Using a = Answer(DialogResult.OK, DialogResult.OK)
            Run(Sub()
                    Dim p = PwForm
                    Enter(p.TextBoxX1, "sesame42")
                    Assert.False(F.SYSUNLOCKED)
                    Assert.True(p.Visible)
                    Assert.Equal("", p.TextBoxX1.Text)
                    Enter(p.TextBoxX1, Pw)
                    Assert.True(F.SYSUNLOCKED)
                    Assert.False(p.Visible)
                End Sub)
            Assert.Equal({F.MyRS.GetString("Z_PWentry_4"), F.MyRS.GetString("Z_PWentry_1")}, a.Seen)
        End Using
        ' The status label and buttons follow the unlock later, so they are polled rather than
        ' checked at once.
        WaitFor(Function() F.SysPWstat.Text = "Unlocked" AndAlso F.QBut_read.Enabled AndAlso F.QBut_write.Enabled)
    End Sub

    <Fact>
    Public Sub UnlockedUserSetsANewPasswordWhenBothEntriesMatch()
        Unlock()
        Using a = Answer(DialogResult.OK, DialogResult.OK)
            Run(Sub()
                    Click(F.QBut_password)
                    Dim p = PwForm
                    Assert.True(p.TabItem2.Visible)
                    ' Entries one letter apart must leave password.txt untouched; only the
                    ' matching pair below writes it.
                    Enter(p.TextBoxX3, "Open Sesame") : Enter(p.TextBoxX4, "Open Sesane")
                    Assert.Equal(Pw, File.ReadAllText(Path.Combine(Folder, "password.txt")))
                    Enter(p.TextBoxX3, "Open Sesame") : Enter(p.TextBoxX4, "Open Sesame")
                End Sub)
            Assert.Equal({F.MyRS.GetString("Z_PWentry_6"), F.MyRS.GetString("Z_PWentry_5")}, a.Seen)
        End Using
        ' The board stores the new password with a line feed; the program pads its copy, 11
        ' characters plus 4 spaces.
        Assert.Equal("Open Sesame" & vbLf, File.ReadAllText(Path.Combine(Folder, "password.txt")))
        Run(Sub() Assert.Equal("Open Sesame    ", F.SYSPASSWORD))
    End Sub

    <Fact>
    Public Sub ReadAllDataOpensATabHoldingTheDeviceBytes()
        Unlock()
        Using a = Answer(DialogResult.No)
            Run(Sub() Click(F.QBut_read))
            Run(Sub()
                    Assert.Equal({F.MyRS.GetString("Z_Downloadsave")}, a.Seen)
                    Dim tab = F.MainBar.SelectedDockContainerItem
                    Assert.Equal("Device read - " & Readcount, tab.Text)
                    ' Only the first 5120 bytes of SYSCONFIG are compared with the board's.
                    Assert.Equal(Pattern(), CType(tab.Control, mdi_Config).SYSCONFIG.Take(5120))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub WriteAllDataSendsEveryBlockAndVerifies()
        Unlock()
        Using a = Answer(DialogResult.Yes)
            Run(Sub()
                    ' A new configuration gives the write something other than the board's pattern
                    ' to send; Yes answers Z_Uploadprompt.
                    Click(F.QBut_new)
                    Click(F.QBut_write)
                    Assert.Equal({F.MyRS.GetString("Z_Uploadprompt")}, a.Seen)
                    Dim c As mdi_Config = F.MainBar.SelectedDockContainerItem.Control
                    Assert.Equal(c.SYSCONFIG.Take(5120), File.ReadAllBytes(Path.Combine(Folder, "config.bin")))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub PullingTheBoardOutMidTransferFailsWithAMessageAndDisconnects()
        ' With 40 in unplug.txt the write below expects 2560 bytes, 40 blocks of 64, to reach
        ' config.bin before the board drops out.
        Put("unplug.txt", "40")
        Unlock()
        Using a = Answer(DialogResult.OK)
            Dim count As Integer
            Run(Sub()
                    count = F.MainBar.Items.Count
                    Click(F.QBut_read)
                    Assert.Equal({F.MyRS.GetString("Z_Downloadfailstr")}, a.Seen)
                    ' A failed read opens no tab.
                    Assert.Equal(count, F.MainBar.Items.Count)
                End Sub)
            Unplugged()
        End Using
        ' Moving the files back plugs the same board in again, unplug.txt included, so the write
        ' is cut short too.
        Directory.Move(Folder & "-unplugged", Folder)
        Unlock()
        Using a = Answer(DialogResult.Yes, DialogResult.OK)
            Run(Sub()
                    Click(F.QBut_new)
                    Click(F.QBut_write)
                    Assert.Equal({F.MyRS.GetString("Z_Uploadprompt"), F.MyRS.GetString("Z_Uploadfailstr")}, a.Seen)
                    Dim c As mdi_Config = F.MainBar.SelectedDockContainerItem.Control
                    Assert.Equal(c.SYSCONFIG.Take(2560).Concat(Pattern().Skip(2560)), File.ReadAllBytes(Path.Combine(Folder & "-unplugged", "config.bin")))
                End Sub)
            Unplugged()
        End Using
    End Sub

    <Fact>
    Public Sub WriteWhoseReadBackFailsOffersARetryThatWritesAgain()
        ' Three replies for the three messages: Yes to the upload prompt, Yes to retry at
        ' Z_Verifyfailprompt, OK to Z_Uploadfailstr.
        Put("unplug.txt", "40 1")
        Unlock()
        Using a = Answer(DialogResult.Yes, DialogResult.Yes, DialogResult.OK)
            Run(Sub()
                    Click(F.QBut_new)
                    Click(F.QBut_write)
                    Assert.Equal({"Z_Uploadprompt", "Z_Verifyfailprompt", "Z_Uploadfailstr"}.Select(AddressOf F.MyRS.GetString), a.Seen)
                End Sub)
            Unplugged()
        End Using
    End Sub

    <Fact>
    Public Sub LiveViewShowsTheDeviceRoutesAndModuleFaults()
        Put("zones.txt", "8") : Put("routes.txt", "3 0 5") : Put("bvr_faults.txt", "72")
        Plug()
        Dim c As mdi_Config = Nothing
        Run(Sub()
                Click(F.QBut_new)
                c = F.MainBar.SelectedDockContainerItem.Control
                c.ButtonX10.PerformClick()
            End Sub)
        ' The live view fills the tree only after the board is polled, so the first route is
        ' waited for.
        WaitFor(Function() c.AdvTree2.Nodes(0).Cells(2).Text = "3")
        Run(Sub()
                Dim z = c.AdvTree2.Nodes
                Assert.Equal({"Button 001", "3", "Input 2a  "}, {z(0).Cells(1).Text, z(0).Cells(2).Text, z(0).Cells(3).Text})
                ' A route of 0 shows --- in both the route and the input cell.
                Assert.Equal({"Button 002", "---", "---"}, {z(1).Cells(1).Text, z(1).Cells(2).Text, z(1).Cells(3).Text})
                Assert.Equal("5", z(2).Cells(2).Text)
                ' With 8 zones, nodes 0 to 7 are shown and node 8 is hidden.
                Assert.True(z(7).Visible)
                Assert.False(z(8).Visible)
                c.TabControl3.SelectedTabIndex = 1
            End Sub)
        WaitFor(Function() c.AdvTree1.Nodes(0).Cells(1).Text = "DVA 5     ")     ' faults 72: bit 8's label wins
        Run(Sub() Assert.False(c.AdvTree1.Nodes(1).Visible))               ' SYSCONFIG(69) = 0: one module
    End Sub

    <Fact>
    Public Sub TestPageSendsTheLcdTestEachTickAndLeavingItEndsTestMode()
        Dim c = OpenTestPage()
        ' A missing testmode.txt reads as empty, so polling can start before the first tick writes
        ' it.
        Dim state = Function() If(File.Exists(Path.Combine(Folder, "testmode.txt")), File.ReadAllText(Path.Combine(Folder, "testmode.txt")), "")
        WaitFor(Function() state().StartsWith("on lcd=") AndAlso state().EndsWith("requests=2" & vbLf))
        ' Selecting tab 0 leaves the test page, which must write off to the board.
        Run(Sub() c.TabControl1.SelectedTabIndex = 0)
        WaitFor(Function() state() = "off" & vbLf)
        ' Reset so later tests do not start in test mode.
        Run(Sub() F.TESTUNLOCKED = False)
    End Sub

    <Fact>
    Public Sub RS485PortOnTheTestPageThatCannotBeOpenedIsReported()
        Dim c = OpenTestPage()
        Using a = Answer(DialogResult.OK)
            Run(Sub()
                    c.TabControl5.SelectedTabIndex = 1                      ' RS485 test
                    c.cmb_port.Text = "COM99"
                    Raise(c.cmb_port, "OnKeyUp", New KeyEventArgs(Keys.Enter))
                    Assert.Single(a.Seen)
                    Assert.False(c.RS485_comms.IsOpen)
                    c.TabControl1.SelectedTabIndex = 0
                End Sub)
        End Using
        Run(Sub() F.TESTUNLOCKED = False)
    End Sub

    ''' <summary>
    ''' Unlocks with the board's password, does what frm_PW's test-password branch does once its
    ''' check has passed, and opens the test page of the tab that branch reads.
    ''' </summary>
    Private Function OpenTestPage() As mdi_Config
        Unlock()
        Dim c As mdi_Config = Nothing
        Run(Sub()
                F.SYSUNLOCKED = True : F.TESTUNLOCKED = True
                Readcount = Readcount + 1
                F.ReadAllData(False)
                c = F.MainBar.SelectedDockContainerItem.Control
                ' Index 10 of TabControl1 is the test page.
                c.TabControl1.SelectedTabIndex = 10
            End Sub)
        Return c
    End Function

    Private Sub Put(ByVal name As String, ByVal text As String)
        File.WriteAllText(Path.Combine(Folder, name), text)
    End Sub

    ''' <summary>5120 bytes that differ from block to block.</summary>
    Private Shared Function Pattern() As Byte()
        ' Byte i is (7i + i\64) mod 256: i = 1 gives 7, i = 64 gives 449 mod 256 = 193 where byte
        ' 0 gave 0, so each 64-byte block is shifted by its block number.
        Return Enumerable.Range(0, 5120).Select(Function(i) CByte((i * 7 + i \ 64) Mod 256)).ToArray()
    End Function

    Private Shared ReadOnly Property PwForm As frm_PW
        Get
            Return My.MyProject.Forms.frm_PW
        End Get
    End Property

    ''' <summary>Plugs the board in and waits for tmr_USB to connect and ask for the password.</summary>
    Private Sub Plug()
        Environment.SetEnvironmentVariable("DALMELIA_DEVICE", Folder)
        ' The password dialog must be up as well as the link.
        WaitFor(Function() F.lbl_USBlink.Text = "Connected" AndAlso PwForm.Visible)
    End Sub

    Private Sub Unlock()
        Plug()
        Using Answer(DialogResult.OK)
            Run(Sub() Enter(PwForm.TextBoxX1, Pw))
        End Using
        WaitFor(Function() F.QBut_read.Enabled)
    End Sub

    Private Sub Unplugged()
        WaitFor(Function() F.lbl_USBlink.Text = "Disconnected")
        ' Or evaluates every operand; all three must be false.
        Run(Sub() Assert.False(F.SYSUNLOCKED Or F.QBut_read.Enabled Or F.QBut_write.Enabled))
    End Sub

    Private Shared Sub WaitFor(ByVal condition As Func(Of Boolean))
        ' The condition is first checked after one 100 ms pause, so even a condition already true
        ' costs that pause; the deadline is 10 seconds.
        Dim ok As Boolean, until = Date.Now.AddSeconds(10)
        Do
            Pause(100)
            Run(Sub() ok = condition())
        Loop Until ok OrElse Date.Now > until
        Assert.True(ok, "timed out")
    End Sub

    ''' <summary>Types the text into the box and presses Enter.</summary>
    Private Shared Sub Enter(ByVal box As Control, ByVal text As String)
        box.Text = text
        Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>Unplugs the board, lets tmr_USB notice, and closes the tabs the test opened.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("DALMELIA_DEVICE", Nothing)
        For Each d In {Folder, Folder & "-unplugged"}
            If Directory.Exists(d) Then Directory.Delete(d, True)
        Next
        Run(Sub()
                ' ToList takes the list before CloseTab changes Items.
                For Each opened In F.MainBar.Items.OfType(Of DockContainerItem)().Except(Tabs).ToList()
                    CloseTab(F, opened)
                Next
                My.Settings.Auto_backup = Kept(0) : My.Settings.Auto_read = Kept(1) : My.Settings.Runwizard = Kept(2)
            End Sub)
        ' No replies are given while the disconnect is awaited.
        Using Answer()
            WaitFor(Function() F.lbl_USBlink.Text = "Disconnected")
        End Using
    End Sub
End Class
