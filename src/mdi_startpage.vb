Imports DevComponents.DotNetBar
Public Class mdi_startpage

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Counts new documents in the shared Newcount variable before asking frm_main to build
        ' one.
        Newcount += 1
        frm_main.CreateNewDocument()
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        frm_main.loadfile("")
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        ' Reading only starts when the USB link label shows the resource's connected text; any
        ' other label text shows an error box instead.
        If frm_main.lbl_USBlink.Text = frm_main.MyRS.GetString("Z_Connectedstr") Then
            Readcount += 1
            frm_main.ReadAllData(True)
        Else
            MsgBox(frm_main.MyRS.GetString("Z_NoDevice"), MsgBoxStyle.Critical, frm_main.MyRS.GetString("Z_ERRstr"))
        End If
    End Sub

    Private Sub ButtonX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX4.Click
        frm_wizard.Show(frm_main)
    End Sub

    Private Sub ButtonX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX5.Click
        Dim frm As New mdi_browser
        Dim ninet As New DevComponents.DotNetBar.DockContainerItem
        HTMLlocation = HTMLsource & "webframe.html"
        ' A Form must stop being top-level before it can be hosted as a child control inside the
        ' DockContainerItem.
        frm.TopLevel = False
        frm.bar3.Visible = False
        ninet.Text = "Online help"
        ninet.Tag = 3
        ninet.Control = frm
        frm_main.MainBar.Items.Add(ninet)
        frm_main.MainBar.SelectedDockContainerItem = ninet
        frm_main.MainBar.Visible = True
    End Sub

    Private Sub ButtonX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX6.Click
        ' Any error, such as the selected item's control not being an mdi_Config, jumps to Bailout
        ' and the click silently does nothing.
        On Error GoTo Bailout
        Readcount += 1
        frm_main.ReadAllData(False)
        ' Assumes ReadAllData left its resulting document selected in MainBar.
        Dim doc As mdi_Config = frm_main.MainBar.SelectedDockContainerItem.Control
        ' Tab indices 9 and 0 must match the mdi_Config tab layout.
        doc.TabControl1.SelectedTabIndex = 9
        doc.TabControl3.SelectedTabIndex = 0
Bailout:
    End Sub

    Private Sub mdi_startpage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClickOnce installs report the deployment version; other installs use AppVers.
        If My.Application.IsNetworkDeployed Then
            lbl_vers.Text = lbl_vers.Text + " - " + My.Application.Deployment.CurrentVersion.ToString
        Else
            lbl_vers.Text = lbl_vers.Text + " - " + AppVers.Get_Short_App_Vers
        End If

        Me.ButtonX1.Pulse()
    End Sub
End Class
