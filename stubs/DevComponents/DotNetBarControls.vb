' Stand-in for DevComponents DotNetBar's controls (not served by any registry): called members only.
Namespace DotNetBar
    Public Class LabelX
        Inherits System.Windows.Forms.Label
    End Class
    Public Class ButtonX
        Inherits System.Windows.Forms.Button
    End Class
    Public Class PanelEx
        Inherits System.Windows.Forms.Panel
    End Class
    Public Class TabControl
        Inherits System.Windows.Forms.Panel
        Public Event SelectedTabChanged As EventHandler(Of TabStripTabChangedEventArgs)
    End Class
    Public Class TabControlPanel
        Inherits PanelEx
    End Class
    Public Class TabStrip
        Inherits System.Windows.Forms.Control
        Public Event SelectedTabChanged As EventHandler(Of TabStripTabChangedEventArgs)
    End Class
    Public Class TabItem
        Inherits System.ComponentModel.Component
    End Class
    Public Class ElementStyle
    End Class
    Public Class BackgroundColorBlend
    End Class
    Public Class RoundRectangleShapeDescriptor
    End Class
    Public Class TabStripTabChangedEventArgs
        Inherits System.EventArgs
    End Class
    Public Class NavigationPanePanel
        Inherits PanelEx
    End Class
    Public Class PanelDockContainer
        Inherits PanelEx
    End Class
End Namespace
