Partial Class frm_main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeDockingAndStatusBar()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main))
        '
        'DynamicHelpViewer1
        '
        Me.DynamicHelpViewer1.Name = "DynamicHelpViewer1"
        Me.HelpProvider1.SetShowHelp(Me.DynamicHelpViewer1, CType(resources.GetObject("DynamicHelpViewer1.ShowHelp"), Boolean))
        '
        'DockContainerItem1
        '
        Me.DockContainerItem1.Control = Me.PanelDockContainer1
        Me.DockContainerItem1.Image = My.Resources.Resources._51
        Me.DockContainerItem1.Name = "DockContainerItem1"
        resources.ApplyResources(Me.DockContainerItem1, "DockContainerItem1")
        '
        'NavigationPanePanel2
        '
        Me.NavigationPanePanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.NavigationPanePanel2.Controls.Add(Me.TextBoxX2)
        Me.NavigationPanePanel2.Controls.Add(Me.PictureBox2)
        resources.ApplyResources(Me.NavigationPanePanel2, "NavigationPanePanel2")
        Me.NavigationPanePanel2.Name = "NavigationPanePanel2"
        Me.NavigationPanePanel2.ParentItem = Nothing
        Me.HelpProvider1.SetShowHelp(Me.NavigationPanePanel2, CType(resources.GetObject("NavigationPanePanel2.ShowHelp"), Boolean))
        Me.NavigationPanePanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NavigationPanePanel2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.NavigationPanePanel2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NavigationPanePanel2.Style.GradientAngle = 90
        '
        'TextBoxX2
        '
        Me.TextBoxX2.BackColor = System.Drawing.Color.White
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        resources.ApplyResources(Me.TextBoxX2, "TextBoxX2")
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.TextBoxX2, CType(resources.GetObject("TextBoxX2.ShowHelp"), Boolean))
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Image = My.Resources.Resources.Settings_48
        Me.PictureBox2.Name = "PictureBox2"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox2, CType(resources.GetObject("PictureBox2.ShowHelp"), Boolean))
        Me.PictureBox2.TabStop = False
        '
        'DockSite2
        '
        Me.DockSite2.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite2.Controls.Add(Me.Bar2)
        resources.ApplyResources(Me.DockSite2, "DockSite2")
        Me.DockSite2.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer(New DevComponents.DotNetBar.DocumentBaseContainer() {New DevComponents.DotNetBar.DocumentBarContainer(Me.Bar2, 265, 562)}, DevComponents.DotNetBar.eOrientation.Horizontal)
        Me.DockSite2.Name = "DockSite2"
        Me.HelpProvider1.SetShowHelp(Me.DockSite2, CType(resources.GetObject("DockSite2.ShowHelp"), Boolean))
        Me.DockSite2.TabStop = False
        '
        'DockSite8
        '
        Me.DockSite8.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite8.Controls.Add(Me.Bar1)
        resources.ApplyResources(Me.DockSite8, "DockSite8")
        Me.DockSite8.Name = "DockSite8"
        Me.HelpProvider1.SetShowHelp(Me.DockSite8, CType(resources.GetObject("DockSite8.ShowHelp"), Boolean))
        Me.DockSite8.TabStop = False
        '
        'Bar1
        '
        resources.ApplyResources(Me.Bar1, "Bar1")
        Me.Bar1.AccessibleRole = System.Windows.Forms.AccessibleRole.StatusBar
        Me.Bar1.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.Bar1.CanCustomize = False
        Me.Bar1.DockSide = DevComponents.DotNetBar.eDockSide.Bottom
        Me.Bar1.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.ResizeHandle
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer7, Me.LabelItem2, Me.ItemContainer4})
        Me.Bar1.Name = "Bar1"
        Me.Bar1.PaddingTop = 3
        Me.Bar1.RoundCorners = False
        Me.HelpProvider1.SetShowHelp(Me.Bar1, CType(resources.GetObject("Bar1.ShowHelp"), Boolean))
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.Bar1.TabStop = False
        Me.Bar1.Tag = "0"
        '
        'ItemContainer7
        '
        Me.ItemContainer7.BackgroundStyle.Class = "          "
        Me.ItemContainer7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer7.Name = "ItemContainer7"
        Me.ItemContainer7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lbl_USBlink, Me.USBprogbar, Me.lblfirmware, Me.lbl_mictype})
        '
        'USBprogbar
        '
        Me.USBprogbar.BackStyle.Class = "          "
        Me.USBprogbar.BackStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.USBprogbar.BackStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USBprogbar.BackStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.USBprogbar.BackStyle.TextColor = System.Drawing.SystemColors.ControlText
        Me.USBprogbar.ChunkGradientAngle = 0.0!
        Me.USBprogbar.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.USBprogbar.Name = "USBprogbar"
        Me.USBprogbar.RecentlyUsed = False
        resources.ApplyResources(Me.USBprogbar, "USBprogbar")
        Me.USBprogbar.Width = 100
        '
        'lblfirmware
        '
        Me.lblfirmware.BeginGroup = True
        Me.lblfirmware.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfirmware.Name = "lblfirmware"
        Me.lblfirmware.PaddingLeft = 5
        Me.lblfirmware.PaddingRight = 5
        resources.ApplyResources(Me.lblfirmware, "lblfirmware")
        Me.lblfirmware.TextAlignment = System.Drawing.StringAlignment.Center
        Me.lblfirmware.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.lblfirmware.Width = 125
        '
        'lbl_mictype
        '
        Me.lbl_mictype.BeginGroup = True
        Me.lbl_mictype.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_mictype.Name = "lbl_mictype"
        Me.lbl_mictype.PaddingLeft = 5
        Me.lbl_mictype.PaddingRight = 5
        resources.ApplyResources(Me.lbl_mictype, "lbl_mictype")
        Me.lbl_mictype.TextAlignment = System.Drawing.StringAlignment.Center
        Me.lbl_mictype.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.lbl_mictype.Width = 100
        '
        'LabelItem2
        '
        Me.LabelItem2.Name = "LabelItem2"
        Me.LabelItem2.Stretch = True
        '
        'ItemContainer4
        '
        Me.ItemContainer4.BackgroundStyle.Class = "Office2007StatusBarBackground2"
        Me.ItemContainer4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer4.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        Me.ItemContainer4.HorizontalItemAlignment = DevComponents.DotNetBar.eHorizontalItemsAlignment.Right
        Me.ItemContainer4.Name = "ItemContainer4"
        Me.ItemContainer4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SysPWstat, Me.LabelItem1, Me.lbl_language})
        '
        'SysPWstat
        '
        Me.SysPWstat.BeginGroup = True
        Me.SysPWstat.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SysPWstat.Name = "SysPWstat"
        Me.SysPWstat.PaddingLeft = 5
        Me.SysPWstat.PaddingRight = 5
        resources.ApplyResources(Me.SysPWstat, "SysPWstat")
        Me.SysPWstat.TextAlignment = System.Drawing.StringAlignment.Center
        Me.SysPWstat.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.SysPWstat.Width = 70
        '
        'LabelItem1
        '
        Me.LabelItem1.BeginGroup = True
        Me.LabelItem1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.PaddingLeft = 5
        Me.LabelItem1.PaddingRight = 5
        Me.LabelItem1.Stretch = True
        resources.ApplyResources(Me.LabelItem1, "LabelItem1")
        Me.LabelItem1.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelItem1.TextLineAlignment = System.Drawing.StringAlignment.Near
        '
        'lbl_language
        '
        Me.lbl_language.BeginGroup = True
        Me.lbl_language.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_language.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.lbl_language.Name = "lbl_language"
        Me.lbl_language.PaddingLeft = 5
        Me.lbl_language.PaddingRight = 5
        Me.lbl_language.Stretch = True
        resources.ApplyResources(Me.lbl_language, "lbl_language")
        Me.lbl_language.TextAlignment = System.Drawing.StringAlignment.Far
        Me.lbl_language.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.lbl_language.Width = 250
        '
        'DockSite5
        '
        Me.DockSite5.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        resources.ApplyResources(Me.DockSite5, "DockSite5")
        Me.DockSite5.Name = "DockSite5"
        Me.HelpProvider1.SetShowHelp(Me.DockSite5, CType(resources.GetObject("DockSite5.ShowHelp"), Boolean))
        Me.DockSite5.TabStop = False
        '
        'DockSite6
        '
        Me.DockSite6.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        resources.ApplyResources(Me.DockSite6, "DockSite6")
        Me.DockSite6.Name = "DockSite6"
        Me.HelpProvider1.SetShowHelp(Me.DockSite6, CType(resources.GetObject("DockSite6.ShowHelp"), Boolean))
        Me.DockSite6.TabStop = False
        '
        'DockSite7
        '
        Me.DockSite7.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        resources.ApplyResources(Me.DockSite7, "DockSite7")
        Me.DockSite7.Name = "DockSite7"
        Me.HelpProvider1.SetShowHelp(Me.DockSite7, CType(resources.GetObject("DockSite7.ShowHelp"), Boolean))
        Me.DockSite7.TabStop = False
        '
        'DockSite3
        '
        Me.DockSite3.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        resources.ApplyResources(Me.DockSite3, "DockSite3")
        Me.DockSite3.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer()
        Me.DockSite3.Name = "DockSite3"
        Me.HelpProvider1.SetShowHelp(Me.DockSite3, CType(resources.GetObject("DockSite3.ShowHelp"), Boolean))
        Me.DockSite3.TabStop = False
        '
        'BalloonTip1
        '
        Me.BalloonTip1.AntiAlias = True
        Me.BalloonTip1.CaptionImage = CType(resources.GetObject("BalloonTip1.CaptionImage"), System.Drawing.Image)
        Me.BalloonTip1.DefaultBalloonWidth = 1024
        Me.BalloonTip1.InitialDelay = 1000
        Me.BalloonTip1.ShowCloseButton = False
        '
        'AppCommandTheme
        '
        Me.AppCommandTheme.Name = "AppCommandTheme"
        resources.ApplyResources(Me.ComboItem28, "ComboItem28")
        resources.ApplyResources(Me.ComboItem29, "ComboItem29")
        resources.ApplyResources(Me.ComboItem30, "ComboItem30")
        resources.ApplyResources(Me.ComboItem31, "ComboItem31")
        resources.ApplyResources(Me.ComboItem32, "ComboItem32")
        resources.ApplyResources(Me.ComboItem33, "ComboItem33")
        resources.ApplyResources(Me.ComboItem34, "ComboItem34")
        resources.ApplyResources(Me.ComboItem35, "ComboItem35")
        resources.ApplyResources(Me.ComboItem36, "ComboItem36")
        resources.ApplyResources(Me.ComboItem37, "ComboItem37")
        resources.ApplyResources(Me.ComboItem38, "ComboItem38")
        resources.ApplyResources(Me.ComboItem39, "ComboItem39")
        '
        'DotNetBarManager1
        '
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.F1)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlC)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlA)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlV)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlX)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlZ)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlY)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Del)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Ins)
        Me.DotNetBarManager1.BottomDockSite = Me.DockSite4
        Me.DotNetBarManager1.FillDockSite = Me.DockSite9
        Me.DotNetBarManager1.LeftDockSite = Me.DockSite1
        Me.DotNetBarManager1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.DotNetBarManager1.ParentForm = Me
        Me.DotNetBarManager1.RightDockSite = Me.DockSite2
        Me.DotNetBarManager1.ShowFullMenusOnHover = False
        Me.DotNetBarManager1.ShowResetButton = True
        Me.DotNetBarManager1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.DotNetBarManager1.ToolbarBottomDockSite = Me.DockSite8
        Me.DotNetBarManager1.ToolbarLeftDockSite = Me.DockSite5
        Me.DotNetBarManager1.ToolbarRightDockSite = Me.DockSite6
        Me.DotNetBarManager1.ToolbarTopDockSite = Me.DockSite7
        Me.DotNetBarManager1.TopDockSite = Me.DockSite3
        '
        'DockSite9
        '
        Me.DockSite9.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite9.Controls.Add(Me.MainBar)
        resources.ApplyResources(Me.DockSite9, "DockSite9")
        Me.DockSite9.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer(New DevComponents.DotNetBar.DocumentBaseContainer() {New DevComponents.DotNetBar.DocumentBarContainer(Me.MainBar, 730, 536)}, DevComponents.DotNetBar.eOrientation.Horizontal)
        Me.DockSite9.Name = "DockSite9"
        Me.HelpProvider1.SetShowHelp(Me.DockSite9, CType(resources.GetObject("DockSite9.ShowHelp"), Boolean))
        Me.DockSite9.TabStop = False
        '
        'MainBar
        '
        resources.ApplyResources(Me.MainBar, "MainBar")
        Me.MainBar.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.MainBar.AlwaysDisplayDockTab = True
        Me.MainBar.CanCustomize = False
        Me.MainBar.CanDockBottom = False
        Me.MainBar.CanDockDocument = True
        Me.MainBar.CanDockLeft = False
        Me.MainBar.CanDockRight = False
        Me.MainBar.CanDockTop = False
        Me.MainBar.CanHide = True
        Me.MainBar.CanUndock = False
        Me.MainBar.DisplayMoreItemsOnMenu = True
        Me.MainBar.DockTabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Bottom
        Me.MainBar.DockTabCloseButtonVisible = True
        Me.MainBar.LayoutType = DevComponents.DotNetBar.eLayoutType.DockContainer
        Me.MainBar.Name = "MainBar"
        Me.HelpProvider1.SetShowHelp(Me.MainBar, CType(resources.GetObject("MainBar.ShowHelp"), Boolean))
        Me.MainBar.Stretch = True
        Me.MainBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.MainBar.TabNavigation = True
        Me.MainBar.TabStop = False
        '
        'DockContainerItem15
        '
        Me.DockContainerItem15.Name = "DockContainerItem15"
        resources.ApplyResources(Me.DockContainerItem15, "DockContainerItem15")
        '
        'DCI5
        '
        Me.DCI5.Name = "DCI5"
        resources.ApplyResources(Me.DCI5, "DCI5")
        '
        'DockContainerItem5
        '
        Me.DockContainerItem5.Name = "DockContainerItem5"
        resources.ApplyResources(Me.DockContainerItem5, "DockContainerItem5")
        Me.DockContainerItem5.Visible = False
        '
        'DockContainerItem3
        '
        Me.DockContainerItem3.Name = "DockContainerItem3"
        resources.ApplyResources(Me.DockContainerItem3, "DockContainerItem3")
        '
        'HelpProvider1
        '
        resources.ApplyResources(Me.HelpProvider1, "HelpProvider1")
        '
        'ComboBoxEx1
        '
        Me.ComboBoxEx1.DisplayMember = "Text"
        Me.ComboBoxEx1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx1.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxEx1, "ComboBoxEx1")
        Me.ComboBoxEx1.Name = "ComboBoxEx1"
        Me.HelpProvider1.SetShowHelp(Me.ComboBoxEx1, CType(resources.GetObject("ComboBoxEx1.ShowHelp"), Boolean))
        '
        'tabStrip1
        '
        Me.tabStrip1.AutoSelectAttachedControl = True
        Me.tabStrip1.CanReorderTabs = True
        Me.tabStrip1.CloseButtonOnTabsVisible = True
        Me.tabStrip1.CloseButtonPosition = DevComponents.DotNetBar.eTabCloseButtonPosition.Right
        Me.tabStrip1.CloseButtonVisible = False
        resources.ApplyResources(Me.tabStrip1, "tabStrip1")
        Me.tabStrip1.MdiForm = Me
        Me.tabStrip1.MdiTabbedDocuments = True
        Me.tabStrip1.Name = "tabStrip1"
        Me.tabStrip1.SelectedTab = Nothing
        Me.tabStrip1.SelectedTabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetShowHelp(Me.tabStrip1, CType(resources.GetObject("tabStrip1.ShowHelp"), Boolean))
        Me.tabStrip1.Style = DevComponents.DotNetBar.eTabStripStyle.VS2005Dock
        Me.tabStrip1.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Bottom
        Me.tabStrip1.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        '
        'ButtonItem52
        '
        Me.ButtonItem52.AutoExpandOnClick = True
        Me.ButtonItem52.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem52.Icon = CType(resources.GetObject("ButtonItem52.Icon"), System.Drawing.Icon)
        Me.ButtonItem52.Image = My.Resources.Resources._001_50
        Me.ButtonItem52.Name = "ButtonItem52"
        Me.ButtonItem52.PopupSide = DevComponents.DotNetBar.ePopupSide.Bottom
        Me.ButtonItem52.Stretch = True
        Me.ButtonItem52.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem54, Me.ButtonItem61, Me.ButtonItem68, Me.ButtonItem69, Me.ButtonItem70, Me.ButtonItem71, Me.ButtonItem72, Me.ButtonItem73, Me.ButtonItem74, Me.ButtonItem75, Me.ButtonItem76, Me.ButtonItem77, Me.ButtonItem78})
        resources.ApplyResources(Me.ButtonItem52, "ButtonItem52")
        '
        'ButtonItem54
        '
        Me.ButtonItem54.Name = "ButtonItem54"
        resources.ApplyResources(Me.ButtonItem54, "ButtonItem54")
        '
        'ButtonItem61
        '
        Me.ButtonItem61.BeginGroup = True
        Me.ButtonItem61.Name = "ButtonItem61"
        resources.ApplyResources(Me.ButtonItem61, "ButtonItem61")
        '
        'ButtonItem68
        '
        Me.ButtonItem68.Name = "ButtonItem68"
        resources.ApplyResources(Me.ButtonItem68, "ButtonItem68")
        Me.ButtonItem68.Visible = False
        '
        'ButtonItem69
        '
        Me.ButtonItem69.Name = "ButtonItem69"
        resources.ApplyResources(Me.ButtonItem69, "ButtonItem69")
        Me.ButtonItem69.Visible = False
        '
        'ButtonItem70
        '
        Me.ButtonItem70.Name = "ButtonItem70"
        resources.ApplyResources(Me.ButtonItem70, "ButtonItem70")
        Me.ButtonItem70.Visible = False
        '
        'ButtonItem71
        '
        Me.ButtonItem71.Name = "ButtonItem71"
        resources.ApplyResources(Me.ButtonItem71, "ButtonItem71")
        Me.ButtonItem71.Visible = False
        '
        'ButtonItem72
        '
        Me.ButtonItem72.Name = "ButtonItem72"
        resources.ApplyResources(Me.ButtonItem72, "ButtonItem72")
        Me.ButtonItem72.Visible = False
        '
        'ButtonItem73
        '
        Me.ButtonItem73.Name = "ButtonItem73"
        resources.ApplyResources(Me.ButtonItem73, "ButtonItem73")
        Me.ButtonItem73.Visible = False
        '
        'ButtonItem74
        '
        Me.ButtonItem74.Name = "ButtonItem74"
        resources.ApplyResources(Me.ButtonItem74, "ButtonItem74")
        Me.ButtonItem74.Visible = False
        '
        'ButtonItem75
        '
        Me.ButtonItem75.Name = "ButtonItem75"
        resources.ApplyResources(Me.ButtonItem75, "ButtonItem75")
        Me.ButtonItem75.Visible = False
        '
        'ButtonItem76
        '
        Me.ButtonItem76.Name = "ButtonItem76"
        resources.ApplyResources(Me.ButtonItem76, "ButtonItem76")
        Me.ButtonItem76.Visible = False
        '
        'ButtonItem77
        '
        Me.ButtonItem77.Name = "ButtonItem77"
        resources.ApplyResources(Me.ButtonItem77, "ButtonItem77")
        Me.ButtonItem77.Visible = False
        '
        'ButtonItem78
        '
        Me.ButtonItem78.Name = "ButtonItem78"
        resources.ApplyResources(Me.ButtonItem78, "ButtonItem78")
        Me.ButtonItem78.Visible = False
        '
        'ButtonItem80
        '
        Me.ButtonItem80.AutoExpandOnClick = True
        Me.ButtonItem80.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem80.Icon = CType(resources.GetObject("ButtonItem80.Icon"), System.Drawing.Icon)
        Me.ButtonItem80.Image = My.Resources.Resources._001_50
        Me.ButtonItem80.Name = "ButtonItem80"
        Me.ButtonItem80.PopupSide = DevComponents.DotNetBar.ePopupSide.Bottom
        Me.ButtonItem80.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem81, Me.ButtonItem82, Me.ButtonItem83, Me.ButtonItem84, Me.ButtonItem85, Me.ButtonItem86, Me.ButtonItem87, Me.ButtonItem88, Me.ButtonItem89, Me.ButtonItem91, Me.ButtonItem92, Me.ButtonItem93, Me.ButtonItem94})
        resources.ApplyResources(Me.ButtonItem80, "ButtonItem80")
        '
        'ButtonItem81
        '
        Me.ButtonItem81.Name = "ButtonItem81"
        resources.ApplyResources(Me.ButtonItem81, "ButtonItem81")
        '
        'ButtonItem82
        '
        Me.ButtonItem82.BeginGroup = True
        Me.ButtonItem82.Checked = True
        Me.ButtonItem82.Name = "ButtonItem82"
        resources.ApplyResources(Me.ButtonItem82, "ButtonItem82")
        '
        'ButtonItem83
        '
        Me.ButtonItem83.Name = "ButtonItem83"
        resources.ApplyResources(Me.ButtonItem83, "ButtonItem83")
        Me.ButtonItem83.Visible = False
        '
        'ButtonItem84
        '
        Me.ButtonItem84.Name = "ButtonItem84"
        resources.ApplyResources(Me.ButtonItem84, "ButtonItem84")
        Me.ButtonItem84.Visible = False
        '
        'ButtonItem85
        '
        Me.ButtonItem85.Name = "ButtonItem85"
        resources.ApplyResources(Me.ButtonItem85, "ButtonItem85")
        Me.ButtonItem85.Visible = False
        '
        'ButtonItem86
        '
        Me.ButtonItem86.Name = "ButtonItem86"
        resources.ApplyResources(Me.ButtonItem86, "ButtonItem86")
        Me.ButtonItem86.Visible = False
        '
        'ButtonItem87
        '
        Me.ButtonItem87.Name = "ButtonItem87"
        resources.ApplyResources(Me.ButtonItem87, "ButtonItem87")
        Me.ButtonItem87.Visible = False
        '
        'ButtonItem88
        '
        Me.ButtonItem88.Name = "ButtonItem88"
        resources.ApplyResources(Me.ButtonItem88, "ButtonItem88")
        Me.ButtonItem88.Visible = False
        '
        'ButtonItem89
        '
        Me.ButtonItem89.Name = "ButtonItem89"
        resources.ApplyResources(Me.ButtonItem89, "ButtonItem89")
        Me.ButtonItem89.Visible = False
        '
        'ButtonItem91
        '
        Me.ButtonItem91.Name = "ButtonItem91"
        resources.ApplyResources(Me.ButtonItem91, "ButtonItem91")
        Me.ButtonItem91.Visible = False
        '
        'ButtonItem92
        '
        Me.ButtonItem92.Name = "ButtonItem92"
        resources.ApplyResources(Me.ButtonItem92, "ButtonItem92")
        Me.ButtonItem92.Visible = False
        '
        'ButtonItem93
        '
        Me.ButtonItem93.Name = "ButtonItem93"
        resources.ApplyResources(Me.ButtonItem93, "ButtonItem93")
        Me.ButtonItem93.Visible = False
        '
        'ButtonItem94
        '
        Me.ButtonItem94.Name = "ButtonItem94"
        resources.ApplyResources(Me.ButtonItem94, "ButtonItem94")
        Me.ButtonItem94.Visible = False
        '
        'ButtonItem47
        '
        Me.ButtonItem47.AutoExpandOnClick = True
        Me.ButtonItem47.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem47.Icon = CType(resources.GetObject("ButtonItem47.Icon"), System.Drawing.Icon)
        Me.ButtonItem47.Image = My.Resources.Resources._001_45
        Me.ButtonItem47.Name = "ButtonItem47"
        Me.ButtonItem47.PopupSide = DevComponents.DotNetBar.ePopupSide.Bottom
        Me.ButtonItem47.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem50, Me.ButtonItem51, Me.ButtonItem95, Me.ButtonItem96, Me.ColorPickerDropDown3})
        resources.ApplyResources(Me.ButtonItem47, "ButtonItem47")
        '
        'ButtonItem50
        '
        Me.ButtonItem50.Name = "ButtonItem50"
        resources.ApplyResources(Me.ButtonItem50, "ButtonItem50")
        '
        'ButtonItem51
        '
        Me.ButtonItem51.Name = "ButtonItem51"
        resources.ApplyResources(Me.ButtonItem51, "ButtonItem51")
        '
        'ButtonItem95
        '
        Me.ButtonItem95.Name = "ButtonItem95"
        resources.ApplyResources(Me.ButtonItem95, "ButtonItem95")
        '
        'ButtonItem96
        '
        Me.ButtonItem96.Name = "ButtonItem96"
        resources.ApplyResources(Me.ButtonItem96, "ButtonItem96")
        '
        'ColorPickerDropDown3
        '
        Me.ColorPickerDropDown3.BeginGroup = True
        Me.ColorPickerDropDown3.Name = "ColorPickerDropDown3"
        resources.ApplyResources(Me.ColorPickerDropDown3, "ColorPickerDropDown3")
        '
        'ButtonItem98
        '
        Me.ButtonItem98.AutoExpandOnClick = True
        Me.ButtonItem98.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem98.Icon = CType(resources.GetObject("ButtonItem98.Icon"), System.Drawing.Icon)
        Me.ButtonItem98.Name = "ButtonItem98"
        Me.ButtonItem98.PopupSide = DevComponents.DotNetBar.ePopupSide.Bottom
        Me.ButtonItem98.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CheckBoxItem3, Me.CheckBoxItem4, Me.CheckBoxItem5})
        resources.ApplyResources(Me.ButtonItem98, "ButtonItem98")
        '
        'CheckBoxItem3
        '
        Me.CheckBoxItem3.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxItem3.Name = "CheckBoxItem3"
        resources.ApplyResources(Me.CheckBoxItem3, "CheckBoxItem3")
        '
        'CheckBoxItem4
        '
        Me.CheckBoxItem4.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxItem4.Checked = True
        Me.CheckBoxItem4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxItem4.Name = "CheckBoxItem4"
        resources.ApplyResources(Me.CheckBoxItem4, "CheckBoxItem4")
        '
        'CheckBoxItem5
        '
        Me.CheckBoxItem5.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxItem5.Name = "CheckBoxItem5"
        resources.ApplyResources(Me.CheckBoxItem5, "CheckBoxItem5")
        '
        'ButtonItem99
        '
        Me.ButtonItem99.AutoExpandOnClick = True
        Me.ButtonItem99.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem99.Icon = CType(resources.GetObject("ButtonItem99.Icon"), System.Drawing.Icon)
        Me.ButtonItem99.Name = "ButtonItem99"
        Me.ButtonItem99.PopupSide = DevComponents.DotNetBar.ePopupSide.Bottom
        Me.ButtonItem99.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CheckBoxItem6, Me.CheckBoxItem7, Me.CheckBoxItem8})
        resources.ApplyResources(Me.ButtonItem99, "ButtonItem99")
        '
        'CheckBoxItem6
        '
        Me.CheckBoxItem6.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxItem6.Name = "CheckBoxItem6"
        resources.ApplyResources(Me.CheckBoxItem6, "CheckBoxItem6")
        '
        'CheckBoxItem7
        '
        Me.CheckBoxItem7.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxItem7.Checked = True
        Me.CheckBoxItem7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxItem7.Name = "CheckBoxItem7"
        resources.ApplyResources(Me.CheckBoxItem7, "CheckBoxItem7")
        '
        'CheckBoxItem8
        '
        Me.CheckBoxItem8.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxItem8.Name = "CheckBoxItem8"
        resources.ApplyResources(Me.CheckBoxItem8, "CheckBoxItem8")
        '
        'ButtonItem97
        '
        Me.ButtonItem97.BeginGroup = True
        Me.ButtonItem97.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem97.Icon = CType(resources.GetObject("ButtonItem97.Icon"), System.Drawing.Icon)
        Me.ButtonItem97.Image = My.Resources.Resources._001_39
        Me.ButtonItem97.Name = "ButtonItem97"
        Me.ButtonItem97.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItem97, "ButtonItem97")
        '
        'BubbleButton15
        '
        Me.BubbleButton15.Image = My.Resources.Resources.wizard
        Me.BubbleButton15.ImageLarge = My.Resources.Resources.wizard
        Me.BubbleButton15.Name = "BubbleButton15"
        resources.ApplyResources(Me.BubbleButton15, "BubbleButton15")
        '
        'BubbleButton16
        '
        Me.BubbleButton16.Image = My.Resources.Resources.Home_32
        Me.BubbleButton16.ImageLarge = CType(resources.GetObject("BubbleButton16.ImageLarge"), System.Drawing.Image)
        Me.BubbleButton16.Name = "BubbleButton16"
        '
        'ControlContainerItem8
        '
        Me.ControlContainerItem8.AllowItemResize = False
        Me.ControlContainerItem8.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem8.Name = "ControlContainerItem8"
        '
        'BubbleButton18
        '
        Me.BubbleButton18.Image = CType(resources.GetObject("BubbleButton18.Image"), System.Drawing.Image)
        Me.BubbleButton18.ImageLarge = CType(resources.GetObject("BubbleButton18.ImageLarge"), System.Drawing.Image)
        Me.BubbleButton18.Name = "BubbleButton18"
        resources.ApplyResources(Me.BubbleButton18, "BubbleButton18")
        '
        'BubbleButton19
        '
        Me.BubbleButton19.Image = CType(resources.GetObject("BubbleButton19.Image"), System.Drawing.Image)
        Me.BubbleButton19.ImageLarge = CType(resources.GetObject("BubbleButton19.ImageLarge"), System.Drawing.Image)
        Me.BubbleButton19.Name = "BubbleButton19"
        resources.ApplyResources(Me.BubbleButton19, "BubbleButton19")
        '
        'BubbleButton20
        '
        Me.BubbleButton20.Image = CType(resources.GetObject("BubbleButton20.Image"), System.Drawing.Image)
        Me.BubbleButton20.ImageLarge = CType(resources.GetObject("BubbleButton20.ImageLarge"), System.Drawing.Image)
        Me.BubbleButton20.Name = "BubbleButton20"
        '
        'BubbleButton21
        '
        Me.BubbleButton21.Image = CType(resources.GetObject("BubbleButton21.Image"), System.Drawing.Image)
        Me.BubbleButton21.ImageLarge = CType(resources.GetObject("BubbleButton21.ImageLarge"), System.Drawing.Image)
        Me.BubbleButton21.Name = "BubbleButton21"
        '
        'BubbleButton22
        '
        Me.BubbleButton22.Image = CType(resources.GetObject("BubbleButton22.Image"), System.Drawing.Image)
        Me.BubbleButton22.ImageLarge = CType(resources.GetObject("BubbleButton22.ImageLarge"), System.Drawing.Image)
        Me.BubbleButton22.Name = "BubbleButton22"
        '
        'BubbleButton23
        '
        Me.BubbleButton23.Image = CType(resources.GetObject("BubbleButton23.Image"), System.Drawing.Image)
        Me.BubbleButton23.ImageLarge = CType(resources.GetObject("BubbleButton23.ImageLarge"), System.Drawing.Image)
        Me.BubbleButton23.Name = "BubbleButton23"
        '
        'BubbleButton24
        '
        Me.BubbleButton24.Image = CType(resources.GetObject("BubbleButton24.Image"), System.Drawing.Image)
        Me.BubbleButton24.ImageLarge = CType(resources.GetObject("BubbleButton24.ImageLarge"), System.Drawing.Image)
        Me.BubbleButton24.Name = "BubbleButton24"
        '
        'BubbleButton25
        '
        Me.BubbleButton25.Image = CType(resources.GetObject("BubbleButton25.Image"), System.Drawing.Image)
        Me.BubbleButton25.ImageLarge = CType(resources.GetObject("BubbleButton25.ImageLarge"), System.Drawing.Image)
        Me.BubbleButton25.Name = "BubbleButton25"
        '
        'BubbleButton26
        '
        Me.BubbleButton26.Image = CType(resources.GetObject("BubbleButton26.Image"), System.Drawing.Image)
        Me.BubbleButton26.ImageLarge = CType(resources.GetObject("BubbleButton26.ImageLarge"), System.Drawing.Image)
        Me.BubbleButton26.Name = "BubbleButton26"
        '
        'ImageList3
        '
        Me.ImageList3.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        resources.ApplyResources(Me.ImageList3, "ImageList3")
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        '
        'DockContainerItem2
        '
        Me.DockContainerItem2.Name = "DockContainerItem2"
        resources.ApplyResources(Me.DockContainerItem2, "DockContainerItem2")
        '
        'DockContainerItem4
        '
        Me.DockContainerItem4.Name = "DockContainerItem4"
        resources.ApplyResources(Me.DockContainerItem4, "DockContainerItem4")
        '
        'DockContainerItem6
        '
        Me.DockContainerItem6.Name = "DockContainerItem6"
        resources.ApplyResources(Me.DockContainerItem6, "DockContainerItem6")
        '
        'DockContainerItem7
        '
        Me.DockContainerItem7.Name = "DockContainerItem7"
        resources.ApplyResources(Me.DockContainerItem7, "DockContainerItem7")
        '
        'DockContainerItem8
        '
        Me.DockContainerItem8.Name = "DockContainerItem8"
        resources.ApplyResources(Me.DockContainerItem8, "DockContainerItem8")
        '
        'tmrDYNAMIC
        '
        Me.tmrDYNAMIC.Enabled = True
        Me.tmrDYNAMIC.Interval = 500
        '
        'DockContainerItem9
        '
        Me.DockContainerItem9.Name = "DockContainerItem9"
        resources.ApplyResources(Me.DockContainerItem9, "DockContainerItem9")
        Me.DockContainerItem9.Visible = False
        '
        'DockContainerItem10
        '
        Me.DockContainerItem10.Name = "DockContainerItem10"
        resources.ApplyResources(Me.DockContainerItem10, "DockContainerItem10")
        '
        'DockContainerItem11
        '
        Me.DockContainerItem11.Name = "DockContainerItem11"
        resources.ApplyResources(Me.DockContainerItem11, "DockContainerItem11")
        '
        'DockContainerItem12
        '
        Me.DockContainerItem12.Name = "DockContainerItem12"
        resources.ApplyResources(Me.DockContainerItem12, "DockContainerItem12")
        '
        'DockContainerItem13
        '
        Me.DockContainerItem13.Name = "DockContainerItem13"
        resources.ApplyResources(Me.DockContainerItem13, "DockContainerItem13")
        '
        'DockContainerItem14
        '
        Me.DockContainerItem14.Name = "DockContainerItem14"
        resources.ApplyResources(Me.DockContainerItem14, "DockContainerItem14")
        '
        'ItemContainer9
        '
        Me.ItemContainer9.BackgroundStyle.Class = "          "
        Me.ItemContainer9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer9.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer9.Name = "ItemContainer9"
        Me.ItemContainer9.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem19, Me.ButtonItem33})
        Me.ItemContainer9.VerticalItemAlignment = DevComponents.DotNetBar.eVerticalItemsAlignment.Middle
        '
        'ButtonItem19
        '
        Me.ButtonItem19.AutoExpandOnClick = True
        Me.ButtonItem19.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem19.Image = My.Resources.Resources._001_50
        Me.ButtonItem19.Name = "ButtonItem19"
        Me.ButtonItem19.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem20, Me.ButtonItem21, Me.ButtonItem22, Me.ButtonItem23, Me.ButtonItem24, Me.ButtonItem25, Me.ButtonItem26, Me.ButtonItem27, Me.ButtonItem28, Me.ButtonItem29, Me.ButtonItem30, Me.ButtonItem31, Me.ButtonItem32})
        resources.ApplyResources(Me.ButtonItem19, "ButtonItem19")
        '
        'ButtonItem20
        '
        Me.ButtonItem20.Name = "ButtonItem20"
        resources.ApplyResources(Me.ButtonItem20, "ButtonItem20")
        '
        'ButtonItem21
        '
        Me.ButtonItem21.BeginGroup = True
        Me.ButtonItem21.Name = "ButtonItem21"
        resources.ApplyResources(Me.ButtonItem21, "ButtonItem21")
        '
        'ButtonItem22
        '
        Me.ButtonItem22.Name = "ButtonItem22"
        resources.ApplyResources(Me.ButtonItem22, "ButtonItem22")
        Me.ButtonItem22.Visible = False
        '
        'ButtonItem23
        '
        Me.ButtonItem23.Name = "ButtonItem23"
        resources.ApplyResources(Me.ButtonItem23, "ButtonItem23")
        Me.ButtonItem23.Visible = False
        '
        'ButtonItem24
        '
        Me.ButtonItem24.Name = "ButtonItem24"
        resources.ApplyResources(Me.ButtonItem24, "ButtonItem24")
        Me.ButtonItem24.Visible = False
        '
        'ButtonItem25
        '
        Me.ButtonItem25.Name = "ButtonItem25"
        resources.ApplyResources(Me.ButtonItem25, "ButtonItem25")
        Me.ButtonItem25.Visible = False
        '
        'ButtonItem26
        '
        Me.ButtonItem26.Name = "ButtonItem26"
        resources.ApplyResources(Me.ButtonItem26, "ButtonItem26")
        Me.ButtonItem26.Visible = False
        '
        'ButtonItem27
        '
        Me.ButtonItem27.Name = "ButtonItem27"
        resources.ApplyResources(Me.ButtonItem27, "ButtonItem27")
        Me.ButtonItem27.Visible = False
        '
        'ButtonItem28
        '
        Me.ButtonItem28.Name = "ButtonItem28"
        resources.ApplyResources(Me.ButtonItem28, "ButtonItem28")
        Me.ButtonItem28.Visible = False
        '
        'ButtonItem29
        '
        Me.ButtonItem29.Name = "ButtonItem29"
        resources.ApplyResources(Me.ButtonItem29, "ButtonItem29")
        Me.ButtonItem29.Visible = False
        '
        'ButtonItem30
        '
        Me.ButtonItem30.Name = "ButtonItem30"
        resources.ApplyResources(Me.ButtonItem30, "ButtonItem30")
        Me.ButtonItem30.Visible = False
        '
        'ButtonItem31
        '
        Me.ButtonItem31.Name = "ButtonItem31"
        resources.ApplyResources(Me.ButtonItem31, "ButtonItem31")
        Me.ButtonItem31.Visible = False
        '
        'ButtonItem32
        '
        Me.ButtonItem32.Name = "ButtonItem32"
        resources.ApplyResources(Me.ButtonItem32, "ButtonItem32")
        Me.ButtonItem32.Visible = False
        '
        'ButtonItem33
        '
        Me.ButtonItem33.AutoExpandOnClick = True
        Me.ButtonItem33.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem33.Image = My.Resources.Resources._001_50
        Me.ButtonItem33.Name = "ButtonItem33"
        Me.ButtonItem33.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem34, Me.ButtonItem35, Me.ButtonItem36, Me.ButtonItem37, Me.ButtonItem38, Me.ButtonItem39, Me.ButtonItem40, Me.ButtonItem41, Me.ButtonItem42, Me.ButtonItem43, Me.ButtonItem44, Me.ButtonItem45, Me.ButtonItem46})
        resources.ApplyResources(Me.ButtonItem33, "ButtonItem33")
        '
        'ButtonItem34
        '
        Me.ButtonItem34.Name = "ButtonItem34"
        resources.ApplyResources(Me.ButtonItem34, "ButtonItem34")
        '
        'ButtonItem35
        '
        Me.ButtonItem35.BeginGroup = True
        Me.ButtonItem35.Checked = True
        Me.ButtonItem35.Name = "ButtonItem35"
        resources.ApplyResources(Me.ButtonItem35, "ButtonItem35")
        '
        'ButtonItem36
        '
        Me.ButtonItem36.Name = "ButtonItem36"
        resources.ApplyResources(Me.ButtonItem36, "ButtonItem36")
        Me.ButtonItem36.Visible = False
        '
        'ButtonItem37
        '
        Me.ButtonItem37.Name = "ButtonItem37"
        resources.ApplyResources(Me.ButtonItem37, "ButtonItem37")
        Me.ButtonItem37.Visible = False
        '
        'ButtonItem38
        '
        Me.ButtonItem38.Name = "ButtonItem38"
        resources.ApplyResources(Me.ButtonItem38, "ButtonItem38")
        Me.ButtonItem38.Visible = False
        '
        'ButtonItem39
        '
        Me.ButtonItem39.Name = "ButtonItem39"
        resources.ApplyResources(Me.ButtonItem39, "ButtonItem39")
        Me.ButtonItem39.Visible = False
        '
        'ButtonItem40
        '
        Me.ButtonItem40.Name = "ButtonItem40"
        resources.ApplyResources(Me.ButtonItem40, "ButtonItem40")
        Me.ButtonItem40.Visible = False
        '
        'ButtonItem41
        '
        Me.ButtonItem41.Name = "ButtonItem41"
        resources.ApplyResources(Me.ButtonItem41, "ButtonItem41")
        Me.ButtonItem41.Visible = False
        '
        'ButtonItem42
        '
        Me.ButtonItem42.Name = "ButtonItem42"
        resources.ApplyResources(Me.ButtonItem42, "ButtonItem42")
        Me.ButtonItem42.Visible = False
        '
        'ButtonItem43
        '
        Me.ButtonItem43.Name = "ButtonItem43"
        resources.ApplyResources(Me.ButtonItem43, "ButtonItem43")
        Me.ButtonItem43.Visible = False
        '
        'ButtonItem44
        '
        Me.ButtonItem44.Name = "ButtonItem44"
        resources.ApplyResources(Me.ButtonItem44, "ButtonItem44")
        Me.ButtonItem44.Visible = False
        '
        'ButtonItem45
        '
        Me.ButtonItem45.Name = "ButtonItem45"
        resources.ApplyResources(Me.ButtonItem45, "ButtonItem45")
        Me.ButtonItem45.Visible = False
        '
        'ButtonItem46
        '
        Me.ButtonItem46.Name = "ButtonItem46"
        resources.ApplyResources(Me.ButtonItem46, "ButtonItem46")
        Me.ButtonItem46.Visible = False
        '
        'DockContainerItem16
        '
        Me.DockContainerItem16.Name = "DockContainerItem16"
        resources.ApplyResources(Me.DockContainerItem16, "DockContainerItem16")
        '
        'DockContainerItem17
        '
        Me.DockContainerItem17.Name = "DockContainerItem17"
        resources.ApplyResources(Me.DockContainerItem17, "DockContainerItem17")
        '
        'DockContainerItem18
        '
        Me.DockContainerItem18.Name = "DockContainerItem18"
        resources.ApplyResources(Me.DockContainerItem18, "DockContainerItem18")
        '
        'DockContainerItem19
        '
        Me.DockContainerItem19.Name = "DockContainerItem19"
        resources.ApplyResources(Me.DockContainerItem19, "DockContainerItem19")
        '
        'DockContainerItem20
        '
        Me.DockContainerItem20.Name = "DockContainerItem20"
        resources.ApplyResources(Me.DockContainerItem20, "DockContainerItem20")
        '
        'DockContainerItem21
        '
        Me.DockContainerItem21.Name = "DockContainerItem21"
        resources.ApplyResources(Me.DockContainerItem21, "DockContainerItem21")
        '
        'DockContainerItem22
        '
        Me.DockContainerItem22.Name = "DockContainerItem22"
        resources.ApplyResources(Me.DockContainerItem22, "DockContainerItem22")
        '
        'DockContainerItem23
        '
        Me.DockContainerItem23.Name = "DockContainerItem23"
        resources.ApplyResources(Me.DockContainerItem23, "DockContainerItem23")
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerColorTint = System.Drawing.Color.Black
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Blue
        '
        'frm_main
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DockSite9)
        Me.Controls.Add(Me.tabStrip1)
        Me.Controls.Add(Me.DockSite2)
        Me.Controls.Add(Me.DockSite1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.DockSite3)
        Me.Controls.Add(Me.DockSite4)
        Me.Controls.Add(Me.DockSite5)
        Me.Controls.Add(Me.DockSite6)
        Me.Controls.Add(Me.DockSite7)
        Me.Controls.Add(Me.DockSite8)
        Me.HelpButton = True
        Me.HelpProvider1.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.IsMdiContainer = True
        Me.Name = "frm_main"
        Me.HelpProvider1.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.TabControlPanel7.ResumeLayout(False)
        Me.TabControlPanel7.PerformLayout()
        Me.TabControlPanel23.ResumeLayout(False)
        Me.TabControlPanel23.PerformLayout()
        CType(Me.IntIp_SPKNOW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel12.ResumeLayout(False)
        Me.TabControlPanel12.PerformLayout()
        Me.TabControlPanel15.ResumeLayout(False)
        CType(Me.BubbleBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonControl1.ResumeLayout(False)
        Me.RibbonControl1.PerformLayout()
        Me.RibbonPanel1.ResumeLayout(False)
        Me.RibbonPanel4.ResumeLayout(False)
        Me.RibbonPanel3.ResumeLayout(False)
        Me.RibbonPanel2.ResumeLayout(False)
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar2.ResumeLayout(False)
        Me.PanelDockContainer1.ResumeLayout(False)
        Me.NavigationPanePanel2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockSite2.ResumeLayout(False)
        Me.DockSite8.ResumeLayout(False)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockSite9.ResumeLayout(False)
        CType(Me.MainBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
