Imports Innovasys.Windows.Forms.DynamicHelp
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports DevComponents.AdvTree

Partial Class frm_main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm
    Implements IDynamicHelpContext

    Friend WithEvents DockSite1 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite2 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite3 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite5 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite6 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite7 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite8 As DevComponents.DotNetBar.DockSite
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents USBprogbar As DevComponents.DotNetBar.ProgressBarItem
    Friend WithEvents lbl_mictype As DevComponents.DotNetBar.LabelItem
    Friend WithEvents lblfirmware As DevComponents.DotNetBar.LabelItem
    Friend WithEvents lbl_language As DevComponents.DotNetBar.LabelItem
    Friend WithEvents RibbonBar7 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem90 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents But_office2007blue As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents But_office2007black As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents But_office2007silver As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents But_office2007vistaglass As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonTabItemGroup1 As DevComponents.DotNetBar.RibbonTabItemGroup
    Friend WithEvents buttonStyleCustom As DevComponents.DotNetBar.ColorPickerDropDown
    Friend WithEvents bPopMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents But_EnAllAco As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents But_DisAllAco As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SysPWstat As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer4 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer7 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents BubbleButton15 As DevComponents.DotNetBar.BubbleButton
    Friend WithEvents TabControlPanel12 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LVfaults As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TabControlPanel15 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents RibbonBar9 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ItemContainer6 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents AR_always As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents AR_prompt As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents AR_never As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents RibbonBar10 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ItemContainer8 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents AB_always As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents AB_prompt As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents AB_never As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents RibbonBar6 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem14 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar3 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents Q_butWiz As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents QBut_password As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents BubbleButton16 As DevComponents.DotNetBar.BubbleButton
    Private WithEvents bBack As DevComponents.DotNetBar.ButtonItem
    Private WithEvents bForward As DevComponents.DotNetBar.ButtonItem
End Class
