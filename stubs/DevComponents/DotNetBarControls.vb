' Stand-in for DevComponents DotNetBar's controls (not served by any registry): called members only.
Namespace DotNetBar
    Public Class LabelX
        Inherits System.Windows.Forms.Label
        ''' <summary>
        ''' DotNetBar's LabelX draws its background, border and text from BackgroundStyle,
        ''' TextAlignment, TextLineAlignment and ImagePosition. In this stub those properties are
        ''' only stored, and the base Label draws the text as usual.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property TextAlignment As StringAlignment
        Public Property TextLineAlignment As StringAlignment
        Public Property WordWrap As Boolean
        Public Property ImagePosition As eImagePosition
    End Class
    Public Class ButtonX
        Inherits System.Windows.Forms.Button
        Public Property ColorTable As eButtonColor
        ' An Object, as the wizard binds it to the saved eStyle setting as well as setting an eDotNetBarStyle.
        Public Property Style As Object
        Public Property TextAlignment As eButtonTextAlignment
        Public Property FocusCuesEnabled As Boolean = True
        Public Property Shape As RoundRectangleShapeDescriptor
        Public Property AutoCheckOnClick As Boolean
        Private mChecked As Boolean
        ' A checked button shows pressed (flat, highlighted).
        Public Property Checked As Boolean
            Get
                Return mChecked
            End Get
            Set(ByVal value As Boolean)
                mChecked = value
                ' This stub shows the checked state by switching the base Button's FlatStyle, so
                ' setting Checked overwrites any FlatStyle set before it. DotNetBar's ButtonX
                ' paints its checked state itself.
                FlatStyle = If(value, FlatStyle.Flat, FlatStyle.Standard)
            End Set
        End Property
        ' A brief highlight that draws the eye; nothing else depends on it.
        Public Sub Pulse()
        End Sub
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If AutoCheckOnClick Then Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
    End Class
    Public Class PanelEx
        Inherits System.Windows.Forms.Panel
        ''' <summary>
        ''' Style is only stored here, and the base Panel paints plain. DotNetBar's PanelEx paints
        ''' its background colours, gradient and border from it.
        ''' </summary>
        Public ReadOnly Property Style As New ItemStyle
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property CanvasColor As Color
    End Class
    ' A row of tab headers above the attached panel of the selected tab.
    Public Class TabControl
        Inherits System.Windows.Forms.Panel
        Implements System.ComponentModel.ISupportInitialize
        Public Event SelectedTabChanged As EventHandler(Of TabStripTabChangedEventArgs)
        Public ReadOnly Property Tabs As TabsCollection
        Public ReadOnly Property ColorScheme As New TabColorScheme
        ''' <summary>
        ''' The stub handles no dragging, so tabs never move whatever this is set to. DotNetBar's
        ''' TabControl lets the user drag tabs into a new order when it is true.
        ''' </summary>
        Public Property CanReorderTabs As Boolean
        Public Property SelectedTabFont As Font
        Public Property Style As eTabStripStyle
        Public Property TabLayoutType As eTabLayoutType
        Private mIndex As Integer
        Private mTabsVisible As Boolean = True
        Private ReadOnly mHeads As New List(Of KeyValuePair(Of TabItem, Rectangle))

        Public Sub New()
            Tabs = New TabsCollection(Me)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub
        Public Property TabsVisible As Boolean
            Get
                Return mTabsVisible
            End Get
            Set(ByVal value As Boolean)
                mTabsVisible = value
                UpdateTabs()
            End Set
        End Property
        Public Property SelectedTabIndex As Integer
            Get
                Return mIndex
            End Get
            Set(ByVal value As Integer)
                If value = mIndex Then Return
                Dim old As TabItem = SelectedTab
                mIndex = value
                UpdateTabs()
                RaiseEvent SelectedTabChanged(Me, New TabStripTabChangedEventArgs(old, SelectedTab))
            End Set
        End Property
        Public Property SelectedTab As TabItem
            Get
                If mIndex >= 0 AndAlso mIndex < Tabs.Count Then Return Tabs(mIndex)
                Return Nothing
            End Get
            Set(ByVal value As TabItem)
                SelectedTabIndex = Tabs.IndexOf(value)
            End Set
        End Property
        ' Shows the selected tab's panel alone and lays out the headers, wrapping into rows.
        Friend Sub UpdateTabs()
            For i As Integer = 0 To Tabs.Count - 1
                Dim c As Control = Tabs(i).AttachedControl
                If c Is Nothing Then Continue For
                c.Dock = DockStyle.Fill
                c.Visible = (i = mIndex)
            Next
            mHeads.Clear()
            Dim x As Integer = 0, y As Integer = 0, h As Integer = Font.Height + 8
            If mTabsVisible Then
                For Each t As TabItem In Tabs
                    If Not t.Visible Then Continue For
                    Dim w As Integer = TextRenderer.MeasureText(t.Text, Font).Width + 16
                    If x > 0 AndAlso x + w > Width Then x = 0 : y += h
                    mHeads.Add(New KeyValuePair(Of TabItem, Rectangle)(t, New Rectangle(x, y, w, h)))
                    x += w
                Next
                If mHeads.Count > 0 Then y += h
            End If
            Padding = New Padding(0, y, 0, 0)
            Invalidate()
        End Sub
        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            UpdateTabs()
        End Sub
        ''' <summary>
        ''' Headers are drawn with system brushes and the control's Font, so ColorScheme, Style,
        ''' TabLayoutType and SelectedTabFont change nothing in this stub. DotNetBar's TabControl
        ''' draws its tabs from them.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each hd In mHeads
                Dim r As Rectangle = hd.Value
                e.Graphics.FillRectangle(If(hd.Key Is SelectedTab, SystemBrushes.Window, SystemBrushes.ControlLight), r)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width - 1, r.Height - 1)
                TextRenderer.DrawText(e.Graphics, hd.Key.Text, Font, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim hit = mHeads.Find(Function(hd) hd.Value.Contains(e.Location))
            If hit.Key IsNot Nothing Then SelectedTab = hit.Key
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            UpdateTabs()
        End Sub
    End Class
    Public Class TabsCollection
        Inherits System.Collections.ObjectModel.Collection(Of TabItem)
        Private ReadOnly mOwner As TabControl
        Public Sub New(ByVal owner As TabControl)
            mOwner = owner
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As TabItem)
            MyBase.InsertItem(index, item)
            item.Owner = mOwner
            mOwner.UpdateTabs()
        End Sub
    End Class
    Public Class TabColorScheme
        Public Property TabBackground As Color
        Public Property TabBackground2 As Color
        Public Property TabBorder As Color
        Public Property TabPanelBorder As Color
        Public Property TabItemBorder As Color
        Public Property TabItemBorderDark As Color
        Public Property TabItemBorderLight As Color
        Public Property TabItemHotBackground As Color
        Public Property TabItemHotBorder As Color
        Public Property TabItemHotBorderDark As Color
        Public Property TabItemHotBorderLight As Color
        Public Property TabItemSelectedBorder As Color
        Public Property TabItemSelectedBorderDark As Color
        Public Property TabItemSelectedBorderLight As Color
        Public ReadOnly Property TabItemBackgroundColorBlend As New List(Of BackgroundColorBlend)
        Public ReadOnly Property TabItemHotBackgroundColorBlend As New List(Of BackgroundColorBlend)
        Public ReadOnly Property TabItemSelectedBackgroundColorBlend As New List(Of BackgroundColorBlend)
    End Class
    Public Class TabControlPanel
        Inherits PanelEx
        Public Property TabItem As TabItem
    End Class
    ' Stands in for the tabs of the MDI children; the program has none, so it keeps its settings only.
    Public Class TabStrip
        Inherits System.Windows.Forms.Control
        Public Event SelectedTabChanged As EventHandler(Of TabStripTabChangedEventArgs)
        Public Property AutoSelectAttachedControl As Boolean
        Public Property CanReorderTabs As Boolean
        Public Property CloseButtonOnTabsVisible As Boolean
        Public Property CloseButtonPosition As eTabCloseButtonPosition
        Public Property CloseButtonVisible As Boolean
        Public Property MdiForm As Form
        Public Property MdiTabbedDocuments As Boolean
        Public Property SelectedTab As TabItem
        Public Property SelectedTabFont As Font
        Public Property Style As eTabStripStyle
        Public Property TabAlignment As eTabStripAlignment
        Public Property TabLayoutType As eTabLayoutType
    End Class
    Public Class TabItem
        Inherits System.ComponentModel.Component
        Friend Owner As TabControl
        Private mText As String = ""
        Private mVisible As Boolean = True
        Private mAttached As Control
        Public Property Name As String
        Public Property Image As Image
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
        Public Property Text As String
            Get
                Return mText
            End Get
            Set(ByVal value As String)
                mText = value
                If Owner IsNot Nothing Then Owner.UpdateTabs()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                If Owner IsNot Nothing Then Owner.UpdateTabs()
            End Set
        End Property
        Public Property AttachedControl As Control
            Get
                Return mAttached
            End Get
            Set(ByVal value As Control)
                mAttached = value
                If Owner IsNot Nothing Then Owner.UpdateTabs()
            End Set
        End Property
    End Class
    Public Class ElementStyle
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorGradientAngle As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BorderColor As Color
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTop As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColor As Color
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextShadowColor As Color
        Public Property TextShadowOffset As Point
        Public Property WordWrap As Boolean
        Public Property PaddingTop As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property PaddingBottom As Integer
        Public Property Font As Font
    End Class
    ' A colour of an ItemStyle: a plain colour or a part of the colour scheme.
    Public Class ItemStyleColor
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
        Public Property Alpha As Byte = 255
    End Class
    ' The Style of the panels (PanelEx, TabControlPanel…).
    Public Class ItemStyle
        Public ReadOnly Property BackColor1 As New ItemStyleColor
        Public ReadOnly Property BackColor2 As New ItemStyleColor
        Public ReadOnly Property BorderColor As New ItemStyleColor
        Public ReadOnly Property ForeColor As New ItemStyleColor
        Public Property GradientAngle As Integer
        Public Property Alignment As StringAlignment
        Public Property Border As eBorderType
        Public Property BorderSide As eBorderSide
        Public Property BorderWidth As Integer
    End Class
    Public Class BackgroundColorBlend
        Public Property Color As Color
        Public Property Position As Single
        Public Sub New(ByVal color As Color, ByVal position As Single)
            Me.Color = color : Me.Position = position
        End Sub
    End Class
    Public Class RoundRectangleShapeDescriptor
        Public Property TopLeft As Integer
        Public Property TopRight As Integer
        Public Property BottomLeft As Integer
        Public Property BottomRight As Integer
        Public Sub New(ByVal topLeft As Integer, ByVal topRight As Integer, ByVal bottomLeft As Integer, ByVal bottomRight As Integer)
            Me.TopLeft = topLeft : Me.TopRight = topRight : Me.BottomLeft = bottomLeft : Me.BottomRight = bottomRight
        End Sub
    End Class
    Public Class TabStripTabChangedEventArgs
        Inherits System.EventArgs
        Public ReadOnly Property OldTab As TabItem
        Public ReadOnly Property NewTab As TabItem
        Public Sub New(ByVal oldTab As TabItem, ByVal newTab As TabItem)
            Me.OldTab = oldTab : Me.NewTab = newTab
        End Sub
    End Class
    Public Class NavigationPanePanel
        Inherits PanelEx
        Public Property ParentItem As BaseItem
    End Class
    Public Class PanelDockContainer
        Inherits PanelEx
    End Class
End Namespace
