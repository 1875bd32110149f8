Partial Public Class frm_main
  Inherits DevComponents.DotNetBar.Office2007RibbonForm
  Implements Innovasys.Windows.Forms.DynamicHelp.IDynamicHelpContext


#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeMenusAndToolbars()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main))

        '
        'TabControlPanel12
        '
        Me.TabControlPanel12.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel12.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel12.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel12.Style.GradientAngle = 90
        '
        'LabelX24
        '
        resources.ApplyResources(Me.LabelX24, "LabelX24")
        Me.LabelX24.BackgroundStyle.Class = "          "
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelX24.Name = "LabelX24"
        Me.HelpProvider1.SetShowHelp(Me.LabelX24, CType(resources.GetObject("LabelX24.ShowHelp"), Boolean))
        Me.LabelX24.WordWrap = True
        '
        'TabControlPanel15
        '
        Me.TabControlPanel15.Controls.Add(Me.LVfaults)
        resources.ApplyResources(Me.TabControlPanel15, "TabControlPanel15")
        Me.TabControlPanel15.Name = "TabControlPanel15"
        Me.HelpProvider1.SetShowHelp(Me.TabControlPanel15, CType(resources.GetObject("TabControlPanel15.ShowHelp"), Boolean))
        Me.TabControlPanel15.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel15.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel15.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel15.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel15.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel15.Style.GradientAngle = 90
        '
        'LVfaults
        '
        resources.ApplyResources(Me.LVfaults, "LVfaults")
        Me.LVfaults.Border.Class = "ListViewBorder"
        Me.LVfaults.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LVfaults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader21, Me.ColumnHeader22})
        Me.LVfaults.Name = "LVfaults"
        Me.HelpProvider1.SetShowHelp(Me.LVfaults, CType(resources.GetObject("LVfaults.ShowHelp"), Boolean))
        Me.LVfaults.SmallImageList = Me.ImageList1
        Me.LVfaults.UseCompatibleStateImageBehavior = False
        Me.LVfaults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader21
        '
        resources.ApplyResources(Me.ColumnHeader21, "ColumnHeader21")
        '
        'ColumnHeader22
        '
        resources.ApplyResources(Me.ColumnHeader22, "ColumnHeader22")
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        resources.ApplyResources(Me.NewToolStripMenuItem, "NewToolStripMenuItem")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        resources.ApplyResources(Me.LoadToolStripMenuItem, "LoadToolStripMenuItem")
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        resources.ApplyResources(Me.SaveToolStripMenuItem, "SaveToolStripMenuItem")
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        resources.ApplyResources(Me.SaveAsToolStripMenuItem, "SaveAsToolStripMenuItem")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        resources.ApplyResources(Me.ViewToolStripMenuItem, "ViewToolStripMenuItem")
        '
        'ProjectExplorerToolStripMenuItem
        '
        Me.ProjectExplorerToolStripMenuItem.Name = "ProjectExplorerToolStripMenuItem"
        resources.ApplyResources(Me.ProjectExplorerToolStripMenuItem, "ProjectExplorerToolStripMenuItem")
        '
        'ReadWriteToolStripMenuItem
        '
        Me.ReadWriteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReadAllDataToolStripMenuItem, Me.WriteAllDataToolStripMenuItem})
        Me.ReadWriteToolStripMenuItem.Name = "ReadWriteToolStripMenuItem"
        resources.ApplyResources(Me.ReadWriteToolStripMenuItem, "ReadWriteToolStripMenuItem")
        '
        'ReadAllDataToolStripMenuItem
        '
        resources.ApplyResources(Me.ReadAllDataToolStripMenuItem, "ReadAllDataToolStripMenuItem")
        Me.ReadAllDataToolStripMenuItem.Name = "ReadAllDataToolStripMenuItem"
        '
        'WriteAllDataToolStripMenuItem
        '
        resources.ApplyResources(Me.WriteAllDataToolStripMenuItem, "WriteAllDataToolStripMenuItem")
        Me.WriteAllDataToolStripMenuItem.Name = "WriteAllDataToolStripMenuItem"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        resources.ApplyResources(Me.ToolsToolStripMenuItem, "ToolsToolStripMenuItem")
        '
        'AutoBackupToolStripMenuItem
        '
        Me.AutoBackupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlwaysToolStripMenuItem, Me.PromptToolStripMenuItem, Me.NeverToolStripMenuItem})
        Me.AutoBackupToolStripMenuItem.Name = "AutoBackupToolStripMenuItem"
        resources.ApplyResources(Me.AutoBackupToolStripMenuItem, "AutoBackupToolStripMenuItem")
        '
        'AlwaysToolStripMenuItem
        '
        Me.AlwaysToolStripMenuItem.Name = "AlwaysToolStripMenuItem"
        resources.ApplyResources(Me.AlwaysToolStripMenuItem, "AlwaysToolStripMenuItem")
        '
        'PromptToolStripMenuItem
        '
        Me.PromptToolStripMenuItem.Name = "PromptToolStripMenuItem"
        resources.ApplyResources(Me.PromptToolStripMenuItem, "PromptToolStripMenuItem")
        '
        'NeverToolStripMenuItem
        '
        resources.ApplyResources(Me.NeverToolStripMenuItem, "NeverToolStripMenuItem")
        Me.NeverToolStripMenuItem.Name = "NeverToolStripMenuItem"
        '
        'AutoReadToolStripMenuItem
        '
        Me.AutoReadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlwaysToolStripMenuItem1, Me.PromptToolStripMenuItem1, Me.NeverToolStripMenuItem1})
        Me.AutoReadToolStripMenuItem.Name = "AutoReadToolStripMenuItem"
        resources.ApplyResources(Me.AutoReadToolStripMenuItem, "AutoReadToolStripMenuItem")
        '
        'AlwaysToolStripMenuItem1
        '
        Me.AlwaysToolStripMenuItem1.Name = "AlwaysToolStripMenuItem1"
        resources.ApplyResources(Me.AlwaysToolStripMenuItem1, "AlwaysToolStripMenuItem1")
        '
        'PromptToolStripMenuItem1
        '
        Me.PromptToolStripMenuItem1.Name = "PromptToolStripMenuItem1"
        resources.ApplyResources(Me.PromptToolStripMenuItem1, "PromptToolStripMenuItem1")
        '
        'NeverToolStripMenuItem1
        '
        resources.ApplyResources(Me.NeverToolStripMenuItem1, "NeverToolStripMenuItem1")
        Me.NeverToolStripMenuItem1.Name = "NeverToolStripMenuItem1"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.MarqueeAnimationSpeed = 50
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        resources.ApplyResources(Me.ToolStripProgressBar1, "ToolStripProgressBar1")
        Me.ToolStripProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        Me.HelpProvider1.SetShowHelp(Me.Label17, CType(resources.GetObject("Label17.ShowHelp"), Boolean))
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        Me.HelpProvider1.SetShowHelp(Me.Label18, CType(resources.GetObject("Label18.ShowHelp"), Boolean))
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        Me.HelpProvider1.SetShowHelp(Me.Label19, CType(resources.GetObject("Label19.ShowHelp"), Boolean))
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        Me.HelpProvider1.SetShowHelp(Me.Label20, CType(resources.GetObject("Label20.ShowHelp"), Boolean))
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        Me.HelpProvider1.SetShowHelp(Me.Label21, CType(resources.GetObject("Label21.ShowHelp"), Boolean))
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        Me.HelpProvider1.SetShowHelp(Me.Label22, CType(resources.GetObject("Label22.ShowHelp"), Boolean))
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        Me.HelpProvider1.SetShowHelp(Me.Label23, CType(resources.GetObject("Label23.ShowHelp"), Boolean))
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        Me.HelpProvider1.SetShowHelp(Me.Label24, CType(resources.GetObject("Label24.ShowHelp"), Boolean))
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        Me.HelpProvider1.SetShowHelp(Me.Label25, CType(resources.GetObject("Label25.ShowHelp"), Boolean))
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        Me.HelpProvider1.SetShowHelp(Me.Label26, CType(resources.GetObject("Label26.ShowHelp"), Boolean))
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        Me.HelpProvider1.SetShowHelp(Me.Label27, CType(resources.GetObject("Label27.ShowHelp"), Boolean))
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        Me.HelpProvider1.SetShowHelp(Me.Label28, CType(resources.GetObject("Label28.ShowHelp"), Boolean))
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        Me.HelpProvider1.SetShowHelp(Me.Label29, CType(resources.GetObject("Label29.ShowHelp"), Boolean))
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        Me.HelpProvider1.SetShowHelp(Me.Label30, CType(resources.GetObject("Label30.ShowHelp"), Boolean))
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        Me.HelpProvider1.SetShowHelp(Me.Label31, CType(resources.GetObject("Label31.ShowHelp"), Boolean))
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        Me.HelpProvider1.SetShowHelp(Me.Label32, CType(resources.GetObject("Label32.ShowHelp"), Boolean))
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        Me.HelpProvider1.SetShowHelp(Me.Label15, CType(resources.GetObject("Label15.ShowHelp"), Boolean))
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        Me.HelpProvider1.SetShowHelp(Me.Label16, CType(resources.GetObject("Label16.ShowHelp"), Boolean))
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        Me.HelpProvider1.SetShowHelp(Me.Label13, CType(resources.GetObject("Label13.ShowHelp"), Boolean))
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        Me.HelpProvider1.SetShowHelp(Me.Label14, CType(resources.GetObject("Label14.ShowHelp"), Boolean))
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        Me.HelpProvider1.SetShowHelp(Me.Label12, CType(resources.GetObject("Label12.ShowHelp"), Boolean))
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        Me.HelpProvider1.SetShowHelp(Me.Label10, CType(resources.GetObject("Label10.ShowHelp"), Boolean))
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        Me.HelpProvider1.SetShowHelp(Me.Label7, CType(resources.GetObject("Label7.ShowHelp"), Boolean))
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        Me.HelpProvider1.SetShowHelp(Me.Label8, CType(resources.GetObject("Label8.ShowHelp"), Boolean))
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        Me.HelpProvider1.SetShowHelp(Me.Label5, CType(resources.GetObject("Label5.ShowHelp"), Boolean))
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        Me.HelpProvider1.SetShowHelp(Me.Label6, CType(resources.GetObject("Label6.ShowHelp"), Boolean))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.HelpProvider1.SetShowHelp(Me.Label2, CType(resources.GetObject("Label2.ShowHelp"), Boolean))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        '
        'tmr_USB
        '
        Me.tmr_USB.Enabled = True
        Me.tmr_USB.Interval = 3000
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripButton5.Name = "ToolStripButton5"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Name = "ToolStripButton6"
        resources.ApplyResources(Me.ToolStripButton6, "ToolStripButton6")
        '
        'Fileinfo
        '
        resources.ApplyResources(Me.Fileinfo, "Fileinfo")
        Me.Fileinfo.BackColor = System.Drawing.Color.Transparent
        Me.Fileinfo.BackgroundStyle.Class = "          "
        Me.Fileinfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Fileinfo.Name = "Fileinfo"
        Me.HelpProvider1.SetShowHelp(Me.Fileinfo, CType(resources.GetObject("Fileinfo.ShowHelp"), Boolean))
        '
        'ComboItem5
        '
        resources.ApplyResources(Me.ComboItem5, "ComboItem5")
        '
        'ComboItem6
        '
        resources.ApplyResources(Me.ComboItem6, "ComboItem6")
        '
        'ComboItem7
        '
        resources.ApplyResources(Me.ComboItem7, "ComboItem7")
        '
        'ComboItem8
        '
        resources.ApplyResources(Me.ComboItem8, "ComboItem8")
        '
        'ComboItem9
        '
        resources.ApplyResources(Me.ComboItem9, "ComboItem9")
        '
        'ComboItem10
        '
        resources.ApplyResources(Me.ComboItem10, "ComboItem10")
        '
        'ComboItem11
        '
        resources.ApplyResources(Me.ComboItem11, "ComboItem11")
        '
        'BubbleBar1
        '
        Me.BubbleBar1.Alignment = DevComponents.DotNetBar.eBubbleButtonAlignment.Bottom
        Me.BubbleBar1.AntiAlias = True
        Me.BubbleBar1.BackColor = System.Drawing.Color.Transparent
        Me.BubbleBar1.BackgroundStyle.BackColor = System.Drawing.Color.Transparent
        Me.BubbleBar1.BackgroundStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.BubbleBar1.BackgroundStyle.Class = "          "
        Me.BubbleBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BubbleBar1.ButtonBackAreaStyle.BackColor = System.Drawing.Color.Transparent
        Me.BubbleBar1.ButtonBackAreaStyle.BackColor2 = System.Drawing.Color.Transparent
        Me.BubbleBar1.ButtonBackAreaStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.BubbleBar1.ButtonBackAreaStyle.BorderBottomWidth = 1
        Me.BubbleBar1.ButtonBackAreaStyle.BorderColor = System.Drawing.Color.Transparent
        Me.BubbleBar1.ButtonBackAreaStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.BubbleBar1.ButtonBackAreaStyle.BorderLeftWidth = 1
        Me.BubbleBar1.ButtonBackAreaStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.BubbleBar1.ButtonBackAreaStyle.BorderRightWidth = 1
        Me.BubbleBar1.ButtonBackAreaStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.BubbleBar1.ButtonBackAreaStyle.BorderTopWidth = 1
        Me.BubbleBar1.ButtonBackAreaStyle.Class = "          "
        Me.BubbleBar1.ButtonBackAreaStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.BubbleBar1.ButtonBackAreaStyle.PaddingBottom = 3
        Me.BubbleBar1.ButtonBackAreaStyle.PaddingLeft = 3
        Me.BubbleBar1.ButtonBackAreaStyle.PaddingRight = 3
        Me.BubbleBar1.ButtonBackAreaStyle.PaddingTop = 3
        Me.BubbleBar1.ImageSizeNormal = New System.Drawing.Size(24, 24)
        Me.BubbleBar1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        resources.ApplyResources(Me.BubbleBar1, "BubbleBar1")
        Me.BubbleBar1.MouseOverTabColors.BorderColor = System.Drawing.SystemColors.Highlight
        Me.BubbleBar1.Name = "BubbleBar1"
        Me.BubbleBar1.SelectedTab = Me.BubbleBarTab1
        Me.BubbleBar1.SelectedTabColors.BorderColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetShowHelp(Me.BubbleBar1, CType(resources.GetObject("BubbleBar1.ShowHelp"), Boolean))
        Me.BubbleBar1.Tabs.Add(Me.BubbleBarTab1)
        Me.BubbleBar1.TabsVisible = False
        Me.BubbleBar1.TooltipFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BubbleBarTab1
        '
        Me.BubbleBarTab1.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.BubbleBarTab1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.BubbleBarTab1.Buttons.AddRange(New DevComponents.DotNetBar.BubbleButton() {Me.BubbleButton1, Me.BubbleButton2, Me.BubbleButton3, Me.BubbleButton4, Me.BubbleButton5})
        Me.BubbleBarTab1.DarkBorderColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.BubbleBarTab1.LightBorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BubbleBarTab1.Name = "BubbleBarTab1"
        Me.BubbleBarTab1.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Blue
        resources.ApplyResources(Me.BubbleBarTab1, "BubbleBarTab1")
        Me.BubbleBarTab1.TextColor = System.Drawing.Color.Black
        '
        'BubbleButton1
        '
        Me.BubbleButton1.Image = My.Resources.Resources._001_01
        Me.BubbleButton1.ImageLarge = My.Resources.Resources._001_01
        Me.BubbleButton1.Name = "BubbleButton1"
        '
        'BubbleButton2
        '
        Me.BubbleButton2.Image = My.Resources.Resources._001_43
        Me.BubbleButton2.ImageLarge = My.Resources.Resources._001_43
        Me.BubbleButton2.Name = "BubbleButton2"
        '
        'BubbleButton3
        '
        Me.BubbleButton3.Image = My.Resources.Resources._001_45
        Me.BubbleButton3.ImageLarge = My.Resources.Resources._001_45
        Me.BubbleButton3.Name = "BubbleButton3"
        '
        'BubbleButton4
        '
        Me.BubbleButton4.Image = My.Resources.Resources._001_39
        Me.BubbleButton4.ImageLarge = My.Resources.Resources._001_39
        Me.BubbleButton4.Name = "BubbleButton4"
        '
        'BubbleButton5
        '
        Me.BubbleButton5.Image = My.Resources.Resources._001_30
        Me.BubbleButton5.ImageLarge = My.Resources.Resources._001_30
        Me.BubbleButton5.Name = "BubbleButton5"
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTooltip1.DelayTooltipHideDuration = 500
        Me.SuperTooltip1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperTooltip1.TooltipDuration = 0
        '
        'QBut_disconnect
        '
        Me.QBut_disconnect.Icon = CType(resources.GetObject("QBut_disconnect.Icon"), System.Drawing.Icon)
        Me.QBut_disconnect.Image = My.Resources.Resources._001_02
        Me.QBut_disconnect.Name = "QBut_disconnect"
        Me.SuperTooltip1.SetSuperTooltip(Me.QBut_disconnect, New DevComponents.DotNetBar.SuperTooltipInfo(resources.GetString("QBut_disconnect.SuperTooltip"), resources.GetString("QBut_disconnect.SuperTooltip1"), resources.GetString("QBut_disconnect.SuperTooltip2"), My.Resources.Resources._001_02, Nothing, CType(resources.GetObject("QBut_disconnect.SuperTooltip3"), DevComponents.DotNetBar.eTooltipColor)))
        resources.ApplyResources(Me.QBut_disconnect, "QBut_disconnect")
        '
        'ButtonItem8
        '
        Me.ButtonItem8.Image = My.Resources.Resources._001_40
        Me.ButtonItem8.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.SuperTooltip1.SetSuperTooltip(Me.ButtonItem8, New DevComponents.DotNetBar.SuperTooltipInfo(resources.GetString("ButtonItem8.SuperTooltip"), resources.GetString("ButtonItem8.SuperTooltip1"), resources.GetString("ButtonItem8.SuperTooltip2"), My.Resources.Resources.Buddy_Chat_32, Nothing, CType(resources.GetObject("ButtonItem8.SuperTooltip3"), DevComponents.DotNetBar.eTooltipColor)))
        resources.ApplyResources(Me.ButtonItem8, "ButtonItem8")
        '
        'lbl_USBlink
        '
        Me.lbl_USBlink.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_USBlink.Name = "lbl_USBlink"
        Me.lbl_USBlink.PaddingLeft = 5
        Me.lbl_USBlink.PaddingRight = 5
        resources.ApplyResources(Me.lbl_USBlink, "lbl_USBlink")
        Me.lbl_USBlink.TextAlignment = System.Drawing.StringAlignment.Center
        Me.lbl_USBlink.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.lbl_USBlink.Width = 100
        '
        'QBut_new
        '
        Me.QBut_new.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.QBut_new.Image = My.Resources.Resources._001_01
        Me.QBut_new.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.QBut_new.Name = "QBut_new"
        Me.QBut_new.SubItemsExpandWidth = 14
        Me.SuperTooltip1.SetSuperTooltip(Me.QBut_new, New DevComponents.DotNetBar.SuperTooltipInfo(resources.GetString("QBut_new.SuperTooltip"), resources.GetString("QBut_new.SuperTooltip1"), resources.GetString("QBut_new.SuperTooltip2"), My.Resources.Resources._001_01, My.Resources.Resources._14, CType(resources.GetObject("QBut_new.SuperTooltip3"), DevComponents.DotNetBar.eTooltipColor)))
        resources.ApplyResources(Me.QBut_new, "QBut_new")
        '
        'But_office2007blue
        '
        Me.But_office2007blue.Name = "But_office2007blue"
        Me.SuperTooltip1.SetSuperTooltip(Me.But_office2007blue, New DevComponents.DotNetBar.SuperTooltipInfo(resources.GetString("But_office2007blue.SuperTooltip"), resources.GetString("But_office2007blue.SuperTooltip1"), resources.GetString("But_office2007blue.SuperTooltip2"), CType(resources.GetObject("But_office2007blue.SuperTooltip3"), System.Drawing.Image), Nothing, CType(resources.GetObject("But_office2007blue.SuperTooltip4"), DevComponents.DotNetBar.eTooltipColor)))
        resources.ApplyResources(Me.But_office2007blue, "But_office2007blue")
        '
        'But_office2007black
        '
        Me.But_office2007black.Name = "But_office2007black"
        Me.SuperTooltip1.SetSuperTooltip(Me.But_office2007black, New DevComponents.DotNetBar.SuperTooltipInfo(resources.GetString("But_office2007black.SuperTooltip"), resources.GetString("But_office2007black.SuperTooltip1"), resources.GetString("But_office2007black.SuperTooltip2"), CType(resources.GetObject("But_office2007black.SuperTooltip3"), System.Drawing.Image), Nothing, CType(resources.GetObject("But_office2007black.SuperTooltip4"), DevComponents.DotNetBar.eTooltipColor)))
        resources.ApplyResources(Me.But_office2007black, "But_office2007black")
        '
        'But_office2007silver
        '
        Me.But_office2007silver.Name = "But_office2007silver"
        Me.SuperTooltip1.SetSuperTooltip(Me.But_office2007silver, New DevComponents.DotNetBar.SuperTooltipInfo(resources.GetString("But_office2007silver.SuperTooltip"), resources.GetString("But_office2007silver.SuperTooltip1"), resources.GetString("But_office2007silver.SuperTooltip2"), CType(resources.GetObject("But_office2007silver.SuperTooltip3"), System.Drawing.Image), Nothing, CType(resources.GetObject("But_office2007silver.SuperTooltip4"), DevComponents.DotNetBar.eTooltipColor)))
        resources.ApplyResources(Me.But_office2007silver, "But_office2007silver")
        '
        'But_office2007vistaglass
        '
        Me.But_office2007vistaglass.Name = "But_office2007vistaglass"
        Me.SuperTooltip1.SetSuperTooltip(Me.But_office2007vistaglass, New DevComponents.DotNetBar.SuperTooltipInfo(resources.GetString("But_office2007vistaglass.SuperTooltip"), resources.GetString("But_office2007vistaglass.SuperTooltip1"), resources.GetString("But_office2007vistaglass.SuperTooltip2"), CType(resources.GetObject("But_office2007vistaglass.SuperTooltip3"), System.Drawing.Image), Nothing, CType(resources.GetObject("But_office2007vistaglass.SuperTooltip4"), DevComponents.DotNetBar.eTooltipColor)))
        resources.ApplyResources(Me.But_office2007vistaglass, "But_office2007vistaglass")
        '
        'But_office2010silver
        '
        Me.But_office2010silver.Name = "But_office2010silver"
        Me.SuperTooltip1.SetSuperTooltip(Me.But_office2010silver, New DevComponents.DotNetBar.SuperTooltipInfo(resources.GetString("But_office2010silver.SuperTooltip"), resources.GetString("But_office2010silver.SuperTooltip1"), resources.GetString("But_office2010silver.SuperTooltip2"), CType(resources.GetObject("But_office2010silver.SuperTooltip3"), System.Drawing.Image), Nothing, CType(resources.GetObject("But_office2010silver.SuperTooltip4"), DevComponents.DotNetBar.eTooltipColor)))
        resources.ApplyResources(Me.But_office2010silver, "But_office2010silver")
        '
        'But_Windows7blue
        '
        Me.But_Windows7blue.Name = "But_Windows7blue"
        Me.SuperTooltip1.SetSuperTooltip(Me.But_Windows7blue, New DevComponents.DotNetBar.SuperTooltipInfo(resources.GetString("But_Windows7blue.SuperTooltip"), resources.GetString("But_Windows7blue.SuperTooltip1"), resources.GetString("But_Windows7blue.SuperTooltip2"), CType(resources.GetObject("But_Windows7blue.SuperTooltip3"), System.Drawing.Image), Nothing, CType(resources.GetObject("But_Windows7blue.SuperTooltip4"), DevComponents.DotNetBar.eTooltipColor)))
        resources.ApplyResources(Me.But_Windows7blue, "But_Windows7blue")
        '
        'ControlContainerItem1
        '
        Me.ControlContainerItem1.AllowItemResize = False
        Me.ControlContainerItem1.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem1.Name = "ControlContainerItem1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'Button17
        '
        resources.ApplyResources(Me.Button17, "Button17")
        Me.Button17.Name = "Button17"
        Me.HelpProvider1.SetShowHelp(Me.Button17, CType(resources.GetObject("Button17.ShowHelp"), Boolean))
        Me.Button17.TabStop = False
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        resources.ApplyResources(Me.Button18, "Button18")
        Me.Button18.Name = "Button18"
        Me.HelpProvider1.SetShowHelp(Me.Button18, CType(resources.GetObject("Button18.ShowHelp"), Boolean))
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        resources.ApplyResources(Me.Button19, "Button19")
        Me.Button19.Name = "Button19"
        Me.HelpProvider1.SetShowHelp(Me.Button19, CType(resources.GetObject("Button19.ShowHelp"), Boolean))
        Me.Button19.TabStop = False
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        resources.ApplyResources(Me.Button20, "Button20")
        Me.Button20.Name = "Button20"
        Me.HelpProvider1.SetShowHelp(Me.Button20, CType(resources.GetObject("Button20.ShowHelp"), Boolean))
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        resources.ApplyResources(Me.Button21, "Button21")
        Me.Button21.Name = "Button21"
        Me.HelpProvider1.SetShowHelp(Me.Button21, CType(resources.GetObject("Button21.ShowHelp"), Boolean))
        Me.Button21.TabStop = False
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        resources.ApplyResources(Me.Button22, "Button22")
        Me.Button22.Name = "Button22"
        Me.HelpProvider1.SetShowHelp(Me.Button22, CType(resources.GetObject("Button22.ShowHelp"), Boolean))
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        resources.ApplyResources(Me.Button23, "Button23")
        Me.Button23.Name = "Button23"
        Me.HelpProvider1.SetShowHelp(Me.Button23, CType(resources.GetObject("Button23.ShowHelp"), Boolean))
        Me.Button23.TabStop = False
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        resources.ApplyResources(Me.Button24, "Button24")
        Me.Button24.Name = "Button24"
        Me.HelpProvider1.SetShowHelp(Me.Button24, CType(resources.GetObject("Button24.ShowHelp"), Boolean))
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        resources.ApplyResources(Me.Button25, "Button25")
        Me.Button25.Name = "Button25"
        Me.HelpProvider1.SetShowHelp(Me.Button25, CType(resources.GetObject("Button25.ShowHelp"), Boolean))
        Me.Button25.TabStop = False
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        resources.ApplyResources(Me.Button26, "Button26")
        Me.Button26.Name = "Button26"
        Me.HelpProvider1.SetShowHelp(Me.Button26, CType(resources.GetObject("Button26.ShowHelp"), Boolean))
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        resources.ApplyResources(Me.Button27, "Button27")
        Me.Button27.Name = "Button27"
        Me.HelpProvider1.SetShowHelp(Me.Button27, CType(resources.GetObject("Button27.ShowHelp"), Boolean))
        Me.Button27.TabStop = False
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        resources.ApplyResources(Me.Button28, "Button28")
        Me.Button28.Name = "Button28"
        Me.HelpProvider1.SetShowHelp(Me.Button28, CType(resources.GetObject("Button28.ShowHelp"), Boolean))
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        resources.ApplyResources(Me.Button29, "Button29")
        Me.Button29.Name = "Button29"
        Me.HelpProvider1.SetShowHelp(Me.Button29, CType(resources.GetObject("Button29.ShowHelp"), Boolean))
        Me.Button29.TabStop = False
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        resources.ApplyResources(Me.Button30, "Button30")
        Me.Button30.Name = "Button30"
        Me.HelpProvider1.SetShowHelp(Me.Button30, CType(resources.GetObject("Button30.ShowHelp"), Boolean))
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        resources.ApplyResources(Me.Button31, "Button31")
        Me.Button31.Name = "Button31"
        Me.HelpProvider1.SetShowHelp(Me.Button31, CType(resources.GetObject("Button31.ShowHelp"), Boolean))
        Me.Button31.TabStop = False
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        resources.ApplyResources(Me.Button32, "Button32")
        Me.Button32.Name = "Button32"
        Me.HelpProvider1.SetShowHelp(Me.Button32, CType(resources.GetObject("Button32.ShowHelp"), Boolean))
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button15
        '
        resources.ApplyResources(Me.Button15, "Button15")
        Me.Button15.Name = "Button15"
        Me.HelpProvider1.SetShowHelp(Me.Button15, CType(resources.GetObject("Button15.ShowHelp"), Boolean))
        Me.Button15.TabStop = False
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        resources.ApplyResources(Me.Button16, "Button16")
        Me.Button16.Name = "Button16"
        Me.HelpProvider1.SetShowHelp(Me.Button16, CType(resources.GetObject("Button16.ShowHelp"), Boolean))
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button13
        '
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.Name = "Button13"
        Me.HelpProvider1.SetShowHelp(Me.Button13, CType(resources.GetObject("Button13.ShowHelp"), Boolean))
        Me.Button13.TabStop = False
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        resources.ApplyResources(Me.Button14, "Button14")
        Me.Button14.Name = "Button14"
        Me.HelpProvider1.SetShowHelp(Me.Button14, CType(resources.GetObject("Button14.ShowHelp"), Boolean))
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button12
        '
        resources.ApplyResources(Me.Button12, "Button12")
        Me.Button12.Name = "Button12"
        Me.HelpProvider1.SetShowHelp(Me.Button12, CType(resources.GetObject("Button12.ShowHelp"), Boolean))
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button10
        '
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.Name = "Button10"
        Me.HelpProvider1.SetShowHelp(Me.Button10, CType(resources.GetObject("Button10.ShowHelp"), Boolean))
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.HelpProvider1.SetShowHelp(Me.Button7, CType(resources.GetObject("Button7.ShowHelp"), Boolean))
        Me.Button7.TabStop = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.HelpProvider1.SetShowHelp(Me.Button8, CType(resources.GetObject("Button8.ShowHelp"), Boolean))
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.HelpProvider1.SetShowHelp(Me.Button1, CType(resources.GetObject("Button1.ShowHelp"), Boolean))
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.HelpProvider1.SetShowHelp(Me.Button6, CType(resources.GetObject("Button6.ShowHelp"), Boolean))
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.HelpProvider1.SetShowHelp(Me.Button5, CType(resources.GetObject("Button5.ShowHelp"), Boolean))
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.HelpProvider1.SetShowHelp(Me.Button4, CType(resources.GetObject("Button4.ShowHelp"), Boolean))
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ColorPickerDropDown1
        '
        Me.ColorPickerDropDown1.GlobalItem = False
        Me.ColorPickerDropDown1.Name = "ColorPickerDropDown1"
        resources.ApplyResources(Me.ColorPickerDropDown1, "ColorPickerDropDown1")
        '
        'ButtonItem2
        '
        Me.ButtonItem2.Checked = True
        resources.ApplyResources(Me.ButtonItem2, "ButtonItem2")
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.OptionGroup = "style"
        '
        'ButtonItem3
        '
        resources.ApplyResources(Me.ButtonItem3, "ButtonItem3")
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.OptionGroup = "style"
        '
        'ButtonItem5
        '
        resources.ApplyResources(Me.ButtonItem5, "ButtonItem5")
        Me.ButtonItem5.Name = "ButtonItem5"
        '
        'ButtonItem6
        '
        resources.ApplyResources(Me.ButtonItem6, "ButtonItem6")
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.OptionGroup = "style"
        '
        'ColorPickerDropDown2
        '
        Me.ColorPickerDropDown2.BeginGroup = True
        Me.ColorPickerDropDown2.Name = "ColorPickerDropDown2"
        resources.ApplyResources(Me.ColorPickerDropDown2, "ColorPickerDropDown2")
        '
        'CheckBoxItem1
        '
        Me.CheckBoxItem1.Checked = True
        Me.CheckBoxItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxItem1.Name = "CheckBoxItem1"
        resources.ApplyResources(Me.CheckBoxItem1, "CheckBoxItem1")
        '
        'CheckBoxItem2
        '
        Me.CheckBoxItem2.Name = "CheckBoxItem2"
        resources.ApplyResources(Me.CheckBoxItem2, "CheckBoxItem2")
        '
        'bStyle2003
        '
        Me.bStyle2003.GlobalName = "bStyle2003"
        Me.bStyle2003.Name = "bStyle2003"
        resources.ApplyResources(Me.bStyle2003, "bStyle2003")
        '
        'bVS2005
        '
        Me.bVS2005.GlobalName = "bVS2005"
        Me.bVS2005.Name = "bVS2005"
        resources.ApplyResources(Me.bVS2005, "bVS2005")
        '
        'bStyleXP
        '
        Me.bStyleXP.GlobalName = "bStyleXP"
        Me.bStyleXP.Name = "bStyleXP"
        resources.ApplyResources(Me.bStyleXP, "bStyleXP")
        '
        'bStyle2007Blue
        '
        Me.bStyle2007Blue.GlobalName = "bStyle2007Blue"
        Me.bStyle2007Blue.Name = "bStyle2007Blue"
        resources.ApplyResources(Me.bStyle2007Blue, "bStyle2007Blue")
        '
        'buttonStyleOffice2007Blue
        '
        Me.buttonStyleOffice2007Blue.Checked = True
        resources.ApplyResources(Me.buttonStyleOffice2007Blue, "buttonStyleOffice2007Blue")
        Me.buttonStyleOffice2007Blue.Name = "buttonStyleOffice2007Blue"
        Me.buttonStyleOffice2007Blue.OptionGroup = "style"
        '
        'buttonStyleOffice2007Black
        '
        resources.ApplyResources(Me.buttonStyleOffice2007Black, "buttonStyleOffice2007Black")
        Me.buttonStyleOffice2007Black.Name = "buttonStyleOffice2007Black"
        Me.buttonStyleOffice2007Black.OptionGroup = "style"
        '
        'buttonStyleOffice2007Silver
        '
        resources.ApplyResources(Me.buttonStyleOffice2007Silver, "buttonStyleOffice2007Silver")
        Me.buttonStyleOffice2007Silver.Name = "buttonStyleOffice2007Silver"
        '
        'buttonVistaGlass
        '
        resources.ApplyResources(Me.buttonVistaGlass, "buttonVistaGlass")
        Me.buttonVistaGlass.Name = "buttonVistaGlass"
        Me.buttonVistaGlass.OptionGroup = "style"
        '
        'buttonStyleCustom2
        '
        Me.buttonStyleCustom2.BeginGroup = True
        Me.buttonStyleCustom2.Name = "buttonStyleCustom2"
        resources.ApplyResources(Me.buttonStyleCustom2, "buttonStyleCustom2")
        '
        'GalleryContainer1
        '
        Me.GalleryContainer1.BackgroundStyle.Class = "          "
        Me.GalleryContainer1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer1.EnableGalleryPopup = False
        Me.GalleryContainer1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer1.MinimumSize = New System.Drawing.Size(150, 200)
        Me.GalleryContainer1.MultiLine = False
        Me.GalleryContainer1.Name = "GalleryContainer1"
        Me.GalleryContainer1.PopupUsesStandardScrollbars = False
        '
        'GalleryContainer2
        '
        Me.GalleryContainer2.BackgroundStyle.Class = "          "
        Me.GalleryContainer2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer2.EnableGalleryPopup = False
        Me.GalleryContainer2.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer2.MinimumSize = New System.Drawing.Size(150, 200)
        Me.GalleryContainer2.MultiLine = False
        Me.GalleryContainer2.Name = "GalleryContainer2"
        Me.GalleryContainer2.PopupUsesStandardScrollbars = False
        '
        'ButtonItem4
        '
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.QBut_disconnect})
        resources.ApplyResources(Me.ButtonItem4, "ButtonItem4")
        '
        'ComboItem1
        '
        resources.ApplyResources(Me.ComboItem1, "ComboItem1")
        '
        'ComboItem2
        '
        resources.ApplyResources(Me.ComboItem2, "ComboItem2")
        '
        'ComboItem3
        '
        resources.ApplyResources(Me.ComboItem3, "ComboItem3")
        '
        'ComboItem4
        '
        resources.ApplyResources(Me.ComboItem4, "ComboItem4")
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 2000
        '
        'tmr_ribbon1
        '
        Me.tmr_ribbon1.Interval = 50
        '
        'ExitToolStripMenuItem1
        '
        resources.ApplyResources(Me.ExitToolStripMenuItem1, "ExitToolStripMenuItem1")
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        '
        'OpenHelpFileToolStripMenuItem
        '
        resources.ApplyResources(Me.OpenHelpFileToolStripMenuItem, "OpenHelpFileToolStripMenuItem")
        Me.OpenHelpFileToolStripMenuItem.Name = "OpenHelpFileToolStripMenuItem"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoToolTip = True
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UKEnglishToolStripMenuItem, Me.FRFranceToolStripMenuItem, Me.DEGermanToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripSplitButton1, "ToolStripSplitButton1")
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        '
        'UKEnglishToolStripMenuItem
        '
        Me.UKEnglishToolStripMenuItem.Name = "UKEnglishToolStripMenuItem"
        resources.ApplyResources(Me.UKEnglishToolStripMenuItem, "UKEnglishToolStripMenuItem")
        '
        'FRFranceToolStripMenuItem
        '
        Me.FRFranceToolStripMenuItem.Name = "FRFranceToolStripMenuItem"
        resources.ApplyResources(Me.FRFranceToolStripMenuItem, "FRFranceToolStripMenuItem")
        '
        'DEGermanToolStripMenuItem
        '
        Me.DEGermanToolStripMenuItem.Name = "DEGermanToolStripMenuItem"
        resources.ApplyResources(Me.DEGermanToolStripMenuItem, "DEGermanToolStripMenuItem")
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Name = "ColumnHeader1"
        resources.ApplyResources(Me.ColumnHeader1, "ColumnHeader1")
        Me.ColumnHeader1.Width.Absolute = 150
        '
        'ComboItem12
        '
        resources.ApplyResources(Me.ComboItem12, "ComboItem12")
        '
        'ComboItem13
        '
        resources.ApplyResources(Me.ComboItem13, "ComboItem13")
        '
        'ComboItem14
        '
        resources.ApplyResources(Me.ComboItem14, "ComboItem14")
        '
        'ComboItem15
        '
        resources.ApplyResources(Me.ComboItem15, "ComboItem15")
        '
        'ComboItem16
        '
        resources.ApplyResources(Me.ComboItem16, "ComboItem16")
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "001_06.png")
        Me.ImageList2.Images.SetKeyName(1, "001_05.png")
        Me.ImageList2.Images.SetKeyName(2, "001_15.png")
        Me.ImageList2.Images.SetKeyName(3, "001_17.png")
        Me.ImageList2.Images.SetKeyName(4, "001_18.png")
        Me.ImageList2.Images.SetKeyName(5, "001_19.png")
        '
        'tmr_progress
        '
        Me.tmr_progress.Enabled = True
        '
        'RibbonBar4
        '
        Me.RibbonBar4.AutoOverflowEnabled = True
        Me.RibbonBar4.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar4.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar4.BackgroundStyle.Class = ""
        Me.RibbonBar4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar4.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar4, "RibbonBar4")
        Me.RibbonBar4.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer5})
        Me.RibbonBar4.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar4.Name = "RibbonBar4"
        Me.HelpProvider1.SetShowHelp(Me.RibbonBar4, CType(resources.GetObject("RibbonBar4.ShowHelp"), Boolean))
        Me.RibbonBar4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBar4.TitleStyle.Class = ""
        Me.RibbonBar4.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar4.TitleStyleMouseOver.Class = ""
        Me.RibbonBar4.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar4.VerticalItemAlignment = DevComponents.DotNetBar.eVerticalItemsAlignment.Middle
        '
        'ItemContainer5
        '
        Me.ItemContainer5.BackgroundStyle.Class = "          "
        Me.ItemContainer5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer5.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer5.Name = "ItemContainer5"
        Me.ItemContainer5.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem49, Me.ButtonItem48})
        Me.ItemContainer5.VerticalItemAlignment = DevComponents.DotNetBar.eVerticalItemsAlignment.Middle
        '
        'ButtonItem49
        '
        Me.ButtonItem49.AutoExpandOnClick = True
        Me.ButtonItem49.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem49.Image = My.Resources.Resources._001_55
        Me.ButtonItem49.Name = "ButtonItem49"
        Me.ButtonItem49.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Lang_dflt, Me.Lang_en_GB, Me.Lang_fr_FR, Me.Lang_de_DE, Me.Lang_sv_SE, Me.Lang_nl_NL, Me.Lang_it_IT, Me.Lang_de_AT, Me.Lang_cs_CZ, Me.Lang_pl_PL, Me.Lang_sk_SK, Me.Lang_es_ES, Me.Lang_de_CH})
        resources.ApplyResources(Me.ButtonItem49, "ButtonItem49")
        '
        'Lang_dflt
        '
        Me.Lang_dflt.Name = "Lang_dflt"
        resources.ApplyResources(Me.Lang_dflt, "Lang_dflt")
        '
        'Lang_en_GB
        '
        Me.Lang_en_GB.BeginGroup = True
        Me.Lang_en_GB.Name = "Lang_en_GB"
        resources.ApplyResources(Me.Lang_en_GB, "Lang_en_GB")
        '
        'Lang_fr_FR
        '
        Me.Lang_fr_FR.Name = "Lang_fr_FR"
        resources.ApplyResources(Me.Lang_fr_FR, "Lang_fr_FR")
        Me.Lang_fr_FR.Visible = False
        '
        'Lang_de_DE
        '
        Me.Lang_de_DE.Name = "Lang_de_DE"
        resources.ApplyResources(Me.Lang_de_DE, "Lang_de_DE")
        Me.Lang_de_DE.Visible = False
        '
        'Lang_sv_SE
        '
        Me.Lang_sv_SE.Name = "Lang_sv_SE"
        resources.ApplyResources(Me.Lang_sv_SE, "Lang_sv_SE")
        Me.Lang_sv_SE.Visible = False
        '
        'Lang_nl_NL
        '
        Me.Lang_nl_NL.Name = "Lang_nl_NL"
        resources.ApplyResources(Me.Lang_nl_NL, "Lang_nl_NL")
        Me.Lang_nl_NL.Visible = False
        '
        'Lang_it_IT
        '
        Me.Lang_it_IT.Name = "Lang_it_IT"
        resources.ApplyResources(Me.Lang_it_IT, "Lang_it_IT")
        Me.Lang_it_IT.Visible = False
        '
        'Lang_de_AT
        '
        Me.Lang_de_AT.Name = "Lang_de_AT"
        resources.ApplyResources(Me.Lang_de_AT, "Lang_de_AT")
        Me.Lang_de_AT.Visible = False
        '
        'Lang_cs_CZ
        '
        Me.Lang_cs_CZ.Name = "Lang_cs_CZ"
        resources.ApplyResources(Me.Lang_cs_CZ, "Lang_cs_CZ")
        Me.Lang_cs_CZ.Visible = False
        '
        'Lang_pl_PL
        '
        Me.Lang_pl_PL.Name = "Lang_pl_PL"
        resources.ApplyResources(Me.Lang_pl_PL, "Lang_pl_PL")
        Me.Lang_pl_PL.Visible = False
        '
        'Lang_sk_SK
        '
        Me.Lang_sk_SK.Name = "Lang_sk_SK"
        resources.ApplyResources(Me.Lang_sk_SK, "Lang_sk_SK")
        Me.Lang_sk_SK.Visible = False
        '
        'Lang_es_ES
        '
        Me.Lang_es_ES.Name = "Lang_es_ES"
        resources.ApplyResources(Me.Lang_es_ES, "Lang_es_ES")
        Me.Lang_es_ES.Visible = False
        '
        'Lang_de_CH
        '
        Me.Lang_de_CH.Name = "Lang_de_CH"
        resources.ApplyResources(Me.Lang_de_CH, "Lang_de_CH")
        Me.Lang_de_CH.Visible = False
        '
        'ButtonItem48
        '
        Me.ButtonItem48.AutoExpandOnClick = True
        Me.ButtonItem48.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem48.Image = My.Resources.Resources._001_51
        Me.ButtonItem48.Name = "ButtonItem48"
        Me.ButtonItem48.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem53, Me.ButtonItem55, Me.ButtonItem56, Me.ButtonItem57, Me.ButtonItem58, Me.ButtonItem59, Me.ButtonItem60, Me.ButtonItem62, Me.ButtonItem63, Me.ButtonItem64, Me.ButtonItem65, Me.ButtonItem66, Me.ButtonItem67})
        resources.ApplyResources(Me.ButtonItem48, "ButtonItem48")
        '
        'ButtonItem53
        '
        Me.ButtonItem53.Name = "ButtonItem53"
        resources.ApplyResources(Me.ButtonItem53, "ButtonItem53")
        '
        'ButtonItem55
        '
        Me.ButtonItem55.BeginGroup = True
        Me.ButtonItem55.Checked = True
        Me.ButtonItem55.Name = "ButtonItem55"
        resources.ApplyResources(Me.ButtonItem55, "ButtonItem55")
        '
        'ButtonItem56
        '
        Me.ButtonItem56.Name = "ButtonItem56"
        resources.ApplyResources(Me.ButtonItem56, "ButtonItem56")
  End Sub

#End Region

End Class
