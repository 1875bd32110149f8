' Stand-in for DevComponents.AdvTree (not served by any registry): called members only.
Namespace AdvTree
    ' A tree with columns, shown as a details list: a node's children are listed, indented,
    ' below it while it is expanded (double-click a row to expand or collapse it).
    Public Class AdvTree
        Inherits System.Windows.Forms.ListView
        Implements System.ComponentModel.ISupportInitialize
        Public Event Scroll As ScrollEventHandler
        Public ReadOnly Property Nodes As NodeCollection
        ''' <summary>
        ''' The connector and node style objects are only held here: this stub draws no connector
        ''' lines and applies no node style, while AdvTree draws its connectors and styles its nodes
        ''' from them.
        ''' </summary>
        Public Property NodesConnector As NodeConnector
        Public Property LinesConnector As NodeConnector
        Public Property NodeStyle As DotNetBar.ElementStyle
        Public ReadOnly Property Styles As New List(Of DotNetBar.ElementStyle)
        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Private mUpdates As Integer
        Private mDirty As Boolean
        Private ReadOnly mImages As New Dictionary(Of String, Integer)

        Public Sub New()
            Nodes = New NodeCollection(Me, Nothing)
            View = View.Details
            FullRowSelect = True
            SmallImageList = New ImageList
        End Sub
        Public Shadows Sub BeginUpdate()
            mUpdates += 1
            MyBase.BeginUpdate()
        End Sub
        Public Shadows Sub EndUpdate()
            mUpdates -= 1
            If mUpdates <= 0 Then
                mUpdates = 0
                If mDirty Then Rebuild()
            End If
            MyBase.EndUpdate()
        End Sub
        ' Nodes were added, removed, shown, hidden, expanded or collapsed.
        Friend Sub Changed()
            mDirty = True
            If mUpdates = 0 Then Rebuild()
        End Sub
        Private Sub Rebuild()
            mDirty = False
            Dim top As ListViewItem = If(Items.Count > 0, TopItem, Nothing)
            Dim rows As New List(Of ListViewItem)
            AddRows(Nodes, rows)
            Items.Clear()
            Items.AddRange(rows.ToArray())
            If top IsNot Nothing AndAlso top.ListView Is Me Then TopItem = top
        End Sub
        Private Sub AddRows(ByVal list As NodeCollection, ByVal rows As List(Of ListViewItem))
            For Each n As Node In list
                If Not n.Visible Then Continue For
                rows.Add(n.Row)
                If n.Expanded Then AddRows(n.Nodes, rows)
            Next
        End Sub
        ' Equal pictures share one entry of the image list, whichever object holds them.
        Friend Function ImageIndexOf(ByVal img As Image) As Integer
            Dim bmp As Bitmap = TryCast(img, Bitmap)
            ' An image that is not a Bitmap gets index -1, so the node shows no picture in this
            ' stub, while AdvTree draws any Image set on a node.
            If bmp Is Nothing Then Return -1
            Dim data = bmp.LockBits(New Rectangle(0, 0, bmp.Width, bmp.Height), Imaging.ImageLockMode.ReadOnly, Imaging.PixelFormat.Format32bppArgb)
            Dim px(bmp.Width * bmp.Height - 1) As Integer
            Runtime.InteropServices.Marshal.Copy(data.Scan0, px, 0, px.Length)
            bmp.UnlockBits(data)
            Dim h As Long = 17
            For Each p As Integer In px
                h = (h * 31 + p) And &HFFFFFFFFFFFFL
            Next
            Dim key As String = bmp.Width & "x" & bmp.Height & ":" & h
            Dim i As Integer
            If Not mImages.TryGetValue(key, i) Then
                i = SmallImageList.Images.Count
                SmallImageList.Images.Add(bmp)
                mImages(key) = i
            End If
            Return i
        End Function
        Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
            Dim it As ListViewItem = GetItemAt(e.X, e.Y)
            If it IsNot Nothing Then
                Dim n As Node = CType(it.Tag, Node)
                n.Expanded = Not n.Expanded
            End If
            MyBase.OnMouseDoubleClick(e)
        End Sub
        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            ' Scroll is raised only here, after a wheel turn, always with ThumbPosition and a
            ' value of 0. Dragging the scroll bar or moving with keys raises nothing in this stub,
            ' unlike AdvTree, which raises Scroll as its view scrolls.
            RaiseEvent Scroll(Me, New ScrollEventArgs(ScrollEventType.ThumbPosition, 0))
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
    Public Class NodeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Node)
        Private ReadOnly mTree As AdvTree
        Private ReadOnly mParent As Node
        Friend Sub New(ByVal tree As AdvTree, ByVal parent As Node)
            mTree = tree
            mParent = parent
        End Sub
        Private Sub Changed()
            Dim t As AdvTree = If(mParent Is Nothing, mTree, mParent.Tree)
            If t IsNot Nothing Then t.Changed()
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Node)
            item.Parent = mParent
            item.RootTree = mTree
            MyBase.InsertItem(index, item)
            If mParent IsNot Nothing Then mParent.UpdateRow()
            Changed()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            Changed()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed()
        End Sub
    End Class
    Public Class Node
        Inherits System.ComponentModel.Component
        Public ReadOnly Property Nodes As NodeCollection
        Public ReadOnly Property Cells As New CellCollection(Me)
        Public Property Parent As Node
        Friend RootTree As AdvTree
        Private mRow As ListViewItem
        Private mImage As Image
        Private mVisible As Boolean = True
        Private mExpanded As Boolean
        Private mExpandVisibility As eNodeExpandVisibility

        Public Sub New()
            Nodes = New NodeCollection(Nothing, Me)
            Cells.Add(New Cell())
        End Sub
        Public Property Text As String
            Get
                Return Cells(0).Text
            End Get
            Set(ByVal value As String)
                Cells(0).Text = value
            End Set
        End Property
        Friend ReadOnly Property Tree As AdvTree
            Get
                Dim n As Node = Me
                While n.Parent IsNot Nothing
                    n = n.Parent
                End While
                Return n.RootTree
            End Get
        End Property
        Public Property Image As Image
            Get
                Return mImage
            End Get
            Set(ByVal value As Image)
                If value Is mImage Then Return
                mImage = value
                If mRow IsNot Nothing AndAlso Tree IsNot Nothing Then mRow.ImageIndex = Tree.ImageIndexOf(value)
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                If value = mVisible Then Return
                mVisible = value
                If Tree IsNot Nothing Then Tree.Changed()
            End Set
        End Property
        Public Property Expanded As Boolean
            Get
                Return mExpanded
            End Get
            Set(ByVal value As Boolean)
                If value = mExpanded Then Return
                mExpanded = value
                UpdateRow()
                If Tree IsNot Nothing Then Tree.Changed()
            End Set
        End Property
        Public Property ExpandVisibility As eNodeExpandVisibility
            Get
                Return mExpandVisibility
            End Get
            Set(ByVal value As eNodeExpandVisibility)
                mExpandVisibility = value
                UpdateRow()
            End Set
        End Property
        Public Sub EnsureVisible()
            If mRow IsNot Nothing AndAlso mRow.ListView IsNot Nothing Then mRow.EnsureVisible()
        End Sub
        ' The node's row in the list: its cells, a +/- mark if it can expand, indented by depth.
        Friend ReadOnly Property Row As ListViewItem
            Get
                If mRow Is Nothing Then
                    mRow = New ListViewItem With {.Tag = Me}
                    Dim p As Node = Parent
                    While p IsNot Nothing
                        mRow.IndentCount += 1
                        p = p.Parent
                    End While
                    If Tree IsNot Nothing Then mRow.ImageIndex = Tree.ImageIndexOf(mImage)
                    UpdateRow()
                End If
                Return mRow
            End Get
        End Property
        Friend Sub UpdateRow()
            If mRow Is Nothing Then Return
            Dim mark As String = ""
            If Nodes.Count > 0 OrElse mExpandVisibility = eNodeExpandVisibility.Visible Then mark = If(mExpanded, "- ", "+ ")
            For i As Integer = 0 To Cells.Count - 1
                Dim t As String = If(i = 0, mark, "") & Cells(i).Text
                If i >= mRow.SubItems.Count Then
                    mRow.SubItems.Add(t)
                ElseIf mRow.SubItems(i).Text <> t Then
                    mRow.SubItems(i).Text = t
                End If
            Next
        End Sub
    End Class
    Public Class CellCollection
        Inherits System.Collections.ObjectModel.Collection(Of Cell)
        Private ReadOnly mNode As Node
        Friend Sub New(ByVal node As Node)
            mNode = node
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Cell)
            item.Parent = mNode
            MyBase.InsertItem(index, item)
            mNode.UpdateRow()
        End Sub
    End Class
    Public Class Cell
        Friend Parent As Node
        Private mText As String = ""
        Public Sub New()
        End Sub
        Public Sub New(ByVal text As String)
            mText = text
        End Sub
        Public Property Text As String
            Get
                Return mText
            End Get
            Set(ByVal value As String)
                mText = value
                If Parent IsNot Nothing Then Parent.UpdateRow()
            End Set
        End Property
    End Class
    Public Class ColumnHeader
        Inherits System.Windows.Forms.ColumnHeader
        Public Shadows ReadOnly Property Width As ColumnWidth
        Public Sub New()
            Width = New ColumnWidth(Me)
        End Sub
        Friend Sub SetWidth(ByVal w As Integer)
            MyBase.Width = w
        End Sub
        Friend Function GetWidth() As Integer
            Return MyBase.Width
        End Function
    End Class
    Public Class ColumnWidth
        Private ReadOnly mHeader As ColumnHeader
        Friend Sub New(ByVal header As ColumnHeader)
            mHeader = header
        End Sub
        Public Property Absolute As Integer
            Get
                Return mHeader.GetWidth()
            End Get
            Set(ByVal value As Integer)
                mHeader.SetWidth(value)
            End Set
        End Property
    End Class
    Public Class NodeConnector
        Inherits System.ComponentModel.Component
        Public Property LineColor As Color
    End Class
End Namespace
