' Stand-in for DevComponents DotNetBar (not served by any registry): its items, each shown as a plain Windows Forms control or menu entry.
Namespace DotNetBar
    ' A list of items that tells its owner when it changes and makes the owner the items' Owner.
    Public Class ItemList(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        Private ReadOnly m_Owner As Object
        Private ReadOnly m_Changed As Action
        Friend Sub New(ByVal owner As Object, ByVal changed As Action)
            m_Owner = owner : m_Changed = changed
        End Sub
        Public Sub AddRange(ByVal items As T())
            For Each i As T In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            If TypeOf item Is BaseItem Then CType(CObj(item), BaseItem).Owner = m_Owner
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
        Private Sub Changed()
            If m_Changed IsNot Nothing Then m_Changed()
        End Sub
    End Class

    ' A button that shows an item; it does not take the focus from the page the user works in.
    Friend Class ItemButton
        Inherits CheckBox
        Public Sub New()
            Appearance = Appearance.Button : AutoCheck = False : AutoSize = True
            SetStyle(ControlStyles.Selectable, False)
        End Sub
    End Class

    ' The row or column that shows the items of a container.
    Friend Class ItemFlow
        Inherits FlowLayoutPanel
        Public Sub New()
            AutoSize = True : AutoSizeMode = AutoSizeMode.GrowAndShrink : WrapContents = False : Margin = New Padding(0)
        End Sub
        Public Shared Sub Fill(ByVal flow As Control, ByVal items As IEnumerable)
            flow.SuspendLayout()
            flow.Controls.Clear()
            For Each it As BaseItem In items
                Dim c As Control = it.GetControl()
                If c IsNot Nothing Then flow.Controls.Add(c)
            Next
            flow.ResumeLayout()
        End Sub
    End Class

    Public Class BaseItem
        Inherits System.ComponentModel.Component
        Public Event Click As EventHandler
        Public Event ExpandChange As EventHandler
        Public Event EnabledChanged As EventHandler
        Friend Shared ReadOnly Tips As New ToolTip
        Friend Owner As Object
        Private m_Control As Control
        Private m_MenuItem As ToolStripItem
        Private m_Text As String = ""
        Private m_Tooltip As String = ""
        Private m_Image As Image
        Private m_Enabled As Boolean = True
        Private m_Visible As Boolean = True
        Private m_Checked As Boolean
        Private m_Expanded As Boolean
        Public Property Name As String = ""
        Public Property GlobalName As String = ""
        Public Property Tag As Object
        Public Property BeginGroup As Boolean
        Public Property Stretch As Boolean
        Public Property CanCustomize As Boolean = True
        Public ReadOnly Property SubItems As ItemList(Of BaseItem)

        Public Sub New()
            SubItems = New ItemList(Of BaseItem)(Me, AddressOf Sync)
        End Sub

        Public Property Text As String
            Get
                Return m_Text
            End Get
            Set(ByVal value As String)
                m_Text = If(value, "") : Sync()
            End Set
        End Property
        Public Property Tooltip As String
            Get
                Return m_Tooltip
            End Get
            Set(ByVal value As String)
                m_Tooltip = If(value, "") : Sync()
            End Set
        End Property
        Public Property Image As Image
            Get
                Return m_Image
            End Get
            Set(ByVal value As Image)
                m_Image = value : Sync()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return m_Enabled
            End Get
            Set(ByVal value As Boolean)
                If value = m_Enabled Then Return
                m_Enabled = value : Sync()
                RaiseEvent EnabledChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return m_Visible
            End Get
            Set(ByVal value As Boolean)
                m_Visible = value : Sync()
            End Set
        End Property
        Public Overridable Property Checked As Boolean
            Get
                Return m_Checked
            End Get
            Set(ByVal value As Boolean)
                m_Checked = value : Sync()
            End Set
        End Property
        ' True while the item's drop-down is open; each change raises ExpandChange.
        Public Overridable Property Expanded As Boolean
            Get
                Return m_Expanded
            End Get
            Set(ByVal value As Boolean)
                If value = m_Expanded Then Return
                m_Expanded = value
                RaiseEvent ExpandChange(Me, EventArgs.Empty)
            End Set
        End Property

        ' The control that shows the item inside its container (Nothing: not shown).
        Friend ReadOnly Property ItemControl As Control
            Get
                Return m_Control
            End Get
        End Property
        Friend Function GetControl() As Control
            If m_Control Is Nothing Then
                m_Control = NewControl()
                If m_Control IsNot Nothing Then AddHandler m_Control.Click, AddressOf ControlClick
            End If
            Sync()
            Return m_Control
        End Function
        Protected Overridable Function NewControl() As Control
            Return Nothing
        End Function
        ' Puts a new control in the old one's place, e.g. when the kind of control changes.
        Protected Sub RecreateControl()
            If m_Control Is Nothing Then Return
            Dim p As Control = m_Control.Parent
            Dim i As Integer = If(p Is Nothing, 0, p.Controls.GetChildIndex(m_Control))
            m_Control.Dispose() : m_Control = Nothing
            If p IsNot Nothing Then
                p.Controls.Add(GetControl()) : p.Controls.SetChildIndex(m_Control, i)
            End If
        End Sub
        Protected Overridable Sub ControlClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseClick()
        End Sub
        Protected Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        ' Adds the item to a drop-down menu; containers add their sub-items.
        Friend Overridable Sub AddToMenu(ByVal items As ToolStripItemCollection)
        End Sub
        Protected Sub SetMenuItem(ByVal items As ToolStripItemCollection, ByVal mi As ToolStripItem)
            If BeginGroup AndAlso items.Count > 0 Then items.Add(New ToolStripSeparator)
            m_MenuItem = mi : items.Add(mi) : Sync()
        End Sub
        Protected Overridable Sub MenuClick()
            RaiseClick()
        End Sub

        ' Shows the sub-items as a drop-down menu under the given control.
        Friend Sub ShowDropDown(ByVal ctl As Control)
            Dim menu As New ContextMenuStrip
            For Each it As BaseItem In SubItems
                it.AddToMenu(menu.Items)
            Next
            AddHandler menu.Closed, Sub() Expanded = False
            Expanded = True
            menu.Show(ctl, New Point(0, ctl.Height))
        End Sub
        Protected Sub AddSubMenu(ByVal mi As ToolStripMenuItem)
            For Each it As BaseItem In SubItems
                it.AddToMenu(mi.DropDownItems)
            Next
            AddHandler mi.DropDownOpening, Sub() Expanded = True
            AddHandler mi.DropDownClosed, Sub() Expanded = False
        End Sub

        ' Brings the item's state to its control and menu entry.
        Protected Overridable Sub Sync()
            If m_Control IsNot Nothing Then
                m_Control.Text = m_Text : m_Control.Enabled = m_Enabled : m_Control.Visible = m_Visible
                Tips.SetToolTip(m_Control, m_Tooltip)
                If TypeOf m_Control Is ButtonBase Then CType(m_Control, ButtonBase).Image = m_Image
                If TypeOf m_Control Is Label Then CType(m_Control, Label).Image = m_Image
                If TypeOf m_Control Is CheckBox Then CType(m_Control, CheckBox).Checked = m_Checked
                If TypeOf m_Control Is RadioButton Then CType(m_Control, RadioButton).Checked = m_Checked
            End If
            If m_MenuItem IsNot Nothing Then
                m_MenuItem.Text = m_Text : m_MenuItem.Enabled = m_Enabled : m_MenuItem.Visible = m_Visible
                m_MenuItem.ToolTipText = m_Tooltip : m_MenuItem.Image = m_Image
                If TypeOf m_MenuItem Is ToolStripMenuItem Then CType(m_MenuItem, ToolStripMenuItem).Checked = m_Checked
            End If
        End Sub
        ' Sets Checked without the side effects an item type adds to it.
        Friend Sub SetChecked(ByVal value As Boolean)
            If value = m_Checked Then Return
            m_Checked = value : Sync()
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem
        Private m_ImagePosition As eImagePosition = eImagePosition.Left
        ''' <summary>
        ''' AutoExpandOnClick, ButtonStyle, Icon, ImageSmall, HotTrackingStyle, OptionGroup,
        ''' PopupSide and the other plain properties here are only stored. No code in this stub
        ''' reads them, so they change nothing on screen. In DotNetBar they steer how the button is
        ''' drawn and how its pop-up behaves.
        ''' </summary>
        Public Property AutoExpandOnClick As Boolean
        Public Property ButtonStyle As eButtonStyle
        Public Property Icon As Icon
        Public Property ImageSmall As Image
        Public Property ImageFixedSize As Size
        Public Property ImagePaddingHorizontal As Integer
        Public Property ImagePaddingVertical As Integer
        Public Property HotTrackingStyle As eHotTrackingStyle
        Public Property OptionGroup As String = ""
        Public Property PopupLocation As Point
        Public Property PopupSide As ePopupSide
        Public Property ShowSubItems As Boolean = True
        Public Property SubItemsExpandWidth As Integer
        Public Property ImagePosition As eImagePosition
            Get
                Return m_ImagePosition
            End Get
            Set(ByVal value As eImagePosition)
                m_ImagePosition = value : Sync()
            End Set
        End Property
        Protected Overrides Function NewControl() As Control
            Return New ItemButton
        End Function
        Protected Overrides Sub Sync()
            MyBase.Sync()
            Dim b = TryCast(ItemControl, ButtonBase)
            If b IsNot Nothing Then b.TextImageRelation = If(m_ImagePosition = eImagePosition.Top, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
        End Sub
        ' With sub-items a click opens them as a drop-down; without, it raises Click.
        Protected Overrides Sub ControlClick(ByVal sender As Object, ByVal e As EventArgs)
            If SubItems.Count > 0 Then ShowDropDown(CType(sender, Control)) Else RaiseClick()
        End Sub
        Friend Overrides Sub AddToMenu(ByVal items As ToolStripItemCollection)
            Dim mi As New ToolStripMenuItem
            If SubItems.Count > 0 Then AddSubMenu(mi) Else AddHandler mi.Click, Sub() MenuClick()
            SetMenuItem(items, mi)
        End Sub
    End Class

    Public Class Office2007StartButton
        Inherits ButtonItem
    End Class

    Public Class RibbonTabItem
        Inherits ButtonItem
        Private m_Panel As RibbonPanel
        Public Property Group As RibbonTabItemGroup
        Public Property Panel As RibbonPanel
            Get
                Return m_Panel
            End Get
            Set(ByVal value As RibbonPanel)
                m_Panel = value
                Dim r = TryCast(Owner, RibbonControl)
                If r IsNot Nothing Then r.SelectedRibbonTabItem = r.SelectedRibbonTabItem
            End Set
        End Property
        Public Overrides Property Checked As Boolean
            Get
                Return MyBase.Checked
            End Get
            Set(ByVal value As Boolean)
                MyBase.Checked = value
                If value AndAlso TypeOf Owner Is RibbonControl Then CType(Owner, RibbonControl).SelectedRibbonTabItem = Me
            End Set
        End Property
        Protected Overrides Sub ControlClick(ByVal sender As Object, ByVal e As EventArgs)
            Checked = True
            RaiseClick()
        End Sub
    End Class

    Public Class ColorPickerDropDown
        Inherits ButtonItem
        Public Event ColorPreview As EventHandler(Of ColorPreviewEventArgs)
        Public Event SelectedColorChanged As EventHandler
        Public Property GlobalItem As Boolean
        Public Property SelectedColor As Color
        ' The drop-down is a colour dialog: open while it shows, the chosen colour previewed then selected.
        Private Sub PickColor()
            Expanded = True
            Using d As New ColorDialog With {.Color = SelectedColor}
                If d.ShowDialog() = DialogResult.OK Then
                    ' ColorPreview is raised once here, with the colour already chosen in the
                    ' dialog, just before SelectedColor changes. In DotNetBar the palette pop-up
                    ' raises it repeatedly as the mouse moves over colours, before any choice is
                    ' made.
                    RaiseEvent ColorPreview(Me, New ColorPreviewEventArgs(d.Color))
                    SelectedColor = d.Color
                    RaiseEvent SelectedColorChanged(Me, EventArgs.Empty)
                End If
            End Using
            Expanded = False
        End Sub
        Protected Overrides Sub ControlClick(ByVal sender As Object, ByVal e As EventArgs)
            PickColor()
        End Sub
        Protected Overrides Sub MenuClick()
            PickColor()
        End Sub
    End Class

    Public Class LabelItem
        Inherits BaseItem
        ''' <summary>
        ''' BackColor, BorderSide, BorderType, ImagePosition, ItemAlignment, TextAlignment and
        ''' TextLineAlignment are only stored; Sync applies only Font, Width and padding. In
        ''' DotNetBar the label draws its background, border and alignment from these.
        ''' </summary>
        Public Property BackColor As Color
        Public Property BorderSide As eBorderSide
        Public Property BorderType As eBorderType
        Public Property Font As Font
        Public Property ImagePosition As eImagePosition
        Public Property ItemAlignment As eItemAlignment
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property PaddingTop As Integer
        Public Property TextAlignment As StringAlignment
        Public Property TextLineAlignment As StringAlignment
        Public Property Width As Integer
        Protected Overrides Function NewControl() As Control
            Dim l As New Label With {.AutoSize = True, .TextAlign = ContentAlignment.MiddleLeft}
            AddHandler l.HandleCreated, Sub() Sync()
            Return l
        End Function
        ' Font, width and padding are set after the label is made, so they are applied here too.
        Protected Overrides Sub Sync()
            MyBase.Sync()
            Dim l = ItemControl
            If l Is Nothing Then Return
            If Font IsNot Nothing Then l.Font = Font
            If Width > 0 Then CType(l, Label).AutoSize = False : l.Size = New Size(Width, CType(l, Label).PreferredHeight)
            l.Padding = New Padding(PaddingLeft, PaddingTop, PaddingRight, PaddingBottom)
        End Sub
        Friend Overrides Sub AddToMenu(ByVal items As ToolStripItemCollection)
            SetMenuItem(items, New ToolStripLabel)
        End Sub
    End Class

    Public Class CheckBoxItem
        Inherits BaseItem
        Private m_Style As eCheckBoxStyle = eCheckBoxStyle.CheckBox
        Public Property CheckState As CheckState
        Public Property CheckBoxStyle As eCheckBoxStyle
            Get
                Return m_Style
            End Get
            Set(ByVal value As eCheckBoxStyle)
                m_Style = value : RecreateControl()
            End Set
        End Property
        Protected Overrides Function NewControl() As Control
            If m_Style = eCheckBoxStyle.RadioButton Then
                Dim r As New RadioButton With {.AutoSize = True}
                AddHandler r.CheckedChanged, Sub() SetChecked(r.Checked)
                Return r
            End If
            Dim c As New CheckBox With {.AutoSize = True}
            AddHandler c.CheckedChanged, Sub() SetChecked(c.Checked)
            Return c
        End Function
        Protected Overrides Sub MenuClick()
            If m_Style = eCheckBoxStyle.RadioButton AndAlso TypeOf Owner Is BaseItem Then
                For Each it As BaseItem In CType(Owner, BaseItem).SubItems
                    If TypeOf it Is CheckBoxItem AndAlso it IsNot Me Then it.Checked = False
                Next
                Checked = True
            Else
                Checked = Not Checked
            End If
            RaiseClick()
        End Sub
        Friend Overrides Sub AddToMenu(ByVal items As ToolStripItemCollection)
            Dim mi As New ToolStripMenuItem
            AddHandler mi.Click, Sub() MenuClick()
            SetMenuItem(items, mi)
        End Sub
    End Class

    Public Class TextBoxItem
        Inherits BaseItem
        Public Event KeyUp As KeyEventHandler
        Public Property WatermarkColor As Color
        Protected Overrides Function NewControl() As Control
            Dim t As New TextBox With {.Width = If(Stretch, 300, 150)}
            AddHandler t.TextChanged, Sub() If t.Text <> Text Then Text = t.Text
            AddHandler t.KeyUp, Sub(s, e) RaiseEvent KeyUp(Me, e)
            Return t
        End Function
    End Class

    Public Class ProgressBarItem
        Inherits BaseItem
        Private m_Value As Integer
        Private m_Maximum As Integer = 100
        ''' <summary>
        ''' BackStyle, ChunkGradientAngle and ProgressType are only stored; the stub always shows a
        ''' standard ProgressBar. In DotNetBar they change how the bar is painted.
        ''' </summary>
        Public Property BackStyle As New ElementStyle
        Public Property ChunkGradientAngle As Single
        Public Property MenuVisibility As eMenuVisibility
        Public Property ProgressType As eProgressItemType
        Public Property RecentlyUsed As Boolean
        Public Property Width As Integer = 100
        Public Property Maximum As Integer
            Get
                Return m_Maximum
            End Get
            Set(ByVal value As Integer)
                m_Maximum = value : Sync()
            End Set
        End Property
        Public Property Value As Integer
            Get
                Return m_Value
            End Get
            Set(ByVal value As Integer)
                m_Value = value : Sync()
            End Set
        End Property
        Public Sub Refresh()
            If ItemControl IsNot Nothing Then ItemControl.Refresh()
        End Sub
        Protected Overrides Function NewControl() As Control
            Return New ProgressBar With {.Width = Width, .Height = 16}
        End Function
        Protected Overrides Sub Sync()
            MyBase.Sync()
            Dim p = TryCast(ItemControl, ProgressBar)
            If p Is Nothing Then Return
            p.Maximum = Math.Max(m_Maximum, 1) : p.Value = Math.Min(Math.Max(m_Value, 0), p.Maximum)
        End Sub
    End Class

    ''' <summary>
    ''' This stub has no Control property, and since NewControl is not overridden it gives Nothing,
    ''' so the item is never shown. In DotNetBar this item hosts a Windows Forms control inside a
    ''' bar.
    ''' </summary>
    Public Class ControlContainerItem
        Inherits BaseItem
        Public Property AllowItemResize As Boolean
        Public Property MenuVisibility As eMenuVisibility
    End Class

    Public Class QatCustomizeItem
        Inherits BaseItem
    End Class

    ' Shows its sub-items in a row, or a column when LayoutOrientation is Vertical; in a menu, in turn.
    Public Class ItemContainer
        Inherits BaseItem
        Private m_Orientation As eOrientation
        Public Property BackgroundStyle As New ElementStyle
        Public Property HorizontalItemAlignment As eHorizontalItemsAlignment
        Public Property VerticalItemAlignment As eVerticalItemsAlignment
        Public Property ItemSpacing As Integer
        Public Property MinimumSize As Size
        Public Property LayoutOrientation As eOrientation
            Get
                Return m_Orientation
            End Get
            Set(ByVal value As eOrientation)
                m_Orientation = value : Sync()
            End Set
        End Property
        Protected Overrides Function NewControl() As Control
            Return New ItemFlow
        End Function
        Protected Overrides Sub Sync()
            MyBase.Sync()
            Dim f = TryCast(ItemControl, FlowLayoutPanel)
            If f Is Nothing Then Return
            f.FlowDirection = If(m_Orientation = eOrientation.Vertical, FlowDirection.TopDown, FlowDirection.LeftToRight)
            FillItems(f)
        End Sub
        Protected Overridable Sub FillItems(ByVal f As Control)
            ItemFlow.Fill(f, SubItems)
        End Sub
        Friend Overrides Sub AddToMenu(ByVal items As ToolStripItemCollection)
            If items.Count > 0 Then items.Add(New ToolStripSeparator)
            For Each it As BaseItem In SubItems
                it.AddToMenu(items)
            Next
        End Sub
    End Class

    Public Class GalleryContainer
        Inherits ItemContainer
        ''' <summary>
        ''' EnableGalleryPopup, MultiLine and PopupUsesStandardScrollbars are only stored; the
        ''' sub-items always lie in one flow with no gallery pop-up. DotNetBar uses them to wrap the
        ''' items and offer a pop-up of the whole gallery.
        ''' </summary>
        Public Property EnableGalleryPopup As Boolean
        Public Property MultiLine As Boolean
        Public Property PopupUsesStandardScrollbars As Boolean
        Public ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return If(ItemControl Is Nothing, Rectangle.Empty, ItemControl.Bounds)
            End Get
        End Property
    End Class

    ' A panel of a SideBar: a header button, and its sub-items below it while it is expanded.
    Public Class SideBarPanelItem
        Inherits ItemContainer
        Public Sub New()
            LayoutOrientation = eOrientation.Vertical
        End Sub
        Public Overrides Property Expanded As Boolean
            Get
                Return MyBase.Expanded
            End Get
            Set(ByVal value As Boolean)
                MyBase.Expanded = value : Sync()
            End Set
        End Property
        Protected Overrides Sub FillItems(ByVal f As Control)
            ItemFlow.Fill(f, If(Expanded, CType(SubItems, IEnumerable), New BaseItem() {}))
            Dim h As New ItemButton With {.Text = Text, .Image = Image, .Checked = Expanded}
            AddHandler h.Click, Sub() If TypeOf Owner Is SideBar Then CType(Owner, SideBar).Expand(Me)
            f.Controls.Add(h) : f.Controls.SetChildIndex(h, 0)
        End Sub
    End Class

    Public Class BubbleButton
        Inherits BaseItem
        Public Shadows Event Click As EventHandler(Of ClickEventArgs)
        ''' <summary>
        ''' ImageLarge is only stored. The button always shows Image and never magnifies, unlike
        ''' DotNetBar, where the bubble enlarges toward this image under the mouse.
        ''' </summary>
        Public Property ImageLarge As Image
        Protected Overrides Function NewControl() As Control
            Return New ItemButton With {.TextImageRelation = TextImageRelation.ImageAboveText}
        End Function
        Protected Overrides Sub ControlClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(Me, New ClickEventArgs)
        End Sub
    End Class

    Public Class BubbleBarTab
        Inherits BaseItem
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property DarkBorderColor As Color
        Public Property LightBorderColor As Color
        Public Property TextColor As Color
        Public Property PredefinedColor As eTabItemColor
        Public ReadOnly Property Buttons As ItemList(Of BubbleButton)
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
            Buttons = New ItemList(Of BubbleButton)(Me, Sub() If TypeOf Owner Is BubbleBar Then CType(Owner, BubbleBar).Rebuild())
        End Sub
    End Class

    ' A tab of a Bar laid out as DockContainer; Control (a form with TopLevel False, or a control) fills the tab.
    Public Class DockContainerItem
        Inherits BaseItem
        Private m_Ctl As Control
        Public Property Control As Control
            Get
                Return m_Ctl
            End Get
            Set(ByVal value As Control)
                m_Ctl = value
                If TypeOf Owner Is Bar Then CType(Owner, Bar).Rebuild()
            End Set
        End Property
        Public Sub Focus()
            If m_Ctl IsNot Nothing AndAlso Not m_Ctl.Focus() Then m_Ctl.Select()
        End Sub
        Protected Overrides Function NewControl() As Control
            Return New ItemButton
        End Function
        Protected Overrides Sub ControlClick(ByVal sender As Object, ByVal e As EventArgs)
            Dim b = TryCast(Owner, Bar)
            If b Is Nothing Then Return
            b.SelectedDockContainerItem = Me
            Focus()
            If b.Manager IsNot Nothing Then b.Manager.OnItemClick(Me)
        End Sub
        Protected Overrides Sub Sync()
            MyBase.Sync()
            If TypeOf Owner Is Bar Then CType(Owner, Bar).ShowSelected()
        End Sub
    End Class

    Public Class RibbonTabItemGroup
        Inherits System.ComponentModel.Component
        Public Property Name As String = ""
        Public Property Style As New ElementStyle
    End Class

    Public Class Command
        Inherits System.ComponentModel.Component
        ''' <summary>
        ''' Executed is declared but never raised, and no item is linked to the command here. In
        ''' DotNetBar it fires when an item bound to the command is clicked.
        ''' </summary>
        Public Event Executed As EventHandler
        Public Property Name As String = ""
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class ClickEventArgs
        Inherits System.EventArgs
    End Class
    Public Class DockTabClosingEventArgs
        Inherits System.EventArgs
        Public Property Cancel As Boolean
        Public Property RemoveDockTab As Boolean
        Public ReadOnly Property DockContainerItem As DockContainerItem
        Public Sub New(ByVal item As DockContainerItem)
            DockContainerItem = item
        End Sub
    End Class
    Public Class BarClosingEventArgs
        Inherits System.EventArgs
        Public Property Cancel As Boolean
    End Class
    Public Class MarkupLinkClickEventArgs
        Inherits System.EventArgs
        Public Property HRef As String = ""
    End Class
    Public Class ColorPreviewEventArgs
        Inherits System.EventArgs
        Public ReadOnly Property Color As Color
        Public Sub New(ByVal color As Color)
            Me.Color = color
        End Sub
    End Class
End Namespace
