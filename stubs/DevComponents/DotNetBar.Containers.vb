' Stand-in for DevComponents DotNetBar (not served by any registry): bars, ribbon, docking, tooltips and forms, as plain Windows Forms controls.
Namespace DotNetBar
    ' A toolbar or status bar showing its items in a row or, with LayoutType DockContainer, its
    ' DockContainerItems as tabs: a tab strip (with a close button) and the selected item's Control.
    Public Class Bar
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize
        Public Event Closing As EventHandler(Of BarClosingEventArgs)
        Private ReadOnly m_Flow As New ItemFlow With {.Dock = DockStyle.Fill, .AutoSize = False}
        Private ReadOnly m_Content As New Panel With {.Dock = DockStyle.Fill}
        Private ReadOnly m_Strip As New Panel With {.Height = 26}
        Private ReadOnly m_Tabs As New ItemFlow With {.Dock = DockStyle.Fill, .AutoSize = False}
        Private ReadOnly m_Close As New Button With {.Text = "X", .Dock = DockStyle.Right, .Width = 26}
        Private m_Layout As eLayoutType = eLayoutType.Toolbar
        Private m_Selected As DockContainerItem
        Private m_DockSide As eDockSide
        Private m_DockSideSet As Boolean
        Public ReadOnly Property Items As ItemList(Of BaseItem)
        Public Property AlwaysDisplayDockTab As Boolean
        ''' <summary>
        ''' AutoHide, the CanDock flags, CanHide and CanUndock are only stored. This Bar cannot be
        ''' dragged to another side, floated or auto-hidden, whereas DotNetBar's Bar lets the user
        ''' do each of these unless the matching flag turns it off.
        ''' </summary>
        Public Property AutoHide As Boolean
        Public Property AutoSyncBarCaption As Boolean
        Public Property BarType As eBarType
        Public Property CanCustomize As Boolean = True
        Public Property CanDockBottom As Boolean = True
        Public Property CanDockDocument As Boolean
        Public Property CanDockLeft As Boolean = True
        Public Property CanDockRight As Boolean = True
        Public Property CanDockTop As Boolean = True
        Public Property CanHide As Boolean
        Public Property CanUndock As Boolean = True
        Public Property CloseSingleTab As Boolean
        Public Property DisplayMoreItemsOnMenu As Boolean
        Public Property DockLine As Integer
        Public Property DockOrientation As eOrientation
        Public Property DockTabAlignment As eTabStripAlignment
        Public Property DockTabCloseButtonVisible As Boolean
        Public Property FadeEffect As Boolean
        Public Property GrabHandleStyle As eGrabHandleStyle
        Public Property Images As ImageList
        Public Property PaddingTop As Integer
        Public Property RoundCorners As Boolean = True
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property TabNavigation As Boolean

        Public Sub New()
            Items = New ItemList(Of BaseItem)(Me, AddressOf Rebuild)
            SetStyle(ControlStyles.Selectable, True)
            Height = 28
            m_Strip.Controls.Add(m_Tabs) : m_Strip.Controls.Add(m_Close)
            AddHandler m_Close.Click, AddressOf CloseSelected
            Controls.Add(m_Flow)
        End Sub

        Public Property LayoutType As eLayoutType
            Get
                Return m_Layout
            End Get
            Set(ByVal value As eLayoutType)
                m_Layout = value
                If value = eLayoutType.DockContainer AndAlso Not Controls.Contains(m_Content) Then
                    Controls.Remove(m_Flow) : Controls.Add(m_Content) : Controls.Add(m_Strip)
                End If
                Rebuild()
            End Set
        End Property
        ' Where the bar is docked; unless set, taken from the dock site it sits in.
        Public Property DockSide As eDockSide
            Get
                If m_DockSideSet Then Return m_DockSide
                Select Case If(Parent Is Nothing, DockStyle.None, Parent.Dock)
                    Case DockStyle.Fill : Return eDockSide.Document
                    Case DockStyle.Left : Return eDockSide.Left
                    Case DockStyle.Right : Return eDockSide.Right
                    Case DockStyle.Top : Return eDockSide.Top
                End Select
                Return eDockSide.Bottom
            End Get
            Set(ByVal value As eDockSide)
                m_DockSide = value : m_DockSideSet = True
            End Set
        End Property
        Public Property SelectedDockContainerItem As DockContainerItem
            Get
                Return m_Selected
            End Get
            Set(ByVal value As DockContainerItem)
                m_Selected = value : ShowSelected()
            End Set
        End Property
        ' The index of the selected tab in Items; -1 when none is (always, unless laid out as DockContainer).
        Public Property SelectedDockTab As Integer
            Get
                Return If(m_Selected Is Nothing, -1, Items.IndexOf(m_Selected))
            End Get
            Set(ByVal value As Integer)
                If m_Layout = eLayoutType.DockContainer AndAlso value >= 0 AndAlso value < Items.Count Then SelectedDockContainerItem = Items(value)
            End Set
        End Property
        Friend ReadOnly Property Manager As DotNetBarManager
            Get
                Dim s = TryCast(Parent, DockSite)
                Return If(s Is Nothing, Nothing, s.Manager)
            End Get
        End Property

        Friend Sub Rebuild()
            If m_Layout <> eLayoutType.DockContainer Then
                ItemFlow.Fill(m_Flow, Items)
                Return
            End If
            m_Strip.Dock = If(DockTabAlignment = eTabStripAlignment.Bottom, DockStyle.Bottom, DockStyle.Top)
            m_Close.Visible = DockTabCloseButtonVisible
            For Each it As DockContainerItem In Items
                Dim c As Control = it.Control
                If c IsNot Nothing AndAlso c.Parent IsNot m_Content Then
                    If TypeOf c Is Form Then CType(c, Form).FormBorderStyle = FormBorderStyle.None
                    c.Dock = DockStyle.Fill : c.Visible = False : m_Content.Controls.Add(c)
                End If
            Next
            ItemFlow.Fill(m_Tabs, Items)
            If m_Selected IsNot Nothing AndAlso Items.Contains(m_Selected) Then ShowSelected() Else SelectLastVisible()
        End Sub
        ' Marks the selected tab and shows its control alone (a form shown for the first time loads then).
        Friend Sub ShowSelected()
            If m_Layout <> eLayoutType.DockContainer Then Return
            For Each it As DockContainerItem In Items
                If it.ItemControl IsNot Nothing Then CType(it.ItemControl, CheckBox).Checked = it Is m_Selected
                If it.Control IsNot Nothing AndAlso it.Control.Parent Is m_Content Then it.Control.Visible = it Is m_Selected
            Next
        End Sub
        Private Sub SelectLastVisible()
            m_Selected = Nothing
            For Each it As BaseItem In Items
                If it.Visible Then m_Selected = it
            Next
            ShowSelected()
        End Sub
        ' The tab's close button: DockTabClosing may cancel; RemoveDockTab removes the tab, else it is hidden.
        Private Sub CloseSelected(ByVal sender As Object, ByVal e As EventArgs)
            Dim it As DockContainerItem = m_Selected
            If it Is Nothing Then Return
            Dim a As New DockTabClosingEventArgs(it)
            If Manager IsNot Nothing Then Manager.OnDockTabClosing(a)
            If a.Cancel Then Return
            If a.RemoveDockTab Then
                Items.Remove(it)
                If it.Control IsNot Nothing Then it.Control.Dispose()
            Else
                it.Visible = False
                SelectLastVisible()
            End If
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Rebuild()
        End Sub
    End Class

    ' Hosts its Bars: filling a side or document site, stacked in a top or bottom one (which takes their height).
    Public Class DockSite
        Inherits Panel
        Friend Manager As DotNetBarManager
        Public Property DocumentDockContainer As DocumentDockContainer
        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            If Dock = DockStyle.None Then Return
            Dim across As Boolean = Dock = DockStyle.Top OrElse Dock = DockStyle.Bottom
            Dim y As Integer = 0
            For Each c As Control In Controls
                If c.Dock <> DockStyle.None Then c.Dock = DockStyle.None
                If across Then c.SetBounds(0, y, ClientSize.Width, c.Height) : y += c.Height Else c.SetBounds(0, 0, ClientSize.Width, ClientSize.Height)
            Next
            If across Then
                Height = y
            ElseIf Dock = DockStyle.Left OrElse Dock = DockStyle.Right Then
                Width = If(Controls.Count = 0, 0, SiteWidth())
            End If
            MyBase.OnLayout(e)
        End Sub
        Private Function SiteWidth() As Integer
            If DocumentDockContainer IsNot Nothing Then
                For Each d In DocumentDockContainer.Documents
                    If TypeOf d Is DocumentBarContainer Then Return CType(d, DocumentBarContainer).Width
                Next
            End If
            Return 200
        End Function
    End Class

    Public Class DocumentBaseContainer
    End Class
    Public Class DocumentBarContainer
        Inherits DocumentBaseContainer
        Public ReadOnly Property Bar As Bar
        Public ReadOnly Property Width As Integer
        Public ReadOnly Property Height As Integer
        Public Sub New(ByVal bar As Bar, ByVal width As Integer, ByVal height As Integer)
            Me.Bar = bar : Me.Width = width : Me.Height = height
        End Sub
    End Class
    Public Class DocumentDockContainer
        Inherits DocumentBaseContainer
        Public ReadOnly Property Documents As New List(Of DocumentBaseContainer)
        Public Property Orientation As eOrientation
        Public Sub New()
        End Sub
        Public Sub New(ByVal documents As DocumentBaseContainer(), ByVal orientation As eOrientation)
            Me.Documents.AddRange(documents) : Me.Orientation = orientation
        End Sub
    End Class

    ' Keeps the dock sites of a form (docking each one to its side unless its Dock is set) and so their Bars.
    Public Class DotNetBarManager
        Inherits System.ComponentModel.Component
        Public Event DockTabClosing As EventHandler(Of DockTabClosingEventArgs)
        Public Event ExpandedChange As EventHandler
        Public Event GotFocus As EventHandler
        Public Event ItemClick As EventHandler
        Private ReadOnly m_Sites(8) As DockSite
        Private m_LayoutFile As String
        Private m_Form As Form
        Public ReadOnly Property AutoDispatchShortcuts As New List(Of eShortcut)
        Public Property LicenseKey As String = ""
        Public Property ParentForm As Form
            Get
                Return m_Form
            End Get
            Set(ByVal value As Form)
                m_Form = value
                If value IsNot Nothing Then AddHandler value.Load, AddressOf FormLoad
            End Set
        End Property
        ' The document dock site takes the place of the form's MDI client area, which would cover it.
        Private Sub FormLoad(ByVal sender As Object, ByVal e As EventArgs)
            If FillDockSite Is Nothing Then Return
            For Each c As Control In m_Form.Controls
                If TypeOf c Is MdiClient Then c.Visible = False
            Next
        End Sub
        Public Property ShowFullMenusOnHover As Boolean
        Public Property ShowResetButton As Boolean
        Public Property Style As eDotNetBarStyle
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Private Sub Attach(ByVal i As Integer, ByVal site As DockSite, ByVal side As DockStyle)
            m_Sites(i) = site
            If site Is Nothing Then Return
            site.Manager = Me
            If site.Dock = DockStyle.None Then site.Dock = side
        End Sub
        Public Property FillDockSite As DockSite
            Get
                Return m_Sites(0)
            End Get
            Set(ByVal value As DockSite)
                Attach(0, value, DockStyle.Fill)
            End Set
        End Property
        Public Property LeftDockSite As DockSite
            Get
                Return m_Sites(1)
            End Get
            Set(ByVal value As DockSite)
                Attach(1, value, DockStyle.Left)
            End Set
        End Property
        Public Property RightDockSite As DockSite
            Get
                Return m_Sites(2)
            End Get
            Set(ByVal value As DockSite)
                Attach(2, value, DockStyle.Right)
            End Set
        End Property
        Public Property TopDockSite As DockSite
            Get
                Return m_Sites(3)
            End Get
            Set(ByVal value As DockSite)
                Attach(3, value, DockStyle.Top)
            End Set
        End Property
        Public Property BottomDockSite As DockSite
            Get
                Return m_Sites(4)
            End Get
            Set(ByVal value As DockSite)
                Attach(4, value, DockStyle.Bottom)
            End Set
        End Property
        Public Property ToolbarLeftDockSite As DockSite
            Get
                Return m_Sites(5)
            End Get
            Set(ByVal value As DockSite)
                Attach(5, value, DockStyle.Left)
            End Set
        End Property
        Public Property ToolbarRightDockSite As DockSite
            Get
                Return m_Sites(6)
            End Get
            Set(ByVal value As DockSite)
                Attach(6, value, DockStyle.Right)
            End Set
        End Property
        Public Property ToolbarTopDockSite As DockSite
            Get
                Return m_Sites(7)
            End Get
            Set(ByVal value As DockSite)
                Attach(7, value, DockStyle.Top)
            End Set
        End Property
        Public Property ToolbarBottomDockSite As DockSite
            Get
                Return m_Sites(8)
            End Get
            Set(ByVal value As DockSite)
                Attach(8, value, DockStyle.Bottom)
            End Set
        End Property

        ' The Bars on the dock sites.
        Public ReadOnly Property Bars As List(Of Bar)
            Get
                Dim l As New List(Of Bar)
                For Each s As DockSite In m_Sites
                    If s Is Nothing Then Continue For
                    For Each c As Control In s.Controls
                        If TypeOf c Is Bar Then l.Add(CType(c, Bar))
                    Next
                Next
                Return l
            End Get
        End Property
        ' The layout file only lists the bars; loading it changes nothing.
        Public Sub SaveLayout(ByVal fileName As String)
            Dim names As New List(Of String)
            For Each b As Bar In Bars
                names.Add(b.Name)
            Next
            IO.File.WriteAllLines(fileName, names)
        End Sub
        Public Sub LoadLayout(ByVal fileName As String)
            ' DotNetBar's LoadLayout restores the bars' saved docking layout from the file. Here
            ' only the file name is kept and the file is never read.
            m_LayoutFile = fileName
        End Sub
        Public Sub ResetUsageData()
        End Sub
        Friend Sub OnDockTabClosing(ByVal e As DockTabClosingEventArgs)
            RaiseEvent DockTabClosing(Me, e)
        End Sub
        Friend Sub OnItemClick(ByVal item As BaseItem)
            RaiseEvent ItemClick(item, EventArgs.Empty)
        End Sub
    End Class

    ' The quick-access buttons in a row at the top, the tabs (with the start button) under them,
    ' and below those the RibbonPanel of the selected tab.
    Public Class RibbonControl
        Inherits Panel
        Private Const RowHeight As Integer = 26
        Private ReadOnly m_Qat As New ItemFlow
        Private ReadOnly m_TabRow As New ItemFlow
        Private m_Selected As RibbonTabItem
        Public ReadOnly Property Items As ItemList(Of BaseItem)
        Public ReadOnly Property QuickToolbarItems As ItemList(Of BaseItem)
        Public ReadOnly Property TabGroups As New ItemList(Of RibbonTabItemGroup)(Nothing, Nothing)
        Public Property BackgroundStyle As New ElementStyle
        ''' <summary>
        ''' CaptionVisible, KeyTipsFont and TabGroups are only held. This stub draws no caption, key
        ''' tips or tab group headers, all of which DotNetBar's RibbonControl can show.
        ''' </summary>
        Public Property CaptionVisible As Boolean
        Public Property KeyTipsFont As Font
        Public Property Style As eDotNetBarStyle
        Public Property TabGroupHeight As Integer
        Public Property TabGroupsVisible As Boolean
        Public Sub New()
            Items = New ItemList(Of BaseItem)(Me, AddressOf RebuildTabs)
            QuickToolbarItems = New ItemList(Of BaseItem)(Me, Sub() ItemFlow.Fill(m_Qat, QuickToolbarItems))
            Dock = DockStyle.Top : Height = 170
            Controls.Add(m_Qat) : Controls.Add(m_TabRow)
        End Sub
        Private Sub RebuildTabs()
            ItemFlow.Fill(m_TabRow, Items)
            Dim sel As RibbonTabItem = Nothing
            For Each it As BaseItem In Items
                If TypeOf it Is RibbonTabItem AndAlso (sel Is Nothing OrElse it.Checked) Then sel = CType(it, RibbonTabItem)
            Next
            SelectedRibbonTabItem = sel
        End Sub
        Public Property SelectedRibbonTabItem As RibbonTabItem
            Get
                Return m_Selected
            End Get
            Set(ByVal value As RibbonTabItem)
                m_Selected = value
                For Each it As BaseItem In Items
                    Dim t = TryCast(it, RibbonTabItem)
                    If t Is Nothing Then Continue For
                    t.SetChecked(t Is value)
                    If t.Panel IsNot Nothing Then t.Panel.Visible = t Is value
                Next
                PerformLayout()
            End Set
        End Property
        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            m_Qat.Location = New Point(0, 0)
            m_TabRow.Location = New Point(0, RowHeight)
            For Each c As Control In Controls
                If Not TypeOf c Is RibbonPanel Then Continue For
                If c.Dock <> DockStyle.None Then c.Dock = DockStyle.None
                c.SetBounds(0, 2 * RowHeight, ClientSize.Width, Math.Max(0, ClientSize.Height - 2 * RowHeight))
            Next
            MyBase.OnLayout(e)
        End Sub
    End Class

    ' The RibbonBars of a ribbon tab, side by side.
    Public Class RibbonPanel
        Inherits FlowLayoutPanel
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property Style As New ElementStyle
        Public Property StyleMouseDown As New ElementStyle
        Public Property StyleMouseOver As New ElementStyle
        Public Sub New()
            WrapContents = False
        End Sub
    End Class

    ' A group of ribbon items in a row, its title (Text) under them.
    Public Class RibbonBar
        Inherits FlowLayoutPanel
        Public ReadOnly Property Items As ItemList(Of BaseItem)
        ''' <summary>
        ''' AutoOverflowEnabled is only stored. A RibbonBar that lacks room here is clipped, while
        ''' DotNetBar's RibbonBar collapses into a single button that opens its items.
        ''' </summary>
        Public Property AutoOverflowEnabled As Boolean
        Public Property BackgroundMouseOverStyle As New ElementStyle
        Public Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property LicenseKey As String = ""
        Public Property Style As eDotNetBarStyle
        Public Property TitleStyle As New ElementStyle
        Public Property TitleStyleMouseOver As New ElementStyle
        Public Property VerticalItemAlignment As eVerticalItemsAlignment
        Public Sub New()
            Items = New ItemList(Of BaseItem)(Me, Sub() ItemFlow.Fill(Me, Items))
            AutoSize = True : AutoSizeMode = AutoSizeMode.GrowAndShrink : WrapContents = False
            Padding = New Padding(2, 0, 2, 16) : BorderStyle = BorderStyle.FixedSingle
        End Sub
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(0, ClientSize.Height - 16, ClientSize.Width, 16), ForeColor)
        End Sub
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e) : Invalidate()
        End Sub
    End Class

    ' Its SideBarPanelItems one under another; a click on a panel's header expands it alone.
    Public Class SideBar
        Inherits FlowLayoutPanel
        Public Event ExpandedChange As EventHandler
        Public ReadOnly Property Panels As ItemList(Of BaseItem)
        Public Sub New()
            Panels = New ItemList(Of BaseItem)(Me, Sub() ItemFlow.Fill(Me, Panels))
            FlowDirection = FlowDirection.TopDown : WrapContents = False : AutoScroll = True
        End Sub
        Friend Sub Expand(ByVal p As SideBarPanelItem)
            For Each it As BaseItem In Panels
                it.Expanded = it Is p
            Next
            RaiseEvent ExpandedChange(Me, EventArgs.Empty)
        End Sub
    End Class

    ' Shows the buttons of its selected tab (the first tab unless set) in a row.
    Public Class BubbleBar
        Inherits FlowLayoutPanel
        Implements System.ComponentModel.ISupportInitialize
        Private m_Selected As BubbleBarTab
        Public ReadOnly Property Tabs As ItemList(Of BubbleBarTab)
        Public Property Alignment As eBubbleButtonAlignment
        ''' <summary>
        ''' AnimationEnabled is only stored: buttons here stay at their size under the mouse, while
        ''' DotNetBar's BubbleBar enlarges them as the mouse passes over.
        ''' </summary>
        Public Property AnimationEnabled As Boolean
        Public Property AntiAlias As Boolean
        Public Property BackgroundStyle As New ElementStyle
        Public Property ButtonBackAreaStyle As New ElementStyle
        Public Property ImageSizeNormal As Size
        Public Property LicenseKey As String = ""
        Public Property MouseOverTabColors As New ElementStyle
        Public Property SelectedTabColors As New ElementStyle
        ''' <summary>
        ''' This stub draws no tab strip whatever TabsVisible holds. Only the selected tab's buttons
        ''' appear, whereas DotNetBar's BubbleBar shows its tabs while this is true.
        ''' </summary>
        Public Property TabsVisible As Boolean = True
        Public Property TooltipFont As Font
        Public Sub New()
            Tabs = New ItemList(Of BubbleBarTab)(Me, AddressOf Rebuild)
            WrapContents = False
        End Sub
        Public Property SelectedTab As BubbleBarTab
            Get
                Return If(m_Selected, If(Tabs.Count > 0, Tabs(0), Nothing))
            End Get
            Set(ByVal value As BubbleBarTab)
                m_Selected = value : Rebuild()
            End Set
        End Property
        Friend Sub Rebuild()
            Dim t As BubbleBarTab = SelectedTab
            ItemFlow.Fill(Me, If(t Is Nothing, New BaseItem() {}, CType(t.Buttons, IEnumerable)))
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Office2007Form
        Inherits System.Windows.Forms.Form
        ''' <summary>
        ''' EnableGlass is only stored and the form keeps the standard Windows frame, while
        ''' DotNetBar's Office2007Form draws its own styled frame and caption.
        ''' </summary>
        Public Property EnableGlass As Boolean = True
    End Class
    Public Class Office2007RibbonForm
        Inherits Office2007Form
    End Class
    Public Class Balloon
        Inherits System.Windows.Forms.Form
    End Class

    ' The style and colour tint are kept and change nothing else.
    Public Class StyleManager
        Inherits System.ComponentModel.Component
        Public Shared Property Style As eStyle
        Public Shared Property ColorTint As Color
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
        Public Shared Sub ChangeStyle(ByVal newStyle As eStyle, ByVal blendColor As Color)
            ' Only the two shared values change here, whereas DotNetBar's ChangeStyle restyles the
            ' open DotNetBar controls at once.
            Style = newStyle : ColorTint = blendColor
        End Sub
        Public Property ManagerStyle As eStyle
            Get
                Return Style
            End Get
            Set(ByVal value As eStyle)
                Style = value
            End Set
        End Property
        Public Property ManagerColorTint As Color
            Get
                Return ColorTint
            End Get
            Set(ByVal value As Color)
                ColorTint = value
            End Set
        End Property
    End Class

    ' A plain tooltip showing the header and body text.
    Public Class SuperTooltip
        Inherits System.ComponentModel.Component
        Private ReadOnly m_Tip As New ToolTip
        Private ReadOnly m_Infos As New Dictionary(Of Object, SuperTooltipInfo)
        Private m_Shown As Control
        Public Property DefaultFont As Font
        Public Property DelayTooltipHideDuration As Integer
        Public Property LicenseKey As String = ""
        Public Property TooltipDuration As Integer
        Public Sub SetSuperTooltip(ByVal target As Object, ByVal info As SuperTooltipInfo)
            m_Infos(target) = info
            Dim text As String = If(info Is Nothing, "", info.ToString())
            If TypeOf target Is BaseItem Then CType(target, BaseItem).Tooltip = text
            If TypeOf target Is Control Then m_Tip.SetToolTip(CType(target, Control), text)
        End Sub
        ' Shows the target's tooltip at a screen point, for TooltipDuration seconds.
        Public Sub ShowTooltip(ByVal target As Object, ByVal location As Point)
            Dim c As Control = If(TypeOf target Is BaseItem, CType(target, BaseItem).ItemControl, TryCast(target, Control))
            Dim info As SuperTooltipInfo = Nothing
            If c Is Nothing OrElse Not c.IsHandleCreated OrElse Not m_Infos.TryGetValue(target, info) OrElse info Is Nothing Then Return
            m_Shown = c
            m_Tip.Show(info.ToString(), c, c.PointToClient(location), If(TooltipDuration > 0, TooltipDuration * 1000, 5000))
        End Sub
        Public Sub HideTooltip()
            If m_Shown IsNot Nothing Then m_Tip.Hide(m_Shown)
        End Sub
    End Class
    Public Class SuperTooltipInfo
        Public Property HeaderText As String = ""
        Public Property FooterText As String = ""
        Public Property BodyText As String = ""
        Public Property BodyImage As Image
        Public Property FooterImage As Image
        Public Property Color As eTooltipColor
        Public Sub New()
        End Sub
        Public Sub New(ByVal headerText As String, ByVal footerText As String, ByVal bodyText As String, ByVal bodyImage As Image, ByVal footerImage As Image, ByVal color As eTooltipColor)
            Me.HeaderText = headerText : Me.FooterText = footerText : Me.BodyText = bodyText
            Me.BodyImage = bodyImage : Me.FooterImage = footerImage : Me.Color = color
        End Sub
        Public Overrides Function ToString() As String
            ' Only the header and body reach the plain tooltip. FooterText, both images and Color
            ' are dropped here, where DotNetBar's SuperTooltip draws them as well.
            Return (HeaderText & vbCrLf & BodyText).Trim()
        End Function
    End Class

    ''' <summary>
    ''' This BalloonTip only keeps its settings and never shows anything, whereas DotNetBar's
    ''' BalloonTip pops up a balloon over the controls it is attached to.
    ''' </summary>
    Public Class BalloonTip
        Inherits System.ComponentModel.Component
        Public Property AntiAlias As Boolean
        Public Property CaptionImage As Image
        Public Property DefaultBalloonWidth As Integer
        Public Property InitialDelay As Integer
        Public Property ShowCloseButton As Boolean = True
    End Class
End Namespace
