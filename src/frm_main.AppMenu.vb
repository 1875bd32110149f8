' Adjusts the main ribbon form's application menu each time one of two drop-down items opens. Both
' items place their popup at the origin of GalleryContainer3's display rectangle. ButtonItem101
' also enables or disables three menu items, based on the connection label and the unlock flag.
' The other handlers here are empty.
Partial Public Class frm_main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm
    Implements Innovasys.Windows.Forms.DynamicHelp.IDynamicHelpContext

    Private Sub ButtonItem101_ExpandChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem101.ExpandChange
        If ButtonItem101.Expanded Then
            Me.ButtonItem101.PopupLocation = Me.GalleryContainer3.DisplayRectangle.Location
            ' Connection is judged by comparing the label's text with the localized connected
            ' string from MyRS, so it counts only when the label holds exactly that text.
            If lbl_USBlink.Text = MyRS.GetString("Z_Connectedstr") Then
                ButtonItem109.Enabled = True
                ' ButtonItem13 and ButtonItem16 need both a connection and SYSUNLOCKED, while
                ' ButtonItem109 needs only the connection.
                If Not SYSUNLOCKED Then
                    ButtonItem13.Enabled = False
                    ButtonItem16.Enabled = False
                Else
                    ButtonItem13.Enabled = True
                    ButtonItem16.Enabled = True
                End If
            Else
                ' Without a connection, all three stay disabled whatever SYSUNLOCKED holds.
                ButtonItem109.Enabled = False
                ButtonItem13.Enabled = False
                ButtonItem16.Enabled = False
            End If
        End If
    End Sub

    Private Sub ButtonItem103_ExpandChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem103.ExpandChange
        If ButtonItem103.Expanded Then
            Me.ButtonItem103.PopupLocation = Me.GalleryContainer3.DisplayRectangle.Location
        End If
    End Sub

    Private Sub ButtonItem101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem101.Click

    End Sub

    Private Sub ButtonItem100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem100.Click

    End Sub

    Private Sub MainBar_Closing(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.BarClosingEventArgs) Handles MainBar.Closing

    End Sub

    Private Sub AppCommandTheme_Executed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppCommandTheme.Executed

    End Sub

    Private Sub RibbonControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonControl1.Click

    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

    End Sub
End Class
