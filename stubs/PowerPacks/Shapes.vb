' Stand-in for Microsoft.VisualBasic.PowerPacks shapes (not to be had here): called members only.
Public Class ShapeContainer
    Inherits System.Windows.Forms.Control
End Class
Public Class OvalShape
    Inherits System.ComponentModel.Component
End Class
