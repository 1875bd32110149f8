''' <summary>The main window: its start, the options that it keeps, and the About box.</summary>
Public Class StartTests
    ''' <summary>
    ''' The start page tab must exist, carry its title and be the selected tab.
    ''' </summary>
    <Fact>
    Public Sub MainWindowOpensOnTheStartPage()
        Dim f = MainForm()
        Run(Sub()
                Dim tab = f.MainBar.Items.OfType(Of DevComponents.DotNetBar.DockContainerItem)().FirstOrDefault(Function(i) TypeOf i.Control Is mdi_startpage)
                Assert.NotNull(tab)
                Assert.Equal("Start page", tab.Text)
                Assert.Same(tab, f.MainBar.SelectedDockContainerItem)
            End Sub)
    End Sub

    ''' <summary>
    ''' Each pick stores never as 0, prompt as 1 and always as 2, and must tick only its own item in
    ''' each group; the old values are put back afterwards.
    ''' </summary>
    <Fact>
    Public Sub AutoReadAndAutoBackupChoicesAreSavedAndTicked()
        Dim f = MainForm()
        Run(Sub()
                Dim kept = {My.Settings.Auto_read, My.Settings.Auto_backup}
                Click(f.AR_always) : Click(f.AB_never)
                Assert.Equal({2, 0}, {My.Settings.Auto_read, My.Settings.Auto_backup})
                Assert.Equal({False, False, True, True, False, False}, {f.AR_never.Checked, f.AR_prompt.Checked, f.AR_always.Checked, f.AB_never.Checked, f.AB_prompt.Checked, f.AB_always.Checked})
                Click(f.AR_prompt) : Click(f.AB_always)
                Assert.Equal({1, 2}, {My.Settings.Auto_read, My.Settings.Auto_backup})
                Assert.Equal({False, True, False, False, False, True}, {f.AR_never.Checked, f.AR_prompt.Checked, f.AR_always.Checked, f.AB_never.Checked, f.AB_prompt.Checked, f.AB_always.Checked})
                My.Settings.Auto_read = kept(0) : My.Settings.Auto_backup = kept(1)
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheProductAndItsVersion()
        Dim f = MainForm()
        Run(Sub()
                Click(f.ButtonItem79)
                ' Single fails unless exactly one About box is open.
                Dim about = Application.OpenForms.OfType(Of frm_About)().Single()
                ' The label must start with a non-space, then read " - " and three dotted numbers,
                ' as in "X - 1.2.3".
                Assert.Matches("^\S.* - \d+\.\d+\.\d+$", about.lbl_product.Text)
                about.Close()
            End Sub)
    End Sub
End Class
