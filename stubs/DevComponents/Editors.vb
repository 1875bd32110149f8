' Stand-in for DevComponents.Editors (not served by any registry): called members only.
Namespace Editors
    ' An entry of a ComboBoxEx, shown by its Text.
    Public Class ComboItem
        Inherits System.ComponentModel.Component
        Public Property Text As String = ""
        Public Property Image As Image
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class
    Public Class IntegerInput
        Inherits System.Windows.Forms.NumericUpDown
        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public Property AllowEmptyState As Boolean
        Public Property ShowUpDown As Boolean
        Public Property InputHorizontalAlignment As eHorizontalAlignment
        Public Sub New()
            Minimum = Integer.MinValue
            Maximum = Integer.MaxValue
            ' A click on the up/down buttons reaches the program as the control's MouseUp (the
            ' buttons raise no mouse events of their own; the text box's already reach it).
            For Each c As Control In Controls
                If TypeOf c IsNot TextBoxBase Then AddHandler c.MouseCaptureChanged, Sub(s, e) OnMouseUp(New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            Next
        End Sub
        Public Property MinValue As Integer
            Get
                Return CInt(Minimum)
            End Get
            Set(ByVal value As Integer)
                Minimum = value
            End Set
        End Property
        Public Property MaxValue As Integer
            Get
                Return CInt(Maximum)
            End Get
            Set(ByVal value As Integer)
                Maximum = value
            End Set
        End Property
        ' A see-through colour is kept as a setting only: the inner text box can't draw one.
        Private mBackColor As Color
        Public Overrides Property BackColor As Color
            Get
                Return If(mBackColor.IsEmpty, MyBase.BackColor, mBackColor)
            End Get
            Set(ByVal value As Color)
                mBackColor = If(value.A = 255, Color.Empty, value)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property
        ' Mono leaves ChangingText set when an update keeps the same text, and then takes the
        ' user's next edit for its own, so a first typed value was lost.
        Protected Overrides Sub UpdateEditText()
            MyBase.UpdateEditText()
            ChangingText = False
        End Sub
        ' Kept within MinValue..MaxValue.
        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(ByVal v As Integer)
                MyBase.Value = Math.Max(Minimum, Math.Min(Maximum, v))
            End Set
        End Property
    End Class
End Namespace
Namespace Editors.DateTimeAdv
    Public Class MonthCalendarItem
        Inherits DotNetBar.BaseItem
    End Class
End Namespace
