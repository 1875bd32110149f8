Partial Class frm_main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeRibbon()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main))
        'ButtonItem56
        Me.ButtonItem56.Visible = False
        'ButtonItem57
        Me.ButtonItem57.Name = "ButtonItem57"
        resources.ApplyResources(Me.ButtonItem57, "ButtonItem57")
        Me.ButtonItem57.Visible = False
        'ButtonItem58
        Me.ButtonItem58.Name = "ButtonItem58"
        resources.ApplyResources(Me.ButtonItem58, "ButtonItem58")
        Me.ButtonItem58.Visible = False
        'ButtonItem59
        Me.ButtonItem59.Name = "ButtonItem59"
        resources.ApplyResources(Me.ButtonItem59, "ButtonItem59")
        Me.ButtonItem59.Visible = False
        'ButtonItem60
        Me.ButtonItem60.Name = "ButtonItem60"
        resources.ApplyResources(Me.ButtonItem60, "ButtonItem60")
        Me.ButtonItem60.Visible = False
        'ButtonItem62
        Me.ButtonItem62.Name = "ButtonItem62"
        resources.ApplyResources(Me.ButtonItem62, "ButtonItem62")
        Me.ButtonItem62.Visible = False
        'ButtonItem63
        Me.ButtonItem63.Name = "ButtonItem63"
        resources.ApplyResources(Me.ButtonItem63, "ButtonItem63")
        Me.ButtonItem63.Visible = False
        'ButtonItem64
        Me.ButtonItem64.Name = "ButtonItem64"
        resources.ApplyResources(Me.ButtonItem64, "ButtonItem64")
        Me.ButtonItem64.Visible = False
        'ButtonItem65
        Me.ButtonItem65.Name = "ButtonItem65"
        resources.ApplyResources(Me.ButtonItem65, "ButtonItem65")
        Me.ButtonItem65.Visible = False
        'ButtonItem66
        Me.ButtonItem66.Name = "ButtonItem66"
        resources.ApplyResources(Me.ButtonItem66, "ButtonItem66")
        Me.ButtonItem66.Visible = False
        'ButtonItem67
        Me.ButtonItem67.Name = "ButtonItem67"
        resources.ApplyResources(Me.ButtonItem67, "ButtonItem67")
        Me.ButtonItem67.Visible = False
        'RibbonControl1
        Me.RibbonControl1.BackgroundStyle.Class = "          "
        Me.RibbonControl1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonControl1.CaptionVisible = True
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel1)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel4)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel3)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel2)
        resources.ApplyResources(Me.RibbonControl1, "RibbonControl1")
        Me.RibbonControl1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Office2007StartButton1, Me.RibbonTabItem1, Me.RibbonTabItem2, Me.RibbonTabItem3, Me.RibbonTabItem4})
        Me.RibbonControl1.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.QuickToolbarItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem8, Me.QatCustomizeItem1})
        Me.HelpProvider1.SetShowHelp(Me.RibbonControl1, CType(resources.GetObject("RibbonControl1.ShowHelp"), Boolean))
        Me.RibbonControl1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonControl1.TabGroupHeight = 14
        Me.RibbonControl1.TabGroups.AddRange(New DevComponents.DotNetBar.RibbonTabItemGroup() {Me.RibbonTabItemGroup1, Me.RibbonTabItemGroup2, Me.RibbonTabItemGroup3})
        Me.RibbonControl1.TabGroupsVisible = True
        'RibbonPanel1
        Me.RibbonPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonPanel1.Controls.Add(Me.RibbonBar1)
        resources.ApplyResources(Me.RibbonPanel1, "RibbonPanel1")
        Me.RibbonPanel1.Name = "RibbonPanel1"
        Me.HelpProvider1.SetShowHelp(Me.RibbonPanel1, CType(resources.GetObject("RibbonPanel1.ShowHelp"), Boolean))
        Me.RibbonPanel1.Style.Class = "          "
        Me.RibbonPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel1.StyleMouseDown.Class = "          "
        Me.RibbonPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel1.StyleMouseOver.Class = "          "
        Me.RibbonPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'RibbonBar1
        Me.RibbonBar1.AutoOverflowEnabled = True
        Me.RibbonBar1.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar1.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar1.BackgroundStyle.Class = ""
        Me.RibbonBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar1.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar1, "RibbonBar1")
        Me.RibbonBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.QBut_new, Me.QBut_load, Me.QBut_save})
        Me.RibbonBar1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar1.Name = "RibbonBar1"
        Me.HelpProvider1.SetShowHelp(Me.RibbonBar1, CType(resources.GetObject("RibbonBar1.ShowHelp"), Boolean))
        Me.RibbonBar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBar1.TitleStyle.Class = ""
        Me.RibbonBar1.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar1.TitleStyleMouseOver.Class = ""
        Me.RibbonBar1.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar1.VerticalItemAlignment = DevComponents.DotNetBar.eVerticalItemsAlignment.Middle
        'QBut_load
        Me.QBut_load.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.QBut_load.Image = My.Resources.Resources._001_43
        Me.QBut_load.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.QBut_load.Name = "QBut_load"
        Me.QBut_load.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.QBut_load, "QBut_load")
        'QBut_save
        Me.QBut_save.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.QBut_save.Image = My.Resources.Resources._001_53
        Me.QBut_save.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.QBut_save.Name = "QBut_save"
        Me.QBut_save.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.QBut_save, "QBut_save")
        'RibbonPanel4
        Me.RibbonPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonPanel4.Controls.Add(Me.RibbonBar5)
        resources.ApplyResources(Me.RibbonPanel4, "RibbonPanel4")
        Me.RibbonPanel4.Name = "RibbonPanel4"
        Me.HelpProvider1.SetShowHelp(Me.RibbonPanel4, CType(resources.GetObject("RibbonPanel4.ShowHelp"), Boolean))
        Me.RibbonPanel4.Style.Class = "          "
        Me.RibbonPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel4.StyleMouseDown.Class = "          "
        Me.RibbonPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel4.StyleMouseOver.Class = "          "
        Me.RibbonPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'RibbonBar5
        Me.RibbonBar5.AutoOverflowEnabled = True
        Me.RibbonBar5.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar5.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar5.BackgroundStyle.Class = ""
        Me.RibbonBar5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar5.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar5, "RibbonBar5")
        Me.RibbonBar5.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem79, Me.ButtonItem1})
        Me.RibbonBar5.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar5.Name = "RibbonBar5"
        Me.HelpProvider1.SetShowHelp(Me.RibbonBar5, CType(resources.GetObject("RibbonBar5.ShowHelp"), Boolean))
        Me.RibbonBar5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBar5.TitleStyle.Class = ""
        Me.RibbonBar5.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar5.TitleStyleMouseOver.Class = ""
        Me.RibbonBar5.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar5.VerticalItemAlignment = DevComponents.DotNetBar.eVerticalItemsAlignment.Middle
        'ButtonItem79
        Me.ButtonItem79.Image = My.Resources.Resources._001_45
        Me.ButtonItem79.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem79.Name = "ButtonItem79"
        Me.ButtonItem79.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItem79, "ButtonItem79")
        'ButtonItem1
        Me.ButtonItem1.Image = My.Resources.Resources._001_55
        Me.ButtonItem1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItem1, "ButtonItem1")
        'RibbonPanel3
        Me.RibbonPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar6)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar10)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar9)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar7)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar4)
        resources.ApplyResources(Me.RibbonPanel3, "RibbonPanel3")
        Me.RibbonPanel3.Name = "RibbonPanel3"
        Me.HelpProvider1.SetShowHelp(Me.RibbonPanel3, CType(resources.GetObject("RibbonPanel3.ShowHelp"), Boolean))
        Me.RibbonPanel3.Style.Class = "          "
        Me.RibbonPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel3.StyleMouseDown.Class = "          "
        Me.RibbonPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel3.StyleMouseOver.Class = "          "
        Me.RibbonPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'RibbonBar6
        Me.RibbonBar6.AutoOverflowEnabled = True
        Me.RibbonBar6.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar6.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar6.BackgroundStyle.Class = ""
        Me.RibbonBar6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar6.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar6, "RibbonBar6")
        Me.RibbonBar6.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem14})
        Me.RibbonBar6.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar6.Name = "RibbonBar6"
        Me.HelpProvider1.SetShowHelp(Me.RibbonBar6, CType(resources.GetObject("RibbonBar6.ShowHelp"), Boolean))
        Me.RibbonBar6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBar6.TitleStyle.Class = ""
        Me.RibbonBar6.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar6.TitleStyleMouseOver.Class = ""
        Me.RibbonBar6.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ButtonItem14
        Me.ButtonItem14.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem14.Image = My.Resources.Resources._001_39
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItem14, "ButtonItem14")
        'RibbonBar10
        Me.RibbonBar10.AutoOverflowEnabled = True
        Me.RibbonBar10.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar10.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar10.BackgroundStyle.Class = ""
        Me.RibbonBar10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar10.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar10, "RibbonBar10")
        Me.RibbonBar10.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer8})
        Me.RibbonBar10.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar10.Name = "RibbonBar10"
        Me.HelpProvider1.SetShowHelp(Me.RibbonBar10, CType(resources.GetObject("RibbonBar10.ShowHelp"), Boolean))
        Me.RibbonBar10.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBar10.TitleStyle.Class = ""
        Me.RibbonBar10.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar10.TitleStyleMouseOver.Class = ""
        Me.RibbonBar10.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ItemContainer8
        Me.ItemContainer8.BackgroundStyle.Class = "          "
        Me.ItemContainer8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer8.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer8.Name = "ItemContainer8"
        Me.ItemContainer8.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.AB_always, Me.AB_prompt, Me.AB_never})
        Me.ItemContainer8.VerticalItemAlignment = DevComponents.DotNetBar.eVerticalItemsAlignment.Middle
        'AB_always
        Me.AB_always.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.AB_always.Name = "AB_always"
        resources.ApplyResources(Me.AB_always, "AB_always")
        'AB_prompt
        Me.AB_prompt.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.AB_prompt.Checked = True
        Me.AB_prompt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AB_prompt.Name = "AB_prompt"
        resources.ApplyResources(Me.AB_prompt, "AB_prompt")
        'AB_never
        Me.AB_never.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.AB_never.Name = "AB_never"
        resources.ApplyResources(Me.AB_never, "AB_never")
        'RibbonBar9
        Me.RibbonBar9.AutoOverflowEnabled = True
        Me.RibbonBar9.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar9.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar9.BackgroundStyle.Class = ""
        Me.RibbonBar9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar9.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar9, "RibbonBar9")
        Me.RibbonBar9.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer6})
        Me.RibbonBar9.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar9.Name = "RibbonBar9"
        Me.HelpProvider1.SetShowHelp(Me.RibbonBar9, CType(resources.GetObject("RibbonBar9.ShowHelp"), Boolean))
        Me.RibbonBar9.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBar9.TitleStyle.Class = ""
        Me.RibbonBar9.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar9.TitleStyleMouseOver.Class = ""
        Me.RibbonBar9.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'ItemContainer6
        Me.ItemContainer6.BackgroundStyle.Class = "          "
        Me.ItemContainer6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer6.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer6.Name = "ItemContainer6"
        Me.ItemContainer6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.AR_always, Me.AR_prompt, Me.AR_never})
        Me.ItemContainer6.VerticalItemAlignment = DevComponents.DotNetBar.eVerticalItemsAlignment.Middle
        'AR_always
        Me.AR_always.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.AR_always.Name = "AR_always"
        resources.ApplyResources(Me.AR_always, "AR_always")
        'AR_prompt
        Me.AR_prompt.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.AR_prompt.Checked = True
        Me.AR_prompt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AR_prompt.Name = "AR_prompt"
        resources.ApplyResources(Me.AR_prompt, "AR_prompt")
        'AR_never
        Me.AR_never.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.AR_never.Name = "AR_never"
        resources.ApplyResources(Me.AR_never, "AR_never")
        'RibbonBar7
        Me.RibbonBar7.AutoOverflowEnabled = True
        Me.RibbonBar7.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar7.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar7.BackgroundStyle.Class = ""
        Me.RibbonBar7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar7.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar7, "RibbonBar7")
        Me.RibbonBar7.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem90})
        Me.RibbonBar7.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar7.Name = "RibbonBar7"
        Me.HelpProvider1.SetShowHelp(Me.RibbonBar7, CType(resources.GetObject("RibbonBar7.ShowHelp"), Boolean))
        Me.RibbonBar7.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBar7.TitleStyle.Class = ""
        Me.RibbonBar7.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar7.TitleStyleMouseOver.Class = ""
        Me.RibbonBar7.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar7.VerticalItemAlignment = DevComponents.DotNetBar.eVerticalItemsAlignment.Middle
        'ButtonItem90
        Me.ButtonItem90.AutoExpandOnClick = True
        Me.ButtonItem90.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem90.Image = My.Resources.Resources._001_45
        Me.ButtonItem90.Name = "ButtonItem90"
        Me.ButtonItem90.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.But_office2007blue, Me.But_office2007black, Me.But_office2007silver, Me.But_office2007vistaglass, Me.But_office2010silver, Me.But_Windows7blue, Me.buttonStyleCustom})
        resources.ApplyResources(Me.ButtonItem90, "ButtonItem90")
        'buttonStyleCustom
        Me.buttonStyleCustom.BeginGroup = True
        Me.buttonStyleCustom.Name = "buttonStyleCustom"
        resources.ApplyResources(Me.buttonStyleCustom, "buttonStyleCustom")
        'RibbonPanel2
        Me.RibbonPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar3)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar2)
        resources.ApplyResources(Me.RibbonPanel2, "RibbonPanel2")
        Me.RibbonPanel2.Name = "RibbonPanel2"
        Me.HelpProvider1.SetShowHelp(Me.RibbonPanel2, CType(resources.GetObject("RibbonPanel2.ShowHelp"), Boolean))
        Me.RibbonPanel2.Style.Class = "          "
        Me.RibbonPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel2.StyleMouseDown.Class = "          "
        Me.RibbonPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel2.StyleMouseOver.Class = "          "
        Me.RibbonPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        'RibbonBar3
        Me.RibbonBar3.AutoOverflowEnabled = True
        Me.RibbonBar3.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar3.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar3.BackgroundStyle.Class = ""
        Me.RibbonBar3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar3.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar3, "RibbonBar3")
        Me.RibbonBar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Q_butWiz, Me.QBut_password, Me.ButtonItem11, Me.ButtonItem12})
        Me.RibbonBar3.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar3.Name = "RibbonBar3"
        Me.HelpProvider1.SetShowHelp(Me.RibbonBar3, CType(resources.GetObject("RibbonBar3.ShowHelp"), Boolean))
        Me.RibbonBar3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBar3.TitleStyle.Class = ""
        Me.RibbonBar3.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar3.TitleStyleMouseOver.Class = ""
        Me.RibbonBar3.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar3.VerticalItemAlignment = DevComponents.DotNetBar.eVerticalItemsAlignment.Middle
        'Q_butWiz
        Me.Q_butWiz.Image = My.Resources.Resources.wizard
        Me.Q_butWiz.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.Q_butWiz.Name = "Q_butWiz"
        Me.Q_butWiz.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.Q_butWiz, "Q_butWiz")
        'QBut_password
        Me.QBut_password.Enabled = False
        Me.QBut_password.Image = My.Resources.Resources._001_41
        Me.QBut_password.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.QBut_password.Name = "QBut_password"
        Me.QBut_password.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.QBut_password, "QBut_password")
        'ButtonItem11
        Me.ButtonItem11.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem11.Image = My.Resources.Resources._001_40
        Me.ButtonItem11.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItem11, "ButtonItem11")
        'ButtonItem12
        Me.ButtonItem12.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem12.Enabled = False
        Me.ButtonItem12.Image = My.Resources.Resources._001_45
        Me.ButtonItem12.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItem12, "ButtonItem12")
        'RibbonBar2
        Me.RibbonBar2.AutoOverflowEnabled = True
        Me.RibbonBar2.BackgroundMouseOverStyle.Class = ""
        Me.RibbonBar2.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar2.BackgroundStyle.Class = ""
        Me.RibbonBar2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar2.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar2, "RibbonBar2")
        Me.RibbonBar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.QBut_write, Me.QBut_read, Me.QBut_dis})
        Me.RibbonBar2.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar2.Name = "RibbonBar2"
        Me.HelpProvider1.SetShowHelp(Me.RibbonBar2, CType(resources.GetObject("RibbonBar2.ShowHelp"), Boolean))
        Me.RibbonBar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.RibbonBar2.TitleStyle.Class = ""
        Me.RibbonBar2.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar2.TitleStyleMouseOver.Class = ""
        Me.RibbonBar2.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar2.VerticalItemAlignment = DevComponents.DotNetBar.eVerticalItemsAlignment.Middle
        'QBut_write
        Me.QBut_write.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.QBut_write.Enabled = False
        Me.QBut_write.Image = My.Resources.Resources._001_24
        Me.QBut_write.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.QBut_write.Name = "QBut_write"
        Me.QBut_write.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.QBut_write, "QBut_write")
        'QBut_read
        Me.QBut_read.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.QBut_read.Enabled = False
        Me.QBut_read.Image = My.Resources.Resources._001_22
        Me.QBut_read.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.QBut_read.Name = "QBut_read"
        Me.QBut_read.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.QBut_read, "QBut_read")
        'QBut_dis
        Me.QBut_dis.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.QBut_dis.Enabled = False
        Me.QBut_dis.Image = My.Resources.Resources._001_15
        Me.QBut_dis.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.QBut_dis.Name = "QBut_dis"
        Me.QBut_dis.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.QBut_dis, "QBut_dis")
        'Office2007StartButton1
        Me.Office2007StartButton1.AutoExpandOnClick = True
        Me.Office2007StartButton1.CanCustomize = False
        Me.Office2007StartButton1.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.Office2007StartButton1.Image = My.Resources.Resources._001_20
        Me.Office2007StartButton1.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.Office2007StartButton1.ImagePaddingHorizontal = 0
        Me.Office2007StartButton1.ImagePaddingVertical = 0
        Me.Office2007StartButton1.Name = "Office2007StartButton1"
        Me.Office2007StartButton1.ShowSubItems = False
        Me.Office2007StartButton1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer1})
        resources.ApplyResources(Me.Office2007StartButton1, "Office2007StartButton1")
        'ItemContainer1
        Me.ItemContainer1.BackgroundStyle.Class = "RibbonFileMenuContainer"
        Me.ItemContainer1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer1.Name = "ItemContainer1"
        Me.ItemContainer1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer2, Me.ItemContainer13})
        'ItemContainer2
        Me.ItemContainer2.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer2.ItemSpacing = 0
        Me.ItemContainer2.Name = "ItemContainer2"
        Me.ItemContainer2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer3, Me.GalleryContainer3})
        'ItemContainer3
        Me.ItemContainer3.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer3.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer3.MinimumSize = New System.Drawing.Size(120, 0)
        Me.ItemContainer3.Name = "ItemContainer3"
        Me.ItemContainer3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem100, Me.ButtonItem101, Me.ButtonItem103, Me.But_close})
        'ButtonItem100
        Me.ButtonItem100.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem100.Image = My.Resources.Resources._001_07
        Me.ButtonItem100.Name = "ButtonItem100"
        Me.ButtonItem100.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer11})
        resources.ApplyResources(Me.ButtonItem100, "ButtonItem100")
        'ItemContainer11
        Me.ItemContainer11.BackgroundStyle.Class = ""
        Me.ItemContainer11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer11.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer11.MinimumSize = New System.Drawing.Size(180, 240)
        Me.ItemContainer11.Name = "ItemContainer11"
        Me.ItemContainer11.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem4, Me.But_createnewfile, Me.But_loadfile, Me.But_savefile})
        'LabelItem4
        Me.LabelItem4.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem4.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem4.Image = My.Resources.Resources._14
        Me.LabelItem4.Name = "LabelItem4"
        resources.ApplyResources(Me.LabelItem4, "LabelItem4")
        'But_createnewfile
        Me.But_createnewfile.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.But_createnewfile.Image = My.Resources.Resources._001_01
        Me.But_createnewfile.Name = "But_createnewfile"
        Me.But_createnewfile.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.But_createnewfile, "But_createnewfile")
        'But_loadfile
        Me.But_loadfile.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.But_loadfile.Image = My.Resources.Resources._001_43
        Me.But_loadfile.Name = "But_loadfile"
        Me.But_loadfile.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.But_loadfile, "But_loadfile")
        'But_savefile
        Me.But_savefile.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.But_savefile.Image = My.Resources.Resources._001_53
        Me.But_savefile.Name = "But_savefile"
        Me.But_savefile.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.But_savefile, "But_savefile")
        'ButtonItem101
        Me.ButtonItem101.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem101.Image = My.Resources.Resources._001_51
        Me.ButtonItem101.Name = "ButtonItem101"
        Me.ButtonItem101.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer10})
        resources.ApplyResources(Me.ButtonItem101, "ButtonItem101")
        'ItemContainer10
        Me.ItemContainer10.BackgroundStyle.Class = ""
        Me.ItemContainer10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer10.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer10.MinimumSize = New System.Drawing.Size(180, 240)
        Me.ItemContainer10.Name = "ItemContainer10"
        Me.ItemContainer10.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem3, Me.ButtonItem13, Me.ButtonItem16, Me.ButtonItem109})
        'LabelItem3
        Me.LabelItem3.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem3.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem3.Image = My.Resources.Resources._14
        Me.LabelItem3.Name = "LabelItem3"
        resources.ApplyResources(Me.LabelItem3, "LabelItem3")
        'ButtonItem13
        Me.ButtonItem13.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem13.Image = My.Resources.Resources._001_24
        Me.ButtonItem13.Name = "ButtonItem13"
        resources.ApplyResources(Me.ButtonItem13, "ButtonItem13")
        'ButtonItem16
        Me.ButtonItem16.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem16.Image = My.Resources.Resources._001_22
        Me.ButtonItem16.Name = "ButtonItem16"
        resources.ApplyResources(Me.ButtonItem16, "ButtonItem16")
        'ButtonItem109
        Me.ButtonItem109.BeginGroup = True
        Me.ButtonItem109.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem109.Image = My.Resources.Resources._001_41
        Me.ButtonItem109.Name = "ButtonItem109"
        resources.ApplyResources(Me.ButtonItem109, "ButtonItem109")
        'ButtonItem103
        Me.ButtonItem103.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem103.Image = My.Resources.Resources._001_56
        Me.ButtonItem103.Name = "ButtonItem103"
        Me.ButtonItem103.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer12})
        resources.ApplyResources(Me.ButtonItem103, "ButtonItem103")
        'ItemContainer12
        Me.ItemContainer12.BackgroundStyle.Class = ""
        Me.ItemContainer12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer12.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer12.MinimumSize = New System.Drawing.Size(180, 240)
        Me.ItemContainer12.Name = "ItemContainer12"
        Me.ItemContainer12.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem5, Me.ButtonItem17, Me.ButtonItem102})
        'LabelItem5
        Me.LabelItem5.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem5.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem5.Image = My.Resources.Resources._14
        Me.LabelItem5.Name = "LabelItem5"
        resources.ApplyResources(Me.LabelItem5, "LabelItem5")
        'ButtonItem17
        Me.ButtonItem17.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem17.Image = My.Resources.Resources._001_45
        Me.ButtonItem17.Name = "ButtonItem17"
        resources.ApplyResources(Me.ButtonItem17, "ButtonItem17")
        'ButtonItem102
        Me.ButtonItem102.BeginGroup = True
        Me.ButtonItem102.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem102.Image = My.Resources.Resources._001_55
        Me.ButtonItem102.Name = "ButtonItem102"
        resources.ApplyResources(Me.ButtonItem102, "ButtonItem102")
        'But_close
        Me.But_close.BeginGroup = True
        Me.But_close.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.But_close.Image = My.Resources.Resources._001_05
        Me.But_close.Name = "But_close"
        Me.But_close.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.But_close, "But_close")
        'GalleryContainer3
        Me.GalleryContainer3.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer3.BackgroundStyle.WordWrap = True
        Me.GalleryContainer3.EnableGalleryPopup = False
        Me.GalleryContainer3.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer3.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer3.MultiLine = False
        Me.GalleryContainer3.Name = "GalleryContainer3"
        Me.GalleryContainer3.PopupUsesStandardScrollbars = False
        Me.GalleryContainer3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.labelItem8, Me.RF_1, Me.RF_2, Me.RF_3, Me.RF_4})
        'labelItem8
        Me.labelItem8.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.labelItem8.BorderType = DevComponents.DotNetBar.eBorderType.Etched
        Me.labelItem8.CanCustomize = False
        Me.labelItem8.Image = My.Resources.Resources._24
        Me.labelItem8.Name = "labelItem8"
        Me.labelItem8.PaddingBottom = 2
        Me.labelItem8.PaddingTop = 2
        Me.labelItem8.Stretch = True
        resources.ApplyResources(Me.labelItem8, "labelItem8")
        'RF_1
        Me.RF_1.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.RF_1.Name = "RF_1"
        resources.ApplyResources(Me.RF_1, "RF_1")
        'RF_2
        Me.RF_2.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.RF_2.Name = "RF_2"
        resources.ApplyResources(Me.RF_2, "RF_2")
        'RF_3
        Me.RF_3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.RF_3.Name = "RF_3"
        resources.ApplyResources(Me.RF_3, "RF_3")
        'RF_4
        Me.RF_4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.RF_4.Name = "RF_4"
        resources.ApplyResources(Me.RF_4, "RF_4")
        'ItemContainer13
        Me.ItemContainer13.BackgroundStyle.Class = ""
        Me.ItemContainer13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer13.Name = "ItemContainer13"
        Me.ItemContainer13.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem6})
        'LabelItem6
        Me.LabelItem6.BackColor = System.Drawing.Color.Transparent
        Me.LabelItem6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelItem6.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.LabelItem6.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.LabelItem6.Name = "LabelItem6"
        Me.LabelItem6.Stretch = True
        resources.ApplyResources(Me.LabelItem6, "LabelItem6")
        Me.LabelItem6.TextAlignment = System.Drawing.StringAlignment.Far
        Me.LabelItem6.TextLineAlignment = System.Drawing.StringAlignment.Far
        'RibbonTabItem1
        Me.RibbonTabItem1.Checked = True
        Me.RibbonTabItem1.Name = "RibbonTabItem1"
        Me.RibbonTabItem1.Panel = Me.RibbonPanel1
        resources.ApplyResources(Me.RibbonTabItem1, "RibbonTabItem1")
        'RibbonTabItem2
        Me.RibbonTabItem2.Group = Me.RibbonTabItemGroup2
        Me.RibbonTabItem2.Name = "RibbonTabItem2"
        Me.RibbonTabItem2.Panel = Me.RibbonPanel2
        resources.ApplyResources(Me.RibbonTabItem2, "RibbonTabItem2")
        'RibbonTabItemGroup2
        resources.ApplyResources(Me.RibbonTabItemGroup2, "RibbonTabItemGroup2")
        Me.RibbonTabItemGroup2.Name = "RibbonTabItemGroup2"
        Me.RibbonTabItemGroup2.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.RibbonTabItemGroup2.Style.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.RibbonTabItemGroup2.Style.BackColorGradientAngle = 90
        Me.RibbonTabItemGroup2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup2.Style.BorderBottomWidth = 1
        Me.RibbonTabItemGroup2.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.RibbonTabItemGroup2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup2.Style.BorderLeftWidth = 1
        Me.RibbonTabItemGroup2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup2.Style.BorderRightWidth = 1
        Me.RibbonTabItemGroup2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup2.Style.BorderTopWidth = 1
        Me.RibbonTabItemGroup2.Style.Class = "          "
        Me.RibbonTabItemGroup2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonTabItemGroup2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonTabItemGroup2.Style.TextColor = System.Drawing.Color.White
        Me.RibbonTabItemGroup2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.RibbonTabItemGroup2.Style.TextShadowColor = System.Drawing.Color.Black
        Me.RibbonTabItemGroup2.Style.TextShadowOffset = New System.Drawing.Point(1, 1)
        'RibbonTabItem3
        Me.RibbonTabItem3.Name = "RibbonTabItem3"
        Me.RibbonTabItem3.Panel = Me.RibbonPanel3
        resources.ApplyResources(Me.RibbonTabItem3, "RibbonTabItem3")
        'RibbonTabItem4
        Me.RibbonTabItem4.Name = "RibbonTabItem4"
        Me.RibbonTabItem4.Panel = Me.RibbonPanel4
        resources.ApplyResources(Me.RibbonTabItem4, "RibbonTabItem4")
        'QatCustomizeItem1
        Me.QatCustomizeItem1.Name = "QatCustomizeItem1"
        'RibbonTabItemGroup1
        resources.ApplyResources(Me.RibbonTabItemGroup1, "RibbonTabItemGroup1")
        Me.RibbonTabItemGroup1.Name = "RibbonTabItemGroup1"
        Me.RibbonTabItemGroup1.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.RibbonTabItemGroup1.Style.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.RibbonTabItemGroup1.Style.BackColorGradientAngle = 90
        Me.RibbonTabItemGroup1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup1.Style.BorderBottomWidth = 1
        Me.RibbonTabItemGroup1.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.RibbonTabItemGroup1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup1.Style.BorderLeftWidth = 1
        Me.RibbonTabItemGroup1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup1.Style.BorderRightWidth = 1
        Me.RibbonTabItemGroup1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup1.Style.BorderTopWidth = 1
        Me.RibbonTabItemGroup1.Style.Class = "          "
        Me.RibbonTabItemGroup1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonTabItemGroup1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonTabItemGroup1.Style.TextColor = System.Drawing.Color.Black
        Me.RibbonTabItemGroup1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        'RibbonTabItemGroup3
        resources.ApplyResources(Me.RibbonTabItemGroup3, "RibbonTabItemGroup3")
        Me.RibbonTabItemGroup3.Name = "RibbonTabItemGroup3"
        Me.RibbonTabItemGroup3.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.RibbonTabItemGroup3.Style.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.RibbonTabItemGroup3.Style.BackColorGradientAngle = 90
        Me.RibbonTabItemGroup3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup3.Style.BorderBottomWidth = 1
        Me.RibbonTabItemGroup3.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.RibbonTabItemGroup3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup3.Style.BorderLeftWidth = 1
        Me.RibbonTabItemGroup3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup3.Style.BorderRightWidth = 1
        Me.RibbonTabItemGroup3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup3.Style.BorderTopWidth = 1
        Me.RibbonTabItemGroup3.Style.Class = "          "
        Me.RibbonTabItemGroup3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonTabItemGroup3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonTabItemGroup3.Style.TextColor = System.Drawing.Color.White
        Me.RibbonTabItemGroup3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.RibbonTabItemGroup3.Style.TextShadowColor = System.Drawing.Color.Black
        Me.RibbonTabItemGroup3.Style.TextShadowOffset = New System.Drawing.Point(1, 1)
        'LabelX32
        Me.LabelX32.BackgroundStyle.Class = "          "
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        resources.ApplyResources(Me.LabelX32, "LabelX32")
        Me.LabelX32.Name = "LabelX32"
        Me.HelpProvider1.SetShowHelp(Me.LabelX32, CType(resources.GetObject("LabelX32.ShowHelp"), Boolean))
        'DockSite4
        Me.DockSite4.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        resources.ApplyResources(Me.DockSite4, "DockSite4")
        Me.DockSite4.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer()
        Me.DockSite4.Name = "DockSite4"
        Me.HelpProvider1.SetShowHelp(Me.DockSite4, CType(resources.GetObject("DockSite4.ShowHelp"), Boolean))
        Me.DockSite4.TabStop = False
        'DockSite1
        Me.DockSite1.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        resources.ApplyResources(Me.DockSite1, "DockSite1")
        Me.DockSite1.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer()
        Me.DockSite1.Name = "DockSite1"
        Me.HelpProvider1.SetShowHelp(Me.DockSite1, CType(resources.GetObject("DockSite1.ShowHelp"), Boolean))
        Me.DockSite1.TabStop = False
        'Bar2
        resources.ApplyResources(Me.Bar2, "Bar2")
        Me.Bar2.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.Bar2.AutoHide = True
        Me.Bar2.AutoSyncBarCaption = True
        Me.Bar2.CloseSingleTab = True
        Me.Bar2.Controls.Add(Me.PanelDockContainer1)
        Me.Bar2.DockOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.Bar2.FadeEffect = True
        Me.Bar2.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.Caption
        Me.Bar2.Images = Me.ImageList1
        Me.Bar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.DockContainerItem1})
        Me.Bar2.LayoutType = DevComponents.DotNetBar.eLayoutType.DockContainer
        Me.Bar2.MinimumSize = New System.Drawing.Size(250, 0)
        Me.Bar2.Name = "Bar2"
        Me.HelpProvider1.SetShowHelp(Me.Bar2, CType(resources.GetObject("Bar2.ShowHelp"), Boolean))
        Me.Bar2.Stretch = True
        Me.Bar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.Bar2.TabStop = False
        Me.Bar2.Tag = "0"
        'PanelDockContainer1
        Me.PanelDockContainer1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelDockContainer1.Controls.Add(Me.DynamicHelpViewer1)
        resources.ApplyResources(Me.PanelDockContainer1, "PanelDockContainer1")
        Me.PanelDockContainer1.Name = "PanelDockContainer1"
        Me.HelpProvider1.SetShowHelp(Me.PanelDockContainer1, CType(resources.GetObject("PanelDockContainer1.ShowHelp"), Boolean))
        Me.PanelDockContainer1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelDockContainer1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelDockContainer1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelDockContainer1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelDockContainer1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelDockContainer1.Style.GradientAngle = 90
        'DynamicHelpViewer1
        resources.ApplyResources(Me.DynamicHelpViewer1, "DynamicHelpViewer1")
        Me.DynamicHelpViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
