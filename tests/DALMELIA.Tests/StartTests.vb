Public Class StartTests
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
End Class
