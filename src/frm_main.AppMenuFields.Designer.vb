Partial Class frm_main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm
    Implements Innovasys.Windows.Forms.DynamicHelp.IDynamicHelpContext

    Friend WithEvents RibbonTabItem3 As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents RibbonTabItem4 As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents Office2007StartButton1 As DevComponents.DotNetBar.Office2007StartButton
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer3 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents But_createnewfile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents But_loadfile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents But_savefile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents But_close As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GalleryContainer3 As DevComponents.DotNetBar.GalleryContainer
    Friend WithEvents labelItem8 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents RF_1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RF_2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RF_3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RF_4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents QatCustomizeItem1 As DevComponents.DotNetBar.QatCustomizeItem
    Friend WithEvents Lang_dflt As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Lang_en_GB As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Lang_fr_FR As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Lang_de_DE As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Lang_sv_SE As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Lang_nl_NL As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Lang_it_IT As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Lang_de_AT As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Lang_cs_CZ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Lang_sk_SK As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Lang_pl_PL As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Lang_es_ES As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Lang_de_CH As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem53 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem55 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem56 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem57 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem58 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem59 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem60 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem62 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem63 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem64 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem65 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem66 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem67 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar5 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem79 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DotNetBarManager1 As DevComponents.DotNetBar.DotNetBarManager
    Friend WithEvents DockSite4 As DevComponents.DotNetBar.DockSite
End Class
