' On load, appends " - " and a version string to the product label's existing text, taking the
' deployment's current version when network-deployed and otherwise the short application version
' from AppVers.
Imports DevComponents.DotNetBar

Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports DevComponents.DotNetBar.Design
Imports System.Deployment.Application

Public Class frm_About

    Private Sub frm_About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        If My.Application.IsNetworkDeployed Then

            lbl_product.Text = lbl_product.Text + " - " + My.Application.Deployment.CurrentVersion.ToString()
        Else

            ' MyApplication shadows IsNetworkDeployed with a read-only property fixed at False, so
            ' this branch is the one that runs.
            lbl_product.Text = lbl_product.Text + " - " + AppVers.Get_Short_App_Vers()

        End If
    End Sub
End Class
