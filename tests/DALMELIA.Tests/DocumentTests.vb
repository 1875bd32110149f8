Imports System.Reflection
Imports DevComponents.DotNetBar

''' <summary>
''' Configuration documents (.bbc files): new, save, load, the recent-file list and the close
''' prompts, used through frm_main's buttons and dialogs as a person uses them.
''' </summary>
Public Class DocumentTests
    Implements IDisposable

    ''' <summary>
    ''' The name comes from the process id, so all tests of one run share the folder;
    ''' CreateDirectory returns it when it already exists.
    ''' </summary>
    Private ReadOnly Dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "dalmelia-documents-" & Process.GetCurrentProcess().Id)).FullName
    ''' <summary>
    ''' The tests overwrite these four settings; Dispose puts them back.
    ''' </summary>
    Private ReadOnly Recent As String() = {My.Settings.Recent_File_1, My.Settings.Recent_File_2, My.Settings.Recent_File_3, My.Settings.Recent_File_4}

    <Fact>
    Public Sub NewEditSaveAndLoadKeepEveryByte()
        Dim f = MainForm()
        Dim file = Path.Combine(Dir, "round.bbc")
        IO.File.Delete(file)
        Dim made As DockContainerItem = Nothing
        Run(Sub()
                Click(f.QBut_new)
                made = f.MainBar.SelectedDockContainerItem
                Assert.Equal("New File - " & Newcount, made.Text)
                Dim c As mdi_Config = made.Control
                ' The installation name fills the first 16 bytes of SYSCONFIG.
                Assert.Equal("New Installation", Chars(c.SYSCONFIG, 0, 16).TrimEnd())
                c.ButtonX1.PerformClick()
                c.txt_install.Text = "Harbour Hall"
                ' The name typed here must survive a save and load, as checked after loading.
                Raise(c.txt_install, "OnKeyUp", New KeyEventArgs(Keys.Enter))
            End Sub)
        ' The save dialog is answered with this path.
        Using Answer(file)
            Run(Sub() Click(f.QBut_save))
        End Using
        Dim data = CType(made.Control, mdi_Config).SYSCONFIG.Take(5120).ToArray()
        Dim b = IO.File.ReadAllBytes(file)
        ' Saved layout: BBCH at 0, fixed bytes at 4 to 7, the version at 8 to 23, fixed bytes at
        ' 24 to 27, the checksum at 28 and 29, DATA at 30, and the data from 34.
        Assert.Equal("BBCH", Chars(b, 0, 4))
        Assert.Equal({30, 9, 255, 85, 20, 34, 20, 0}, {b(4), b(5), b(6), b(7), b(24), b(25), b(26), b(27)})
        ' The product version and a space are cut to 16 characters; zeros pad the rest.
        Assert.Equal(Left(Application.ProductVersion & " ", 16), Chars(b, 8, 16).TrimEnd(Chr(0)))
        ' The data sum is kept to 16 bits, high byte first: a sum of 70000 becomes 4464, stored as
        ' 17 and 112.
        Assert.Equal(data.Sum(Function(x) CInt(x)) And &HFFFF, b(28) * 256 + b(29))
        Assert.Equal("DATA", Chars(b, 30, 4))
        Assert.Equal(data, b.Skip(34).Take(5120))
        Run(Sub()
                ' Saving renames the tab after the file and puts its path first in the recent
                ' list.
                Assert.Equal("round.bbc - " & f.MainBar.Items.Count, made.Text)
                Assert.Equal(file, My.Settings.Recent_File_1)
            End Sub)
        Using Answer(file)
            Run(Sub() Click(f.QBut_load))
        End Using
        Run(Sub()
                Dim loaded = f.MainBar.SelectedDockContainerItem
                ' Loading opens a new tab even for a file that is already open.
                Assert.NotSame(made, loaded)
                Assert.Equal("round.bbc - " & f.MainBar.Items.Count, loaded.Text)
                Dim c As mdi_Config = loaded.Control
                Assert.Equal(data, c.SYSCONFIG.Take(5120))
                c.ButtonX1.PerformClick()
                Assert.Equal("Harbour Hall    ", c.txt_install.Text)
                CloseTab(f, loaded)
                CloseTab(f, made)
            End Sub)
    End Sub

    <Fact>
    Public Sub LoadRefusesEachBadFileWithItsOwnMessage()
        Dim f = MainForm()
        Dim good = GoodFile(New Byte(5119) {})
        Dim cut = good.Take(134).ToArray()          ' a 100-byte payload whose header lengths agree with it
        cut(24) = 0 : cut(25) = 133 : cut(26) = 0 : cut(27) = 99
        ' Each bad file is paired with the message its refusal must show: byte 4 or byte 7
        ' changed, one extra byte, byte 27 changed, byte 0 changed, a file that ends before the
        ' data, byte 33 changed, and the cut file.
        Dim cases = {("Z_LDvid", Change(good, 4, 31)), ("Z_LDpid", Change(good, 7, 86)),
                     ("Z_LDfsize", good.Concat({CByte(0)}).ToArray()), ("Z_LDsize", Change(good, 27, 1)),
                     ("Z_LDfstruct", Change(good, 0, 88)), ("Z_LDfstruct", good.Take(33).ToArray()),
                     ("Z_LDdata", Change(good, 33, 88)), ("Z_LDsize", cut)}
        Dim tabs As Integer
        Run(Sub() tabs = f.MainBar.Items.Count)
        For Each c In cases
            Dim file = Path.Combine(Dir, "bad.bbc")
            IO.File.WriteAllBytes(file, c.Item2)
            Using a = Answer(file, DialogResult.OK)
                Run(Sub() Click(f.QBut_load))
                Run(Sub()
                        Assert.Equal({f.MyRS.GetString(c.Item1)}, a.Seen)
                        ' A refused file opens no tab.
                        Assert.Equal(tabs, f.MainBar.Items.Count)
                    End Sub)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub LoadOfAFileThatCannotBeOpenedSaysSoAndTheDeviceIsStillPolled()
        Dim f = MainForm()
        Dim file = Path.Combine(Dir, "locked.bbc")
        IO.File.WriteAllBytes(file, GoodFile(New Byte(5119) {}))
        ' FileShare.None keeps the program from opening the file while the lock is held.
        Using lock As New FileStream(file, FileMode.Open, FileAccess.ReadWrite, FileShare.None), a = Answer(file, DialogResult.OK)
            Run(Sub() Click(f.QBut_load))
            Run(Sub()
                    Assert.StartsWith("An error was detected upon loading", a.Seen.Single())
                    ' After the failed load tmr_USB is enabled, so device polling goes on.
                    Assert.True(f.tmr_USB.Enabled)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ChecksumMismatchAsksAndLoadsOnlyOnYes()
        Dim f = MainForm()
        Dim file = Path.Combine(Dir, "sum.bbc")
        ' With all-zero data and byte 40 (data index 6) set to 7, the stored checksum is 0 and the
        ' computed one is 7.
        IO.File.WriteAllBytes(file, Change(GoodFile(New Byte(5119) {}), 40, 7))
        Dim tabs As Integer
        Run(Sub() tabs = f.MainBar.Items.Count)
        Using a = Answer(file, DialogResult.No)
            Run(Sub() Click(f.QBut_load))
            Run(Sub()
                    Assert.StartsWith(f.MyRS.GetString("Z_LDchecksum") & vbCrLf & "Calculated = 0x7. Stored = 0x0.", a.Seen.Single())
                    Assert.Equal(tabs, f.MainBar.Items.Count)
                End Sub)
        End Using
        ' Yes loads the file despite the mismatch.
        Using Answer(file, DialogResult.Yes)
            Run(Sub() Click(f.QBut_load))
        End Using
        Run(Sub()
                Dim tab = f.MainBar.SelectedDockContainerItem
                Assert.Equal("sum.bbc - " & f.MainBar.Items.Count, tab.Text)
                Assert.Equal(7, CType(tab.Control, mdi_Config).SYSCONFIG(6))
                CloseTab(f, tab)
            End Sub)
    End Sub

    <Fact>
    Public Sub RecentFilesListTheNewestFirstAndOpenFromTheMenu()
        Dim f = MainForm()
        Dim files = {"a", "b", "c", "d", "e"}.Select(Function(n) Path.Combine(Dir, n & ".bbc")).ToArray()
        ' Cleared so that only this test's loads fill the list.
        My.Settings.Recent_File_1 = "" : My.Settings.Recent_File_2 = "" : My.Settings.Recent_File_3 = "" : My.Settings.Recent_File_4 = ""
        For Each file In files
            IO.File.WriteAllBytes(file, GoodFile(New Byte(5119) {}))
            Using Answer(file)
                Run(Sub() Click(f.QBut_load))
            End Using
            Run(Sub() CloseTab(f, f.MainBar.SelectedDockContainerItem))
        Next
        ' Each load puts its file first, so after a to e the four entries are e, d, c, b, and a
        ' has dropped off.
        Dim order = {files(4), files(3), files(2), files(1)}
        Run(Sub()
                Assert.Equal(order, {My.Settings.Recent_File_1, My.Settings.Recent_File_2, My.Settings.Recent_File_3, My.Settings.Recent_File_4})
                ' The & makes the digit the item's access key; only the file name is shown.
                Assert.Equal({"&1. e.bbc", "&2. d.bbc", "&3. c.bbc", "&4. b.bbc"}, {f.RF_1.Text, f.RF_2.Text, f.RF_3.Text, f.RF_4.Text})
                Click(f.RF_3)
                Dim tab = f.MainBar.SelectedDockContainerItem
                Assert.Equal("c.bbc - " & f.MainBar.Items.Count, tab.Text)
                CloseTab(f, tab)
                ' Opening from the menu leaves the order unchanged.
                Assert.Equal(order, {My.Settings.Recent_File_1, My.Settings.Recent_File_2, My.Settings.Recent_File_3, My.Settings.Recent_File_4})
            End Sub)
        ' d.bbc sits in RF_2, so opening it must show Z_FNF.
        IO.File.Delete(files(3))
        Using a = Answer(DialogResult.OK)
            Run(Sub() Click(f.RF_2))
            Run(Sub() Assert.Equal({f.MyRS.GetString("Z_FNF")}, a.Seen))
        End Using
    End Sub

    <Fact>
    Public Sub ClosingATabOrTheProgramAsksAndYesSaves()
        Dim f = MainForm()
        Dim tabFile = Path.Combine(Dir, "tab.bbc"), progFile = Path.Combine(Dir, "prog.bbc")
        IO.File.Delete(tabFile) : IO.File.Delete(progFile)
        Dim tab As DockContainerItem = Nothing, closer As Button = Nothing
        Run(Sub()
                closer = f.MainBar.Controls.OfType(Of Panel)().SelectMany(Function(p) p.Controls.OfType(Of Button)()).First(Function(x) x.Text = "X")
                Click(f.QBut_new)
                tab = f.MainBar.SelectedDockContainerItem
            End Sub)
        ' Cancel on the first close keeps the tab; Yes on the second saves it through the dialog
        ' answered with tabFile.
        Using a = Answer(DialogResult.Cancel, DialogResult.Yes, tabFile)
            Run(Sub() closer.PerformClick())
            Run(Sub()
                    Assert.Equal({"File '" & tab.Text & "' is about to close. Save it?"}, a.Seen)
                    Assert.Contains(tab, f.MainBar.Items)
                    closer.PerformClick()
                    Assert.DoesNotContain(tab, f.MainBar.Items)
                End Sub)
        End Using
        ' 5155 bytes, the size GoodFile builds.
        Assert.Equal(5155, New FileInfo(tabFile).Length)
        Dim first As DockContainerItem = Nothing, second As DockContainerItem = Nothing, asked As String() = Nothing
        Run(Sub()
                Click(f.QBut_new) : first = f.MainBar.SelectedDockContainerItem
                Click(f.QBut_new) : second = f.MainBar.SelectedDockContainerItem
                ' The closing program asks about the newest tab first.
                asked = {second.Text, first.Text}.Select(Function(t) "File '" & t & " is about to close. Save it?").ToArray()
            End Sub)
        Using a = Answer(DialogResult.No, DialogResult.Yes, progFile)
            ' The tabs are still there after OnFormClosing and are closed below.
            Run(Sub() Raise(f, "OnFormClosing", New FormClosingEventArgs(CloseReason.UserClosing, False)))
            Run(Sub()
                    Assert.Equal(asked, a.Seen)
                    Assert.Equal("prog.bbc - " & f.MainBar.Items.Count, first.Text)
                    CloseTab(f, second)
                    CloseTab(f, first)
                End Sub)
        End Using
        Assert.True(IO.File.Exists(progFile))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub()
                My.Settings.Recent_File_1 = Recent(0) : My.Settings.Recent_File_2 = Recent(1)
                My.Settings.Recent_File_3 = Recent(2) : My.Settings.Recent_File_4 = Recent(3)
                ' LoadSettings is non-public, so reflection calls it on the default frm_main to
                ' make the form read the restored settings.
                GetType(frm_main).GetMethod("LoadSettings", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(My.MyProject.Forms.frm_main, Nothing)
            End Sub)
    End Sub

    ''' <summary>A well-formed file as savefile writes it, around these 5120 data bytes.</summary>
    Private Shared Function GoodFile(ByVal data As Byte()) As Byte()
        ' An upper bound of 5154 gives 5155 bytes: a 34-byte header, 5120 data bytes and a
        ' trailing zero.
        Dim b(5154) As Byte
        Text.Encoding.ASCII.GetBytes("BBCH").CopyTo(b, 0)
        b(4) = 30 : b(5) = 9 : b(6) = 255 : b(7) = 85 : b(24) = 20 : b(25) = 34 : b(26) = 20
        Dim sum = data.Sum(Function(x) CInt(x)) And &HFFFF
        b(28) = sum \ 256 : b(29) = sum And 255
        Text.Encoding.ASCII.GetBytes("DATA").CopyTo(b, 30)
        data.CopyTo(b, 34)
        Return b
    End Function

    Private Shared Function Change(ByVal b As Byte(), ByVal index As Integer, ByVal value As Byte) As Byte()
        ' Cloned so the shared good file stays unchanged across cases.
        Dim c = CType(b.Clone(), Byte())
        c(index) = value
        Return c
    End Function
End Class
