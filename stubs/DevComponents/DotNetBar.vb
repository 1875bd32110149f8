' Stand-in for DevComponents DotNetBar (not served by any registry): called members only.
Namespace DotNetBar
    Public Class BaseItem
        Inherits System.ComponentModel.Component
        Public Event Click As EventHandler
        Public Event ExpandChange As EventHandler
        Public Event EnabledChanged As EventHandler
    End Class
    Public Class ButtonItem
        Inherits BaseItem
    End Class
    Public Class LabelItem
        Inherits BaseItem
    End Class
    Public Class CheckBoxItem
        Inherits BaseItem
    End Class
    Public Class ItemContainer
        Inherits BaseItem
    End Class
    Public Class GalleryContainer
        Inherits ItemContainer
    End Class
    Public Class ControlContainerItem
        Inherits BaseItem
    End Class
    Public Class TextBoxItem
        Inherits BaseItem
        Public Event KeyUp As KeyEventHandler
    End Class
    Public Class ProgressBarItem
        Inherits BaseItem
    End Class
    Public Class QatCustomizeItem
        Inherits BaseItem
    End Class
    Public Class Office2007StartButton
        Inherits ButtonItem
    End Class
    Public Class RibbonTabItem
        Inherits ButtonItem
    End Class
    Public Class RibbonTabItemGroup
        Inherits System.ComponentModel.Component
    End Class
    Public Class SideBarPanelItem
        Inherits BaseItem
    End Class
    Public Class BubbleButton
        Inherits BaseItem
    End Class
    Public Class BubbleBarTab
        Inherits System.ComponentModel.Component
    End Class
    Public Class DockContainerItem
        Inherits BaseItem
    End Class
    Public Class ColorPickerDropDown
        Inherits ButtonItem
        Public Event ColorPreview As EventHandler(Of ColorPreviewEventArgs)
        Public Event SelectedColorChanged As EventHandler
    End Class
    Public Class Command
        Inherits System.ComponentModel.Component
        Public Event Executed As EventHandler
    End Class
    Public Class Bar
        Inherits System.Windows.Forms.Panel
        Public Event Closing As EventHandler(Of BarClosingEventArgs)
    End Class
    Public Class DockSite
        Inherits System.Windows.Forms.Panel
    End Class
    Public Class RibbonBar
        Inherits System.Windows.Forms.Panel
    End Class
    Public Class RibbonControl
        Inherits System.Windows.Forms.Panel
    End Class
    Public Class RibbonPanel
        Inherits System.Windows.Forms.Panel
    End Class
    Public Class SideBar
        Inherits System.Windows.Forms.Panel
        Public Event ExpandedChange As EventHandler
    End Class
    Public Class BubbleBar
        Inherits System.Windows.Forms.Panel
    End Class
    Public Class Office2007Form
        Inherits System.Windows.Forms.Form
    End Class
    Public Class Office2007RibbonForm
        Inherits Office2007Form
    End Class
    Public Class Balloon
        Inherits System.Windows.Forms.Form
    End Class
    Public Class DotNetBarManager
        Inherits System.ComponentModel.Component
        Public Event DockTabClosing As EventHandler(Of DockTabClosingEventArgs)
        Public Event ExpandedChange As EventHandler
        Public Event GotFocus As EventHandler
        Public Event ItemClick As EventHandler
    End Class
    Public Class SuperTooltip
        Inherits System.ComponentModel.Component
    End Class
    Public Class BalloonTip
        Inherits System.ComponentModel.Component
    End Class
    Public Class StyleManager
        Inherits System.ComponentModel.Component
    End Class
    Public Class SuperTooltipInfo
    End Class
    Public Class DocumentBaseContainer
    End Class
    Public Class DocumentBarContainer
        Inherits DocumentBaseContainer
    End Class
    Public Class DocumentDockContainer
        Inherits DocumentBaseContainer
    End Class
    Public Class ClickEventArgs
        Inherits System.EventArgs
    End Class
    Public Class DockTabClosingEventArgs
        Inherits System.EventArgs
    End Class
    Public Class BarClosingEventArgs
        Inherits System.EventArgs
    End Class
    Public Class MarkupLinkClickEventArgs
        Inherits System.EventArgs
    End Class
    Public Class ColorPreviewEventArgs
        Inherits System.EventArgs
    End Class
End Namespace
