Partial Class frm_main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem
        Me.bPopMenu = New DevComponents.DotNetBar.ButtonItem
        Me.But_EnAllAco = New DevComponents.DotNetBar.ButtonItem
        Me.But_DisAllAco = New DevComponents.DotNetBar.ButtonItem
        Me.TabControlPanel7 = New DevComponents.DotNetBar.TabControlPanel
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX
        Me.txt_otherinfo = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txt_install = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX
        Me.ControlContainerItem2 = New DevComponents.DotNetBar.ControlContainerItem
        Me.ControlContainerItem3 = New DevComponents.DotNetBar.ControlContainerItem
        Me.ControlContainerItem4 = New DevComponents.DotNetBar.ControlContainerItem
        Me.ControlContainerItem5 = New DevComponents.DotNetBar.ControlContainerItem
        Me.ControlContainerItem6 = New DevComponents.DotNetBar.ControlContainerItem
        Me.ControlContainerItem7 = New DevComponents.DotNetBar.ControlContainerItem
        Me.TabControlPanel23 = New DevComponents.DotNetBar.TabControlPanel
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.IntIp_SPKNOW = New DevComponents.Editors.IntegerInput
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.cmdinc_SKN = New DevComponents.DotNetBar.ButtonX
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX
        Me.cmddec_SKN = New DevComponents.DotNetBar.ButtonX
        Me.Label60 = New DevComponents.DotNetBar.LabelX
        Me.bBack = New DevComponents.DotNetBar.ButtonItem
        Me.bForward = New DevComponents.DotNetBar.ButtonItem
        Me.bStop = New DevComponents.DotNetBar.ButtonItem
        Me.bRefresh = New DevComponents.DotNetBar.ButtonItem
        Me.bSearch = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem18 = New DevComponents.DotNetBar.ButtonItem
        Me.bHome = New DevComponents.DotNetBar.ButtonItem
        Me.bAddress = New DevComponents.DotNetBar.TextBoxItem
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem
        Me.TabControlPanel12 = New DevComponents.DotNetBar.TabControlPanel
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX
        Me.TabControlPanel15 = New DevComponents.DotNetBar.TabControlPanel
        Me.LVfaults = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.ColumnHeader21 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader22 = New System.Windows.Forms.ColumnHeader
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProjectExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadWriteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadAllDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WriteAllDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutoBackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlwaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PromptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NeverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutoReadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlwaysToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PromptToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NeverToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tmr_USB = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.Fileinfo = New DevComponents.DotNetBar.LabelX
        Me.ComboItem5 = New DevComponents.Editors.ComboItem
        Me.ComboItem6 = New DevComponents.Editors.ComboItem
        Me.ComboItem7 = New DevComponents.Editors.ComboItem
        Me.ComboItem8 = New DevComponents.Editors.ComboItem
        Me.ComboItem9 = New DevComponents.Editors.ComboItem
        Me.ComboItem10 = New DevComponents.Editors.ComboItem
        Me.ComboItem11 = New DevComponents.Editors.ComboItem
        Me.BubbleBar1 = New DevComponents.DotNetBar.BubbleBar
        Me.BubbleBarTab1 = New DevComponents.DotNetBar.BubbleBarTab(Me.components)
        Me.BubbleButton1 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton2 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton3 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton4 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton5 = New DevComponents.DotNetBar.BubbleButton
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip
        Me.QBut_disconnect = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem
        Me.lbl_USBlink = New DevComponents.DotNetBar.LabelItem
        Me.QBut_new = New DevComponents.DotNetBar.ButtonItem
        Me.But_office2007blue = New DevComponents.DotNetBar.ButtonItem
        Me.But_office2007black = New DevComponents.DotNetBar.ButtonItem
        Me.But_office2007silver = New DevComponents.DotNetBar.ButtonItem
        Me.But_office2007vistaglass = New DevComponents.DotNetBar.ButtonItem
        Me.But_office2010silver = New DevComponents.DotNetBar.ButtonItem
        Me.But_Windows7blue = New DevComponents.DotNetBar.ButtonItem
        Me.ControlContainerItem1 = New DevComponents.DotNetBar.ControlContainerItem
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.ColorPickerDropDown1 = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem
        Me.ColorPickerDropDown2 = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.CheckBoxItem1 = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBoxItem2 = New DevComponents.DotNetBar.CheckBoxItem
        Me.bStyle2003 = New DevComponents.DotNetBar.ButtonItem
        Me.bVS2005 = New DevComponents.DotNetBar.ButtonItem
        Me.bStyleXP = New DevComponents.DotNetBar.ButtonItem
        Me.bStyle2007Blue = New DevComponents.DotNetBar.ButtonItem
        Me.buttonStyleOffice2007Blue = New DevComponents.DotNetBar.ButtonItem
        Me.buttonStyleOffice2007Black = New DevComponents.DotNetBar.ButtonItem
        Me.buttonStyleOffice2007Silver = New DevComponents.DotNetBar.ButtonItem
        Me.buttonVistaGlass = New DevComponents.DotNetBar.ButtonItem
        Me.buttonStyleCustom2 = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.GalleryContainer1 = New DevComponents.DotNetBar.GalleryContainer
        Me.GalleryContainer2 = New DevComponents.DotNetBar.GalleryContainer
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem
        Me.ComboItem1 = New DevComponents.Editors.ComboItem
        Me.ComboItem2 = New DevComponents.Editors.ComboItem
        Me.ComboItem3 = New DevComponents.Editors.ComboItem
        Me.ComboItem4 = New DevComponents.Editors.ComboItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_ribbon1 = New System.Windows.Forms.Timer(Me.components)
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenHelpFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton
        Me.UKEnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FRFranceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DEGermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnHeader1 = New DevComponents.AdvTree.ColumnHeader
        Me.ComboItem12 = New DevComponents.Editors.ComboItem
        Me.ComboItem13 = New DevComponents.Editors.ComboItem
        Me.ComboItem14 = New DevComponents.Editors.ComboItem
        Me.ComboItem15 = New DevComponents.Editors.ComboItem
        Me.ComboItem16 = New DevComponents.Editors.ComboItem
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.tmr_progress = New System.Windows.Forms.Timer(Me.components)
        Me.RibbonBar4 = New DevComponents.DotNetBar.RibbonBar
        Me.ItemContainer5 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem49 = New DevComponents.DotNetBar.ButtonItem
        Me.Lang_dflt = New DevComponents.DotNetBar.ButtonItem
        Me.Lang_en_GB = New DevComponents.DotNetBar.ButtonItem
        Me.Lang_fr_FR = New DevComponents.DotNetBar.ButtonItem
        Me.Lang_de_DE = New DevComponents.DotNetBar.ButtonItem
        Me.Lang_sv_SE = New DevComponents.DotNetBar.ButtonItem
        Me.Lang_nl_NL = New DevComponents.DotNetBar.ButtonItem
        Me.Lang_it_IT = New DevComponents.DotNetBar.ButtonItem
        Me.Lang_de_AT = New DevComponents.DotNetBar.ButtonItem
        Me.Lang_cs_CZ = New DevComponents.DotNetBar.ButtonItem
        Me.Lang_pl_PL = New DevComponents.DotNetBar.ButtonItem
        Me.Lang_sk_SK = New DevComponents.DotNetBar.ButtonItem
        Me.Lang_es_ES = New DevComponents.DotNetBar.ButtonItem
        Me.Lang_de_CH = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem48 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem53 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem55 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem56 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem57 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem58 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem59 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem60 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem62 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem63 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem64 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem65 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem66 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem67 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonControl1 = New DevComponents.DotNetBar.RibbonControl
        Me.RibbonPanel1 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar1 = New DevComponents.DotNetBar.RibbonBar
        Me.QBut_load = New DevComponents.DotNetBar.ButtonItem
        Me.QBut_save = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonPanel4 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar5 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem79 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonPanel3 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar6 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar10 = New DevComponents.DotNetBar.RibbonBar
        Me.ItemContainer8 = New DevComponents.DotNetBar.ItemContainer
        Me.AB_always = New DevComponents.DotNetBar.CheckBoxItem
        Me.AB_prompt = New DevComponents.DotNetBar.CheckBoxItem
        Me.AB_never = New DevComponents.DotNetBar.CheckBoxItem
        Me.RibbonBar9 = New DevComponents.DotNetBar.RibbonBar
        Me.ItemContainer6 = New DevComponents.DotNetBar.ItemContainer
        Me.AR_always = New DevComponents.DotNetBar.CheckBoxItem
        Me.AR_prompt = New DevComponents.DotNetBar.CheckBoxItem
        Me.AR_never = New DevComponents.DotNetBar.CheckBoxItem
        Me.RibbonBar7 = New DevComponents.DotNetBar.RibbonBar
        Me.ButtonItem90 = New DevComponents.DotNetBar.ButtonItem
        Me.buttonStyleCustom = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.RibbonPanel2 = New DevComponents.DotNetBar.RibbonPanel
        Me.RibbonBar3 = New DevComponents.DotNetBar.RibbonBar
        Me.Q_butWiz = New DevComponents.DotNetBar.ButtonItem
        Me.QBut_password = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem
        Me.RibbonBar2 = New DevComponents.DotNetBar.RibbonBar
        Me.QBut_write = New DevComponents.DotNetBar.ButtonItem
        Me.QBut_read = New DevComponents.DotNetBar.ButtonItem
        Me.QBut_dis = New DevComponents.DotNetBar.ButtonItem
        Me.Office2007StartButton1 = New DevComponents.DotNetBar.Office2007StartButton
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer3 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem100 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer11 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem4 = New DevComponents.DotNetBar.LabelItem
        Me.But_createnewfile = New DevComponents.DotNetBar.ButtonItem
        Me.But_loadfile = New DevComponents.DotNetBar.ButtonItem
        Me.But_savefile = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem101 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer10 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem3 = New DevComponents.DotNetBar.LabelItem
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem109 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem103 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer12 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem5 = New DevComponents.DotNetBar.LabelItem
        Me.ButtonItem17 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem102 = New DevComponents.DotNetBar.ButtonItem
        Me.But_close = New DevComponents.DotNetBar.ButtonItem
        Me.GalleryContainer3 = New DevComponents.DotNetBar.GalleryContainer
        Me.labelItem8 = New DevComponents.DotNetBar.LabelItem
        Me.RF_1 = New DevComponents.DotNetBar.ButtonItem
        Me.RF_2 = New DevComponents.DotNetBar.ButtonItem
        Me.RF_3 = New DevComponents.DotNetBar.ButtonItem
        Me.RF_4 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer13 = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem6 = New DevComponents.DotNetBar.LabelItem
        Me.RibbonTabItem1 = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabItem2 = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabItemGroup2 = New DevComponents.DotNetBar.RibbonTabItemGroup
        Me.RibbonTabItem3 = New DevComponents.DotNetBar.RibbonTabItem
        Me.RibbonTabItem4 = New DevComponents.DotNetBar.RibbonTabItem
        Me.QatCustomizeItem1 = New DevComponents.DotNetBar.QatCustomizeItem
        Me.RibbonTabItemGroup1 = New DevComponents.DotNetBar.RibbonTabItemGroup
        Me.RibbonTabItemGroup3 = New DevComponents.DotNetBar.RibbonTabItemGroup
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX
        Me.DockSite4 = New DevComponents.DotNetBar.DockSite
        Me.DockSite1 = New DevComponents.DotNetBar.DockSite
        Me.Bar2 = New DevComponents.DotNetBar.Bar
        Me.PanelDockContainer1 = New DevComponents.DotNetBar.PanelDockContainer
        Me.DynamicHelpViewer1 = New Innovasys.Windows.Forms.DynamicHelp.DynamicHelpViewer
        Me.DockContainerItem1 = New DevComponents.DotNetBar.DockContainerItem
        Me.NavigationPanePanel2 = New DevComponents.DotNetBar.NavigationPanePanel
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.DockSite2 = New DevComponents.DotNetBar.DockSite
        Me.DockSite8 = New DevComponents.DotNetBar.DockSite
        Me.Bar1 = New DevComponents.DotNetBar.Bar
        Me.ItemContainer7 = New DevComponents.DotNetBar.ItemContainer
        Me.USBprogbar = New DevComponents.DotNetBar.ProgressBarItem
        Me.lblfirmware = New DevComponents.DotNetBar.LabelItem
        Me.lbl_mictype = New DevComponents.DotNetBar.LabelItem
        Me.LabelItem2 = New DevComponents.DotNetBar.LabelItem
        Me.ItemContainer4 = New DevComponents.DotNetBar.ItemContainer
        Me.SysPWstat = New DevComponents.DotNetBar.LabelItem
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem
        Me.lbl_language = New DevComponents.DotNetBar.LabelItem
        Me.DockSite5 = New DevComponents.DotNetBar.DockSite
        Me.DockSite6 = New DevComponents.DotNetBar.DockSite
        Me.DockSite7 = New DevComponents.DotNetBar.DockSite
        Me.DockSite3 = New DevComponents.DotNetBar.DockSite
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.AppCommandTheme = New DevComponents.DotNetBar.Command(Me.components)
        Me.ComboItem28 = New DevComponents.Editors.ComboItem
        Me.ComboItem29 = New DevComponents.Editors.ComboItem
        Me.ComboItem30 = New DevComponents.Editors.ComboItem
        Me.ComboItem31 = New DevComponents.Editors.ComboItem
        Me.ComboItem32 = New DevComponents.Editors.ComboItem
        Me.ComboItem33 = New DevComponents.Editors.ComboItem
        Me.ComboItem34 = New DevComponents.Editors.ComboItem
        Me.ComboItem35 = New DevComponents.Editors.ComboItem
        Me.ComboItem36 = New DevComponents.Editors.ComboItem
        Me.ComboItem37 = New DevComponents.Editors.ComboItem
        Me.ComboItem38 = New DevComponents.Editors.ComboItem
        Me.ComboItem39 = New DevComponents.Editors.ComboItem
        Me.DotNetBarManager1 = New DevComponents.DotNetBar.DotNetBarManager(Me.components)
        Me.DockSite9 = New DevComponents.DotNetBar.DockSite
        Me.MainBar = New DevComponents.DotNetBar.Bar
        Me.DockContainerItem15 = New DevComponents.DotNetBar.DockContainerItem
        Me.DCI5 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem5 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem3 = New DevComponents.DotNetBar.DockContainerItem
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.ComboBoxEx1 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.tabStrip1 = New DevComponents.DotNetBar.TabStrip
        Me.ButtonItem52 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem54 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem61 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem68 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem69 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem70 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem71 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem72 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem73 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem74 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem75 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem76 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem77 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem78 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem80 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem81 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem82 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem83 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem84 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem85 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem86 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem87 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem88 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem89 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem91 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem92 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem93 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem94 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem47 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem50 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem51 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem95 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem96 = New DevComponents.DotNetBar.ButtonItem
        Me.ColorPickerDropDown3 = New DevComponents.DotNetBar.ColorPickerDropDown
        Me.ButtonItem98 = New DevComponents.DotNetBar.ButtonItem
        Me.CheckBoxItem3 = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBoxItem4 = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBoxItem5 = New DevComponents.DotNetBar.CheckBoxItem
        Me.ButtonItem99 = New DevComponents.DotNetBar.ButtonItem
        Me.CheckBoxItem6 = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBoxItem7 = New DevComponents.DotNetBar.CheckBoxItem
        Me.CheckBoxItem8 = New DevComponents.DotNetBar.CheckBoxItem
        Me.ButtonItem97 = New DevComponents.DotNetBar.ButtonItem
        Me.BubbleButton15 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton16 = New DevComponents.DotNetBar.BubbleButton
        Me.ControlContainerItem8 = New DevComponents.DotNetBar.ControlContainerItem
        Me.BubbleButton18 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton19 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton20 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton21 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton22 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton23 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton24 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton25 = New DevComponents.DotNetBar.BubbleButton
        Me.BubbleButton26 = New DevComponents.DotNetBar.BubbleButton
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.DockContainerItem2 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem4 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem6 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem7 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem8 = New DevComponents.DotNetBar.DockContainerItem
        Me.tmrDYNAMIC = New System.Windows.Forms.Timer(Me.components)
        Me.DockContainerItem9 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem10 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem11 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem12 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem13 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem14 = New DevComponents.DotNetBar.DockContainerItem
        Me.ItemContainer9 = New DevComponents.DotNetBar.ItemContainer
        Me.ButtonItem19 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem20 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem21 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem22 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem23 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem24 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem25 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem26 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem27 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem28 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem29 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem30 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem31 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem32 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem33 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem34 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem35 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem36 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem37 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem38 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem39 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem40 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem41 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem42 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem43 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem44 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem45 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem46 = New DevComponents.DotNetBar.ButtonItem
        Me.DockContainerItem16 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem17 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem18 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem19 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem20 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem21 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem22 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockContainerItem23 = New DevComponents.DotNetBar.DockContainerItem
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.TabControlPanel7.SuspendLayout()
        Me.TabControlPanel23.SuspendLayout()
        CType(Me.IntIp_SPKNOW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel12.SuspendLayout()
        Me.TabControlPanel15.SuspendLayout()
        CType(Me.BubbleBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonControl1.SuspendLayout()
        Me.RibbonPanel1.SuspendLayout()
        Me.RibbonPanel4.SuspendLayout()
        Me.RibbonPanel3.SuspendLayout()
        Me.RibbonPanel2.SuspendLayout()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar2.SuspendLayout()
        Me.PanelDockContainer1.SuspendLayout()
        Me.NavigationPanePanel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockSite2.SuspendLayout()
        Me.DockSite8.SuspendLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockSite9.SuspendLayout()
        CType(Me.MainBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "001_01.png")
        Me.ImageList1.Images.SetKeyName(1, "001_02.png")
        Me.ImageList1.Images.SetKeyName(2, "001_03.png")
        Me.ImageList1.Images.SetKeyName(3, "001_04.png")
        Me.ImageList1.Images.SetKeyName(4, "001_05.png")
        Me.ImageList1.Images.SetKeyName(5, "001_06.png")
        Me.ImageList1.Images.SetKeyName(6, "001_07.png")
        Me.ImageList1.Images.SetKeyName(7, "001_08.png")
        Me.ImageList1.Images.SetKeyName(8, "001_09.png")
        Me.ImageList1.Images.SetKeyName(9, "001_10.png")
        Me.ImageList1.Images.SetKeyName(10, "001_11.png")
        Me.ImageList1.Images.SetKeyName(11, "001_12.png")
        Me.ImageList1.Images.SetKeyName(12, "001_13.png")
        Me.ImageList1.Images.SetKeyName(13, "001_14.png")
        Me.ImageList1.Images.SetKeyName(14, "001_15.png")
        Me.ImageList1.Images.SetKeyName(15, "001_16.png")
        Me.ImageList1.Images.SetKeyName(16, "001_17.png")
        Me.ImageList1.Images.SetKeyName(17, "001_18.png")
        Me.ImageList1.Images.SetKeyName(18, "001_19.png")
        Me.ImageList1.Images.SetKeyName(19, "001_20.png")
        Me.ImageList1.Images.SetKeyName(20, "001_21.png")
        Me.ImageList1.Images.SetKeyName(21, "001_22.png")
        Me.ImageList1.Images.SetKeyName(22, "001_23.png")
        Me.ImageList1.Images.SetKeyName(23, "001_24.png")
        Me.ImageList1.Images.SetKeyName(24, "001_25.png")
        Me.ImageList1.Images.SetKeyName(25, "001_26.png")
        Me.ImageList1.Images.SetKeyName(26, "001_27.png")
        Me.ImageList1.Images.SetKeyName(27, "001_28.png")
        Me.ImageList1.Images.SetKeyName(28, "001_29.png")
        Me.ImageList1.Images.SetKeyName(29, "001_30.png")
        Me.ImageList1.Images.SetKeyName(30, "001_31.png")
        Me.ImageList1.Images.SetKeyName(31, "001_32.png")
        Me.ImageList1.Images.SetKeyName(32, "001_33.png")
        Me.ImageList1.Images.SetKeyName(33, "001_34.png")
        Me.ImageList1.Images.SetKeyName(34, "001_35.png")
        Me.ImageList1.Images.SetKeyName(35, "001_36.png")
        Me.ImageList1.Images.SetKeyName(36, "001_37.png")
        Me.ImageList1.Images.SetKeyName(37, "001_38.png")
        Me.ImageList1.Images.SetKeyName(38, "001_39.png")
        Me.ImageList1.Images.SetKeyName(39, "001_40.png")
        Me.ImageList1.Images.SetKeyName(40, "001_41.png")
        Me.ImageList1.Images.SetKeyName(41, "001_42.png")
        Me.ImageList1.Images.SetKeyName(42, "001_43.png")
        Me.ImageList1.Images.SetKeyName(43, "001_44.png")
        Me.ImageList1.Images.SetKeyName(44, "001_45.png")
        Me.ImageList1.Images.SetKeyName(45, "001_46.png")
        Me.ImageList1.Images.SetKeyName(46, "001_47.png")
        Me.ImageList1.Images.SetKeyName(47, "001_48.png")
        Me.ImageList1.Images.SetKeyName(48, "001_49.png")
        Me.ImageList1.Images.SetKeyName(49, "001_50.png")
        Me.ImageList1.Images.SetKeyName(50, "001_51.png")
        Me.ImageList1.Images.SetKeyName(51, "001_52.png")
        Me.ImageList1.Images.SetKeyName(52, "001_53.png")
        Me.ImageList1.Images.SetKeyName(53, "001_54.png")
        Me.ImageList1.Images.SetKeyName(54, "001_55.png")
        Me.ImageList1.Images.SetKeyName(55, "001_56.png")
        Me.ImageList1.Images.SetKeyName(56, "001_57.png")
        Me.ImageList1.Images.SetKeyName(57, "001_58.png")
        Me.ImageList1.Images.SetKeyName(58, "001_59.png")
        Me.ImageList1.Images.SetKeyName(59, "001_60.png")
        Me.ImageList1.Images.SetKeyName(60, "download-32.png")
        '
        'ButtonItem7
        '
        Me.ButtonItem7.AutoExpandOnClick = True
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem9, Me.ButtonItem10})
        resources.ApplyResources(Me.ButtonItem7, "ButtonItem7")
        '
        'ButtonItem9
        '
        Me.ButtonItem9.Name = "ButtonItem9"
        resources.ApplyResources(Me.ButtonItem9, "ButtonItem9")
        '
        'ButtonItem10
        '
        Me.ButtonItem10.Name = "ButtonItem10"
        resources.ApplyResources(Me.ButtonItem10, "ButtonItem10")
        '
        'bPopMenu
        '
        Me.bPopMenu.AutoExpandOnClick = True
        Me.bPopMenu.Name = "bPopMenu"
        Me.bPopMenu.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.But_EnAllAco, Me.But_DisAllAco})
        resources.ApplyResources(Me.bPopMenu, "bPopMenu")
        '
        'But_EnAllAco
        '
        Me.But_EnAllAco.Name = "But_EnAllAco"
        resources.ApplyResources(Me.But_EnAllAco, "But_EnAllAco")
        '
        'But_DisAllAco
        '
        Me.But_DisAllAco.Name = "But_DisAllAco"
        resources.ApplyResources(Me.But_DisAllAco, "But_DisAllAco")
        '
        'TabControlPanel7
        '
        resources.ApplyResources(Me.TabControlPanel7, "TabControlPanel7")
        Me.TabControlPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TabControlPanel7.Controls.Add(Me.LabelX39)
        Me.TabControlPanel7.Controls.Add(Me.LabelX20)
        Me.TabControlPanel7.Controls.Add(Me.txt_otherinfo)
        Me.TabControlPanel7.Controls.Add(Me.txt_install)
        Me.TabControlPanel7.Controls.Add(Me.LabelX6)
        Me.TabControlPanel7.Name = "TabControlPanel7"
        Me.HelpProvider1.SetShowHelp(Me.TabControlPanel7, CType(resources.GetObject("TabControlPanel7.ShowHelp"), Boolean))
        Me.TabControlPanel7.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel7.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel7.Style.BorderColor.Alpha = CType(0, Byte)
        Me.TabControlPanel7.Style.BorderColor.Color = System.Drawing.Color.Transparent
        Me.TabControlPanel7.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel7.Style.BorderWidth = 0
        Me.TabControlPanel7.Style.GradientAngle = 90
        '
        'LabelX39
        '
        resources.ApplyResources(Me.LabelX39, "LabelX39")
        Me.LabelX39.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX39.BackgroundStyle.Class = "          "
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.Name = "LabelX39"
        Me.HelpProvider1.SetShowHelp(Me.LabelX39, CType(resources.GetObject("LabelX39.ShowHelp"), Boolean))
        Me.LabelX39.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX20
        '
        resources.ApplyResources(Me.LabelX20, "LabelX20")
        Me.LabelX20.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX20.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX20.BackgroundStyle.BorderBottomWidth = 2
        Me.LabelX20.BackgroundStyle.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.LabelX20.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX20.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.LabelX20.BackgroundStyle.Class = "          "
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Image = CType(resources.GetObject("LabelX20.Image"), System.Drawing.Image)
        Me.LabelX20.Name = "LabelX20"
        Me.HelpProvider1.SetShowHelp(Me.LabelX20, CType(resources.GetObject("LabelX20.ShowHelp"), Boolean))
        '
        'txt_otherinfo
        '
        '
        '
        '
        Me.txt_otherinfo.Border.Class = "TextBoxBorder"
        Me.txt_otherinfo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        resources.ApplyResources(Me.txt_otherinfo, "txt_otherinfo")
        Me.txt_otherinfo.Name = "txt_otherinfo"
        Me.HelpProvider1.SetShowHelp(Me.txt_otherinfo, CType(resources.GetObject("txt_otherinfo.ShowHelp"), Boolean))
        '
        'txt_install
        '
        '
        '
        '
        Me.txt_install.Border.Class = "TextBoxBorder"
        Me.txt_install.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        resources.ApplyResources(Me.txt_install, "txt_install")
        Me.txt_install.Name = "txt_install"
        Me.HelpProvider1.SetShowHelp(Me.txt_install, CType(resources.GetObject("txt_install.ShowHelp"), Boolean))
        '
        'LabelX6
        '
        resources.ApplyResources(Me.LabelX6, "LabelX6")
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.Class = "          "
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Name = "LabelX6"
        Me.HelpProvider1.SetShowHelp(Me.LabelX6, CType(resources.GetObject("LabelX6.ShowHelp"), Boolean))
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ControlContainerItem2
        '
        Me.ControlContainerItem2.AllowItemResize = False
        Me.ControlContainerItem2.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem2.Name = "ControlContainerItem2"
        '
        'ControlContainerItem3
        '
        Me.ControlContainerItem3.AllowItemResize = False
        Me.ControlContainerItem3.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem3.Name = "ControlContainerItem3"
        '
        'ControlContainerItem4
        '
        Me.ControlContainerItem4.AllowItemResize = False
        Me.ControlContainerItem4.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem4.Name = "ControlContainerItem4"
        '
        'ControlContainerItem5
        '
        Me.ControlContainerItem5.AllowItemResize = False
        Me.ControlContainerItem5.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem5.Name = "ControlContainerItem5"
        '
        'ControlContainerItem6
        '
        Me.ControlContainerItem6.AllowItemResize = False
        Me.ControlContainerItem6.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem6.Name = "ControlContainerItem6"
        '
        'ControlContainerItem7
        '
        Me.ControlContainerItem7.AllowItemResize = False
        Me.ControlContainerItem7.MenuVisibility = DevComponents.DotNetBar.eMenuVisibility.VisibleAlways
        Me.ControlContainerItem7.Name = "ControlContainerItem7"
        '
        'TabControlPanel23
        '
        Me.TabControlPanel23.Controls.Add(Me.LabelX17)
        Me.TabControlPanel23.Controls.Add(Me.CheckBoxX1)
        Me.TabControlPanel23.Controls.Add(Me.IntIp_SPKNOW)
        Me.TabControlPanel23.Controls.Add(Me.CheckBoxX2)
        Me.TabControlPanel23.Controls.Add(Me.cmdinc_SKN)
        Me.TabControlPanel23.Controls.Add(Me.LabelX18)
        Me.TabControlPanel23.Controls.Add(Me.cmddec_SKN)
        Me.TabControlPanel23.Controls.Add(Me.Label60)
        resources.ApplyResources(Me.TabControlPanel23, "TabControlPanel23")
        Me.TabControlPanel23.Name = "TabControlPanel23"
        Me.HelpProvider1.SetShowHelp(Me.TabControlPanel23, CType(resources.GetObject("TabControlPanel23.ShowHelp"), Boolean))
        Me.TabControlPanel23.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel23.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel23.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel23.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel23.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel23.Style.GradientAngle = 90
        '
        'LabelX17
        '
        resources.ApplyResources(Me.LabelX17, "LabelX17")
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX17.BackgroundStyle.Class = "          "
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Name = "LabelX17"
        Me.HelpProvider1.SetShowHelp(Me.LabelX17, CType(resources.GetObject("LabelX17.ShowHelp"), Boolean))
        '
        'CheckBoxX1
        '
        Me.CheckBoxX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX1.BackgroundStyle.Class = "          "
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        resources.ApplyResources(Me.CheckBoxX1, "CheckBoxX1")
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.HelpProvider1.SetShowHelp(Me.CheckBoxX1, CType(resources.GetObject("CheckBoxX1.ShowHelp"), Boolean))
        '
        'IntIp_SPKNOW
        '
        '
        '
        '
        Me.IntIp_SPKNOW.AllowEmptyState = False
        Me.IntIp_SPKNOW.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.IntIp_SPKNOW.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntIp_SPKNOW.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        resources.ApplyResources(Me.IntIp_SPKNOW, "IntIp_SPKNOW")
        Me.IntIp_SPKNOW.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Left
        Me.IntIp_SPKNOW.MaxValue = 255
        Me.IntIp_SPKNOW.MinValue = 0
        Me.IntIp_SPKNOW.Name = "IntIp_SPKNOW"
        Me.HelpProvider1.SetShowHelp(Me.IntIp_SPKNOW, CType(resources.GetObject("IntIp_SPKNOW.ShowHelp"), Boolean))
        Me.IntIp_SPKNOW.ShowUpDown = True
        Me.SuperTooltip1.SetSuperTooltip(Me.IntIp_SPKNOW, New DevComponents.DotNetBar.SuperTooltipInfo(resources.GetString("IntIp_SPKNOW.SuperTooltip"), resources.GetString("IntIp_SPKNOW.SuperTooltip1"), resources.GetString("IntIp_SPKNOW.SuperTooltip2"), CType(My.Resources.Resources.Buddy_Chat_32, System.Drawing.Image), Nothing, CType(resources.GetObject("IntIp_SPKNOW.SuperTooltip3"), DevComponents.DotNetBar.eTooltipColor)))
        '
        'CheckBoxX2
        '
        Me.CheckBoxX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBoxX2.BackgroundStyle.Class = "          "
        Me.CheckBoxX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        resources.ApplyResources(Me.CheckBoxX2, "CheckBoxX2")
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.HelpProvider1.SetShowHelp(Me.CheckBoxX2, CType(resources.GetObject("CheckBoxX2.ShowHelp"), Boolean))
        '
        'cmdinc_SKN
        '
        Me.cmdinc_SKN.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdinc_SKN.BackColor = System.Drawing.Color.Transparent
        Me.cmdinc_SKN.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdinc_SKN.FocusCuesEnabled = False
        resources.ApplyResources(Me.cmdinc_SKN, "cmdinc_SKN")
        Me.cmdinc_SKN.Name = "cmdinc_SKN"
        Me.cmdinc_SKN.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(0, 5, 0, 5)
        Me.HelpProvider1.SetShowHelp(Me.cmdinc_SKN, CType(resources.GetObject("cmdinc_SKN.ShowHelp"), Boolean))
        '
        'LabelX18
        '
        resources.ApplyResources(Me.LabelX18, "LabelX18")
        Me.LabelX18.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX18.BackgroundStyle.Class = "          "
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Name = "LabelX18"
        Me.HelpProvider1.SetShowHelp(Me.LabelX18, CType(resources.GetObject("LabelX18.ShowHelp"), Boolean))
        '
        'cmddec_SKN
        '
        Me.cmddec_SKN.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmddec_SKN.BackColor = System.Drawing.Color.Transparent
        Me.cmddec_SKN.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmddec_SKN.FocusCuesEnabled = False
        resources.ApplyResources(Me.cmddec_SKN, "cmddec_SKN")
        Me.cmddec_SKN.Name = "cmddec_SKN"
        Me.cmddec_SKN.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(5, 0, 5, 0)
        Me.HelpProvider1.SetShowHelp(Me.cmddec_SKN, CType(resources.GetObject("cmddec_SKN.ShowHelp"), Boolean))
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.Label60.BackgroundStyle.Class = "          "
        Me.Label60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.Name = "Label60"
        Me.HelpProvider1.SetShowHelp(Me.Label60, CType(resources.GetObject("Label60.ShowHelp"), Boolean))
        Me.SuperTooltip1.SetSuperTooltip(Me.Label60, New DevComponents.DotNetBar.SuperTooltipInfo(resources.GetString("Label60.SuperTooltip"), resources.GetString("Label60.SuperTooltip1"), resources.GetString("Label60.SuperTooltip2"), CType(My.Resources.Resources.Buddy_Chat_32, System.Drawing.Image), Nothing, CType(resources.GetObject("Label60.SuperTooltip3"), DevComponents.DotNetBar.eTooltipColor)))
        '
        'bBack
        '
        Me.bBack.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.bBack.GlobalName = "bBack"
        Me.bBack.Image = My.Resources.Resources._001_23
        Me.bBack.Name = "bBack"
        resources.ApplyResources(Me.bBack, "bBack")
        '
        'bForward
        '
        Me.bForward.GlobalName = "bForward"
        Me.bForward.Image = My.Resources.Resources._001_21
        Me.bForward.Name = "bForward"
        resources.ApplyResources(Me.bForward, "bForward")
        '
        'bStop
        '
        Me.bStop.GlobalName = "bStop"
        Me.bStop.Image = CType(resources.GetObject("bStop.Image"), System.Drawing.Image)
        Me.bStop.Name = "bStop"
        resources.ApplyResources(Me.bStop, "bStop")
        '
        'bRefresh
        '
        Me.bRefresh.GlobalName = "bRefresh"
        Me.bRefresh.Image = CType(resources.GetObject("bRefresh.Image"), System.Drawing.Image)
        Me.bRefresh.Name = "bRefresh"
        resources.ApplyResources(Me.bRefresh, "bRefresh")
        '
        'bSearch
        '
        Me.bSearch.BeginGroup = True
        Me.bSearch.GlobalName = "bSearch"
        Me.bSearch.Image = CType(resources.GetObject("bSearch.Image"), System.Drawing.Image)
        Me.bSearch.Name = "bSearch"
        resources.ApplyResources(Me.bSearch, "bSearch")
        '
        'ButtonItem18
        '
        Me.ButtonItem18.Image = My.Resources.Resources._001_43
        Me.ButtonItem18.Name = "ButtonItem18"
        resources.ApplyResources(Me.ButtonItem18, "ButtonItem18")
        '
        'bHome
        '
        Me.bHome.GlobalName = "bHome"
        Me.bHome.Image = CType(resources.GetObject("bHome.Image"), System.Drawing.Image)
        Me.bHome.Name = "bHome"
        resources.ApplyResources(Me.bHome, "bHome")
        '
        'bAddress
        '
        Me.bAddress.Name = "bAddress"
        Me.bAddress.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'ButtonItem15
        '
        Me.ButtonItem15.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem15.Image = My.Resources.Resources._001_06
        Me.ButtonItem15.Name = "ButtonItem15"
        resources.ApplyResources(Me.ButtonItem15, "ButtonItem15")
        '
        'TabControlPanel12
        '
        Me.TabControlPanel12.Controls.Add(Me.LabelX24)
        resources.ApplyResources(Me.TabControlPanel12, "TabControlPanel12")
        Me.TabControlPanel12.Name = "TabControlPanel12"
        Me.HelpProvider1.SetShowHelp(Me.TabControlPanel12, CType(resources.GetObject("TabControlPanel12.ShowHelp"), Boolean))
        Me.TabControlPanel12.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel12.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.InitializeMenusAndToolbars()
        Me.InitializeRibbon()
        Me.InitializeDockingAndStatusBar()
    End Sub

End Class
