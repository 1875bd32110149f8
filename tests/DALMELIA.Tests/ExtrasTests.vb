Imports DevComponents.DotNetBar

''' <summary>
''' The setup wizard, the function-key printout and dynamic help, used as a person uses them.
''' </summary>
Public Class ExtrasTests

    ''' <summary>
    ''' Drives the wizard from the start page, checks its summary labels, then checks the bytes,
    ''' names and install text of the configuration tab that finishing opens.
    ''' </summary>
    <Fact>
    Public Sub WizardOpensItsConfigurationInANewTab()
        Dim f = MainForm()
        ' Clicking the start page's ButtonX4 is followed by Pause so the messages it posts are
        ' handled before the wizard's default instance is driven.
        Run(Sub() StartPage(f).ButtonX4.PerformClick())
        Pause(200)
        Run(Sub()
                Dim w = My.MyProject.Forms.frm_wizard
                ' The settings are made between ButtonX2 clicks, in this order, as a person paging
                ' through the wizard would, so moving a line changes which page it acts on.
                w.ButtonX2.PerformClick()
                w.CheckBoxX3.Checked = True                           ' BVR20
                w.ButtonX2.PerformClick()
                For i = 1 To 4 : w.IntegerInput2.UpButton() : Next   ' 5 steps on to 9
                w.ComboBoxEx1.SelectedIndex = 4                       ' 19200
                ' Two up steps take IntegerInput4 to the 3 read back from LabelX15.
                For i = 1 To 2 : w.IntegerInput4.UpButton() : Next
                w.ButtonX2.PerformClick() : w.ButtonX2.PerformClick()
                ' All four summary labels must echo the choices made above before the wizard is
                ' finished.
                Assert.Equal({"BVR20", "9", "19200", "3"}, {w.LabelX18.Text, w.LabelX22.Text, w.LabelX6.Text, w.LabelX15.Text})
                w.But_finish.PerformClick()
            End Sub)
        ' The pause lets the new configuration tab be created and selected.
        Pause(300)
        Run(Sub()
                Dim tab = f.MainBar.SelectedDockContainerItem
                ' The title is built from Wizardcount as it stands after finishing, so the test
                ' does not fix the number.
                Assert.Equal("Wizard file - " & Wizardcount, tab.Text)
                Dim c As mdi_Config = tab.Control
                Dim b = c.SYSCONFIG
                ' Chars reads SYSCONFIG as ASCII, so the install name is a 16-byte field padded
                ' with spaces.
                Assert.Equal("Wizard Install  ", Chars(b, 0, 16))
                ' Ten single bytes at scattered offsets are gathered into one array so a single
                ' assertion checks them all.
                Assert.Equal(New Byte() {5, 0, 4, 6, 24, 2, 3, 138, 255, 170}, {b(64), b(65), b(66), b(67), b(68), b(69), b(71), b(85), b(86), b(99)})
                ' Names sit in 10-byte space-padded fields, so 20 characters cover the first two
                ' entries.
                Assert.Equal("Button 001Button 002", Chars(b, 1216, 20))
                Assert.Equal("1 (FM 1)  2 (FM 2)  ", Chars(b, 2496, 20))
                Assert.Equal("Evac      ", Chars(b, 3256, 10))
                Assert.Equal("RS485     ", Chars(b, 3556, 10))
                c.ButtonX1.PerformClick()
                Assert.Equal("Wizard Install  ", c.txt_install.Text)
                ' CloseTab removes the tab and disposes its control, so later tests on the shared
                ' main window see no leftover tab.
                CloseTab(f, tab)
            End Sub)
    End Sub

    ''' <summary>
    ''' Types values instead of stepping them: once input type 2 is typed, an address of 60 must be
    ''' kept and shown in the summary.
    ''' </summary>
    <Fact>
    Public Sub WizardTakesATypedInputTypeAndItsAddressLimitFollows()
        MainForm()
        Run(Sub()
                Dim w = My.MyProject.Forms.frm_wizard
                w.Show()
                w.ButtonX2.PerformClick() : w.ButtonX2.PerformClick()
                TypeInto(w.IntegerInput1, "2")
                TypeInto(w.IntegerInput2, "60")                          ' above 12, the limit for input type 0
                w.ButtonX2.PerformClick() : w.ButtonX2.PerformClick()
                Assert.Equal({"2", "60"}, {w.LabelX17.Text, w.LabelX22.Text})
                w.Close()
            End Sub)
    End Sub

    ''' <summary>
    ''' Finishing while SYSUNLOCKED is False must show the locked message, yet still open the
    ''' wizard's tab and store the CheckBoxX6 choice in Runwizard.
    ''' </summary>
    <Fact>
    Public Sub WizardWritesOnlyWhenUnlockedAndItsBoxSetsRunwizard()
        Dim f = MainForm()
        ' Both values are saved here and put back at the end, since the setting and the main
        ' window outlive this test.
        Dim was = My.Settings.Runwizard, unlocked = f.SYSUNLOCKED
        ' The first message box is answered OK and its text recorded in Seen.
        Using a = Answer(DialogResult.OK)
            Run(Sub()
                    f.SYSUNLOCKED = False
                    Dim w = My.MyProject.Forms.frm_wizard
                    w.Show(f)
                    w.CheckBoxX5.Checked = True
                    ' Setting the box to the opposite of the saved value makes the change visible
                    ' in Runwizard.
                    w.CheckBoxX6.Checked = Not was
                    For i = 1 To 4 : w.ButtonX2.PerformClick() : Next
                    w.But_finish.PerformClick()
                End Sub)
            ' A second Run starts only after the first has returned, so the message box has been
            ' answered and recorded by then.
            Run(Sub()
                    Assert.Equal({"System is locked. To write configuration data enter password and try again"}, a.Seen)
                    Assert.Equal(Not was, My.Settings.Runwizard)
                    Assert.StartsWith("Wizard file - ", f.MainBar.SelectedDockContainerItem.Text)
                    CloseTab(f, f.MainBar.SelectedDockContainerItem)
                    My.Settings.Runwizard = was
                    f.SYSUNLOCKED = unlocked
                End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Sets function keys 1 and 2 on the page ButtonX8 shows, prints them, and checks the preview
    ''' text and the saved file.
    ''' </summary>
    <Fact>
    Public Sub PrintoutShowsAndSavesTheKeysSetInTab8()
        Dim f = MainForm()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "extras-keys.txt")
        ' Deleting first keeps a file from an earlier run from satisfying the final comparison.
        IO.File.Delete(file)
        Dim preview As String = Nothing, chan As String = Nothing
        Run(Sub() StartPage(f).ButtonX1.PerformClick())
        Pause(300)
        ' The path is the reply typed into the save dialog the print form opens.
        Using Answer(file)
            Run(Sub()
                    Dim tab = f.MainBar.SelectedDockContainerItem
                    Dim c As mdi_Config = tab.Control
                    c.ButtonX8.PerformClick()
                    Tap(c.SideBar1, "Channel mode")                   ' key 1
                    ' Three full press-and-release pairs on cmdinc_CHL give the channel 3 expected
                    ' in the printout.
                    For i = 1 To 3
                        Raise(c.cmdinc_CHL, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                        Raise(c.cmdinc_CHL, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                    Next
                    Raise(c.CheckBoxX19, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                    Drag(c.LV_Chl_Off, "2", c.LV_Chl_On)
                    ' The channel's name is read from the page so the expected text does not fix
                    ' it.
                    chan = c.LabelX83.Text
                    Tap(c.SideBar1, "Function key 2")
                    Tap(c.SideBar1, "Zone group mode")
                    Drag(c.LV_fgrp_Off, "1", c.LV_fgrp_On)
                    Drag(c.LV_fgrp_Off, "10", c.LV_fgrp_On)
                    ' The handler is set before the click because the print form is shown modally
                    ' and the click returns only after it closes.
                    WhenShown(Of frm_printfunckeys)(Sub(p)
                                                        preview = p.TextBoxX1.Text
                                                        p.ButtonX2.PerformClick()
                                                        p.Close()
                                                    End Sub)
                    c.cmdPrintFuncKeys.PerformClick()
                    CloseTab(f, tab)
                End Sub)
        End Using
        ' Each key's block ends with a blank line and a rule of dashes.
        Dim rule = vbCrLf & vbCrLf & "-----"
        Assert.Contains("Function Key 1" & vbCrLf & vbCrLf & "MODE : CHANNEL MODE" & vbCrLf & "SET/CLEAR : CLEAR" & vbCrLf & "CHANNEL : 3 - " & chan & vbCrLf &
                        "RS485 PROTOCOL : 2" & vbCrLf & "ALLOCATED BUTTONS : " & vbCrLf & "Button 2 - Button 002" & rule, preview)
        Assert.Contains("Function Key 2" & vbCrLf & vbCrLf & "MODE : GROUP" & vbCrLf & "ALLOCATED BUTTONS : " & vbCrLf &
                        "Button 1 - Button 001" & vbCrLf & "Button 10 - Button 010" & rule, preview)
        ' Saving must write exactly the text the preview showed.
        Assert.Equal(preview, IO.File.ReadAllText(file))
        IO.File.Delete(file)
    End Sub

    ''' <summary>
    ''' Moving every on channel off empties LV_Aux and clears byte 75; a drop on the source list
    ''' leaves byte 73 at 0, and dropping 1b on LV_Aux sets it to 2.
    ''' </summary>
    <Fact>
    Public Sub AuxChannelDroppedOnTheOnListIsEnabledAndADropWithTheOtherListEmptyChangesNothing()
        Dim f = MainForm()
        Run(Sub()
                Click(f.QBut_new)
                Dim tab = f.MainBar.SelectedDockContainerItem
                Dim c As mdi_Config = tab.Control
                ' The byte is set before ButtonX4 so the aux page is built for that type.
                c.SYSCONFIG(65) = 2                                  ' a type whose aux lists can be changed
                c.ButtonX4.PerformClick()
                For Each row In {"9", "10", "11", "12"}              ' the channels a new configuration has on
                    Drag(c.LV_Aux, row, c.LV_Aux_Off)
                Next
                Assert.Empty(c.LV_Aux.Items)
                Assert.Equal(0, c.SYSCONFIG(75))
                Drag(c.LV_Aux_Off, "1a", c.LV_Aux_Off)               ' dropped back on its own list
                Assert.Equal(0, c.SYSCONFIG(73))
                Drag(c.LV_Aux_Off, "1b", c.LV_Aux)
                Assert.Equal(2, c.SYSCONFIG(73))
                Assert.Equal("1b", c.LV_Aux.Items.Cast(Of ListViewItem)().Single().Text)
                CloseTab(f, tab)
            End Sub)
    End Sub

    <Fact>
    Public Sub DynamicHelpListsThePageKeywordsAndOpensAClickedOne()
        Dim f = MainForm()
        Run(Sub() StartPage(f).ButtonX1.PerformClick())
        Pause(300)
        Run(Sub()
                Dim tab = f.MainBar.SelectedDockContainerItem
                CType(tab.Control, mdi_Config).ButtonX8.PerformClick()
                Assert.Equal({"How Do I", "Function keys", "Home"}, f.DynamicHelpViewer1.Items.Cast(Of String)().Take(3))
                f.DynamicHelpViewer1.SelectedIndex = 1
                ' Setting SelectedIndex alone opens nothing; the click is raised as a user's would
                ' be.
                Raise(f.DynamicHelpViewer1, "OnClick", EventArgs.Empty)
                Dim help = f.MainBar.SelectedDockContainerItem
                Assert.Equal("Dynamic help window", help.Text)
                ' The keyword's space becomes an underscore in the page name: "Function keys"
                ' gives "Function_keys.htm".
                Assert.Equal(HTMLsource & "Function_keys.htm", HTMLlocation)
                CloseTab(f, help)
                CloseTab(f, tab)
            End Sub)
    End Sub

    Private Shared Function StartPage(ByVal f As frm_main) As mdi_startpage
        ' First throws if the start page tab has been closed.
        Return f.MainBar.Items.OfType(Of DockContainerItem)().First(Function(i) TypeOf i.Control Is mdi_startpage).Control
    End Function

    ''' <summary>Types the text into the box's own text box and leaves it: its value must then be that text.</summary>
    Private Shared Sub TypeInto(ByVal box As DevComponents.Editors.IntegerInput, ByVal text As String)
        ' Single requires the IntegerInput to hold exactly one TextBox.
        box.Controls.OfType(Of TextBox)().Single().Text = text
        ' Reading Value takes the typed text in, as leaving the box does.
        Assert.Equal(CInt(text), box.Value)
    End Sub

    ''' <summary>Clicks the shown button with this text under parent.</summary>
    Private Shared Sub Tap(ByVal parent As Control, ByVal text As String)
        ' The search is depth-first over all descendants; the Visible test skips hidden buttons
        ' with the same text, and First throws when none matches.
        Raise(Under(parent).First(Function(c) TypeOf c Is ButtonBase AndAlso c.Text = text AndAlso c.Visible), "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Function Under(ByVal p As Control) As IEnumerable(Of Control)
        ' Each control is followed by all of its descendants before its next sibling.
        Return p.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Under(c)))
    End Function

    ''' <summary>Drags the zone's row from one list and drops it on the other.</summary>
    Private Shared Sub Drag(ByVal source As ListView, ByVal zone As String, ByVal target As ListView)
        Dim row = source.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = zone)
        ' Selecting the row leaves the list as a drag begun on it would.
        row.Selected = True
        ' Only the drop is raised, with no DragEnter or DragOver before it.
        Raise(target, "OnDragDrop", New DragEventArgs(New DataObject(row), 0, 0, 0, DragDropEffects.Move, DragDropEffects.Move))
    End Sub

    ''' <summary>Runs the action on the next form of this type shown (e.g. inside its ShowDialog).</summary>
    Private Shared Sub WhenShown(Of T As Form)(ByVal action As Action(Of T))
        ' A Forms timer ticks on the UI thread, which keeps pumping inside ShowDialog, so the tick
        ' runs while the modal form is open.
        Dim clock As New Timer With {.Interval = 50}
        AddHandler clock.Tick, Sub()
                                   Dim shown = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                   If shown Is Nothing Then Return
                                   ' Disposing before the action stops a later tick from running
                                   ' it again while it pumps messages.
                                   clock.Dispose()
                                   action(shown)
                               End Sub
        ' If no visible form of that type appears, the timer keeps running.
        clock.Start()
    End Sub
End Class
