''' <summary>
''' Wraps a WebBrowser control in a browser form whose buttons call the control's navigation methods
''' directly. The address box is shared state: Enter or the go button navigates to its text, and
''' each completed page writes its URL back, so it tracks redirects.
''' </summary>
Public Class mdi_browser
    Private Sub mdi_browser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Whether bar3 is shown picks the start page: a fixed web address, or else HTMLlocation.
        If bar3.Visible Then
            ' Start pages load only while the address box is still empty.
            If bAddress.Text = "" Then
                WebBrowser1.Navigate("www.vendor-site.example")
            End If
        Else
            If bAddress.Text = "" Then
                WebBrowser1.Navigate(HTMLlocation)
            End If

        End If

    End Sub
    Private Sub bBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bBack.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub bForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bForward.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub bStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bStop.Click
        WebBrowser1.Stop()
    End Sub

    Private Sub bRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bRefresh.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub bHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHome.Click
        WebBrowser1.GoHome()
    End Sub

    Private Sub bSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSearch.Click
        WebBrowser1.GoSearch()
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Fires per completed document, so framed pages can update the box more than once.
        bAddress.Text = e.Url.ToString
    End Sub

    Private Sub bAddress_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles bAddress.KeyUp
        ' Navigation starts when Enter is released, not when it is pressed.
        If e.KeyCode = Keys.Enter Then
            WebBrowser1.Navigate(bAddress.Text)
        End If
    End Sub

    Private Sub ButtonItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem15.Click
        ' Errors raised by Navigate are skipped, leaving the click without effect.
        On Error Resume Next
        WebBrowser1.Navigate(bAddress.Text)
    End Sub

    Private Sub ButtonItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem18.Click
        On Error Resume Next
        ' Opens the root of drive C as a folder view.
        WebBrowser1.Navigate("file:///C:/")
    End Sub

    Private Sub WebBrowser1_FileDownload(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser1.FileDownload

    End Sub
End Class
