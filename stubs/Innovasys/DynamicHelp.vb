' Stand-in for Innovasys DynamicHelp (a help viewer, not to be had here): called members only.
Namespace Windows.Forms.DynamicHelp
    Public Interface IDynamicHelpContext
        Sub Initialize(ByVal Host As IDynamicHelpHost)
        Sub QueryContext(ByVal Keywords As KeywordCollection, ByVal Attributes As AttributeValueCollection)
    End Interface

    Public Interface IDynamicHelpHost
        Sub ContextChanged()
    End Interface

    Public Class KeywordCollection
        Inherits List(Of String)
    End Class

    Public Class AttributeValueCollection
        Inherits Dictionary(Of String, String)
    End Class

    Public Class ShowingHelpEventArgs
        Inherits System.EventArgs
        Public Property Href As String
        Public Property CancelDefault As Boolean
    End Class

    ''' <summary>
    ''' Lists the keywords that its context gives for the focused page; clicking one raises
    ''' ShowingHelp with a link to that keyword's page in the help folder.
    ''' </summary>
    Public Class DynamicHelpViewer
        Inherits System.Windows.Forms.ListBox
        Implements IDynamicHelpHost

        Public Event ShowingHelp As EventHandler(Of ShowingHelpEventArgs)
        Private mContext As IDynamicHelpContext
        Private mFolder As String

        Public Sub Initialize(ByVal context As IDynamicHelpContext, ByVal keywordFile As String, ByVal helpFile As String, ByVal helpFolder As String)
            mContext = context
            mFolder = helpFolder.Replace("\", "/")
            context.Initialize(Me)
            ContextChanged()
        End Sub

        Public Sub ContextChanged() Implements IDynamicHelpHost.ContextChanged
            Dim keywords As New KeywordCollection
            mContext.QueryContext(keywords, New AttributeValueCollection)
            Items.Clear()
            Items.AddRange(keywords.ToArray())
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            If SelectedItem Is Nothing Then Exit Sub
            Dim args As New ShowingHelpEventArgs With {.Href = mFolder.TrimEnd("/"c) & "/" & SelectedItem.ToString().Replace(" ", "_") & ".htm"}
            RaiseEvent ShowingHelp(Me, args)
        End Sub
    End Class
End Namespace
