''' <summary>
''' Shown by My.Application while the main window loads.
''' </summary>
Public NotInheritable Class SplashScreen1
    Inherits Form

    ''' <summary>
    ''' Borderless, centred and kept off the taskbar, so it shows as a splash panel rather than a
    ''' window.
    ''' </summary>
    Public Sub New()
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        ShowInTaskbar = False
        ClientSize = New Size(400, 150)
        BackColor = Color.White
        Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter,
            .Font = New Font(Font.FontFamily, 14),
            .Text = My.Application.Info.Title & vbCrLf & "Version " & Get_Short_App_Vers()})
    End Sub
End Class
