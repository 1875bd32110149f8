' Stand-in for Innovasys DynamicHelp (a help viewer, not to be had here): called members only.
Namespace Windows.Forms.DynamicHelp
    Public Interface IDynamicHelpContext
        Sub Initialize(ByVal Host As IDynamicHelpHost)
        Sub QueryContext(ByVal Keywords As KeywordCollection, ByVal Attributes As AttributeValueCollection)
    End Interface
    Public Interface IDynamicHelpHost
    End Interface
    Public Class DynamicHelpViewer
        Inherits System.Windows.Forms.Control
        Public Event ShowingHelp As EventHandler(Of ShowingHelpEventArgs)
    End Class
    Public Class KeywordCollection
    End Class
    Public Class AttributeValueCollection
    End Class
    Public Class ShowingHelpEventArgs
        Inherits System.EventArgs
    End Class
End Namespace
