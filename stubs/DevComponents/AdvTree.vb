' Stand-in for DevComponents.AdvTree (not served by any registry): called members only.
Namespace AdvTree
    Public Class AdvTree
        Inherits System.Windows.Forms.Control
        Public Event Scroll As ScrollEventHandler
    End Class
    Public Class Node
        Inherits System.ComponentModel.Component
    End Class
    Public Class ColumnHeader
        Inherits System.ComponentModel.Component
    End Class
    Public Class NodeConnector
        Inherits System.ComponentModel.Component
    End Class
End Namespace
