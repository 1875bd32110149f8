<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mdi_browser
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.bar3 = New DevComponents.DotNetBar.Bar
        Me.bBack = New DevComponents.DotNetBar.ButtonItem
        Me.bForward = New DevComponents.DotNetBar.ButtonItem
        Me.bStop = New DevComponents.DotNetBar.ButtonItem
        Me.bRefresh = New DevComponents.DotNetBar.ButtonItem
        Me.bSearch = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem18 = New DevComponents.DotNetBar.ButtonItem
        Me.bHome = New DevComponents.DotNetBar.ButtonItem
        Me.bAddress = New DevComponents.DotNetBar.TextBoxItem
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem
        CType(Me.bar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 25)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(744, 536)
        Me.WebBrowser1.TabIndex = 303
        '
        'bar3
        '
        Me.bar3.AccessibleDescription = "DotNetBar Bar (bar3)"
        Me.bar3.AccessibleName = "DotNetBar Bar"
        Me.bar3.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.bar3.Dock = System.Windows.Forms.DockStyle.Top
        Me.bar3.DockLine = 1
        Me.bar3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bar3.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.Lines
        Me.bar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.bBack, Me.bForward, Me.bStop, Me.bRefresh, Me.bSearch, Me.ButtonItem18, Me.bHome, Me.bAddress, Me.ButtonItem15})
        Me.bar3.Location = New System.Drawing.Point(0, 0)
        Me.bar3.Name = "bar3"
        Me.bar3.RoundCorners = False
        Me.bar3.Size = New System.Drawing.Size(744, 25)
        Me.bar3.Stretch = True
        Me.bar3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bar3.TabIndex = 304
        Me.bar3.TabStop = False
        Me.bar3.Text = "Navigation"
        '
        'bBack
        '
        Me.bBack.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.bBack.GlobalName = "bBack"
        Me.bBack.Image = My.Resources.Resources._2
        Me.bBack.ImagePaddingHorizontal = 8
        Me.bBack.ImageSmall = My.Resources.Resources._001_23
        Me.bBack.Name = "bBack"
        Me.bBack.Tooltip = "Navigate back"
        '
        'bForward
        '
        Me.bForward.GlobalName = "bForward"
        Me.bForward.Image = My.Resources.Resources._1
        Me.bForward.ImagePaddingHorizontal = 8
        Me.bForward.Name = "bForward"
        Me.bForward.Tooltip = "Navigate forward"
        '
        'bStop
        '
        Me.bStop.GlobalName = "bStop"
        Me.bStop.Image = My.Resources.Resources._12
        Me.bStop.ImagePaddingHorizontal = 8
        Me.bStop.Name = "bStop"
        Me.bStop.Tooltip = "Stop"
        '
        'bRefresh
        '
        Me.bRefresh.GlobalName = "bRefresh"
        Me.bRefresh.Image = My.Resources.Resources._68
        Me.bRefresh.ImagePaddingHorizontal = 8
        Me.bRefresh.Name = "bRefresh"
        Me.bRefresh.Tooltip = "Refresh current page"
        '
        'bSearch
        '
        Me.bSearch.BeginGroup = True
        Me.bSearch.GlobalName = "bSearch"
        Me.bSearch.Image = My.Resources.Resources._37
        Me.bSearch.ImagePaddingHorizontal = 8
        Me.bSearch.Name = "bSearch"
        Me.bSearch.Text = "&Search"
        Me.bSearch.Tooltip = "Search"
        '
        'ButtonItem18
        '
        Me.ButtonItem18.Image = My.Resources.Resources._40
        Me.ButtonItem18.ImagePaddingHorizontal = 8
        Me.ButtonItem18.Name = "ButtonItem18"
        Me.ButtonItem18.Text = "ButtonItem18"
        Me.ButtonItem18.Tooltip = "File browser"
        '
        'bHome
        '
        Me.bHome.GlobalName = "bHome"
        Me.bHome.Image = My.Resources.Resources._61
        Me.bHome.ImagePaddingHorizontal = 8
        Me.bHome.Name = "bHome"
        Me.bHome.Text = "&Home"
        Me.bHome.Tooltip = "Home page"
        '
        'bAddress
        '
        Me.bAddress.BeginGroup = True
        Me.bAddress.Name = "bAddress"
        Me.bAddress.Stretch = True
        Me.bAddress.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'ButtonItem15
        '
        Me.ButtonItem15.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem15.Image = My.Resources.Resources._10
        Me.ButtonItem15.ImagePaddingHorizontal = 8
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.Text = "GO!"
        '
        'mdi_browser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 561)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.bar3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "mdi_browser"
        Me.Text = "Form1"
        CType(Me.bar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Private WithEvents bBack As DevComponents.DotNetBar.ButtonItem
    Private WithEvents bForward As DevComponents.DotNetBar.ButtonItem
    Private WithEvents bStop As DevComponents.DotNetBar.ButtonItem
    Private WithEvents bRefresh As DevComponents.DotNetBar.ButtonItem
    Private WithEvents bSearch As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem18 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents bHome As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents bAddress As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ButtonItem15 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents bar3 As DevComponents.DotNetBar.Bar
End Class
