' Stand-in for DevComponents.DotNetBar.Controls (not served by any registry): called members only.
Namespace DotNetBar.Controls
    Public Class CheckBoxX
        Inherits System.Windows.Forms.CheckBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property CheckValue As Object
        Public Property Style As Object
        Private mStyle As eCheckBoxStyle
        ' As a radio button a click only checks it, and checking it clears its radio siblings.
        Public Property CheckBoxStyle As eCheckBoxStyle
            Get
                Return mStyle
            End Get
            Set(ByVal value As eCheckBoxStyle)
                mStyle = value
                AutoCheck = (value <> eCheckBoxStyle.RadioButton)
            End Set
        End Property
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If mStyle = eCheckBoxStyle.RadioButton Then Checked = True
            MyBase.OnClick(e)
        End Sub
        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            If mStyle = eCheckBoxStyle.RadioButton AndAlso Checked AndAlso Parent IsNot Nothing Then
                For Each c As Control In Parent.Controls
                    Dim x As CheckBoxX = TryCast(c, CheckBoxX)
                    If x IsNot Nothing AndAlso x IsNot Me AndAlso x.CheckBoxStyle = eCheckBoxStyle.RadioButton Then x.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class
    ' Draws its items by their text, as the designer sets DrawMode OwnerDrawFixed.
    Public Class ComboBoxEx
        Inherits System.Windows.Forms.ComboBox
        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class
    Public Class GroupPanel
        Inherits System.Windows.Forms.GroupBox
        ''' <summary>
        ''' These styles are only held and nothing draws with them, whereas DotNetBar's GroupPanel
        ''' takes its colours and border from them.
        ''' </summary>
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property CanvasColor As Color
        Public Property IsShadowEnabled As Boolean
    End Class
    Public Class ListViewEx
        Inherits System.Windows.Forms.ListView
        Public ReadOnly Property Border As New ElementStyle
    End Class
    Public Class ReflectionImage
        Inherits System.Windows.Forms.PictureBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class
    Public Class ReflectionLabel
        Inherits System.Windows.Forms.Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class
    Public Class Slider
        Inherits System.Windows.Forms.TrackBar
        ' Kept within Minimum..Maximum, as a stored byte may lie outside them.
        Public Shadows Property Value As Integer
            Get
                Return MyBase.Value
            End Get
            Set(ByVal v As Integer)
                MyBase.Value = Math.Max(Minimum, Math.Min(Maximum, v))
            End Set
        End Property
    End Class
    ' The settings of the small button at the right of a TextBoxX.
    Public Class TextBoxButton
        Private ReadOnly mOwner As TextBoxX
        Private mVisible As Boolean
        Public Property Image As Image
        Public Property Text As String = "x"
        Friend Sub New(ByVal owner As TextBoxX)
            mOwner = owner
        End Sub
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                mOwner.ShowCustomButton(value)
            End Set
        End Property
    End Class
    Public Class TextBoxX
        Inherits System.Windows.Forms.TextBox
        Public Event ButtonCustomClick As EventHandler
        Public ReadOnly Property Border As New ElementStyle
        Public ReadOnly Property ButtonCustom As TextBoxButton
        ''' <summary>
        ''' The watermark settings are only stored: this stub never draws the watermark, while
        ''' DotNetBar's TextBoxX shows WatermarkText while the box is empty.
        ''' </summary>
        Public Property WatermarkText As String = ""
        Public Property WatermarkFont As Font
        Public Property WatermarkColor As Color
        Private mButton As Button
        Public Sub New()
            ButtonCustom = New TextBoxButton(Me)
        End Sub
        Friend Sub ShowCustomButton(ByVal show As Boolean)
            If mButton Is Nothing Then
                mButton = New Button With {.Bounds = New Rectangle(ClientSize.Width - 18, 0, 18, ClientSize.Height), .Anchor = AnchorStyles.Top Or AnchorStyles.Right Or AnchorStyles.Bottom,
                    .FlatStyle = FlatStyle.Flat, .Padding = Padding.Empty, .Text = ButtonCustom.Text, .Image = ButtonCustom.Image, .Cursor = Cursors.Default}
                AddHandler mButton.Click, Sub(s, e) RaiseEvent ButtonCustomClick(Me, EventArgs.Empty)
                Controls.Add(mButton)
            End If
            mButton.Visible = show
        End Sub
    End Class
    ' A warning line: its text, with close and options buttons that the program hides.
    Public Class WarningBox
        Inherits System.Windows.Forms.Label
        ''' <summary>
        ''' This Label has no buttons, so both flags are only stored. DotNetBar's WarningBox shows
        ''' each button while its flag is true.
        ''' </summary>
        Public Property CloseButtonVisible As Boolean = True
        Public Property OptionsButtonVisible As Boolean = True
    End Class
End Namespace
