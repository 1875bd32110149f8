' Stand-in for Microsoft.VisualBasic.PowerPacks shapes (not to be had here): called members only.

''' <summary>
''' A control that draws the shapes placed on it.
''' </summary>
Public Class ShapeContainer
    Inherits System.Windows.Forms.Control

    Public ReadOnly Property Shapes As New List(Of OvalShape)

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        BackColor = Color.Transparent
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each shape In Shapes
            Dim r As New Rectangle(shape.Location, shape.Size)
            Using b As New SolidBrush(shape.BackColor)
                e.Graphics.FillEllipse(b, r)
            End Using
            e.Graphics.DrawEllipse(Pens.Black, r)
        Next
    End Sub
End Class

''' <summary>
''' An ellipse filled with its BackColor; changing the colour redraws its container.
''' </summary>
Public Class OvalShape
    Inherits System.ComponentModel.Component

    Private mBackColor As Color = Color.WhiteSmoke
    Private mParent As ShapeContainer
    Public Property Location As Point
    Public Property Size As Size = New Size(20, 20)
    Public Property Name As String

    Public Property Parent As ShapeContainer
        Get
            Return mParent
        End Get
        Set(ByVal value As ShapeContainer)
            mParent = value
            If Not value.Shapes.Contains(Me) Then value.Shapes.Add(Me)
            value.Invalidate()
        End Set
    End Property

    Public Property BackColor As Color
        Get
            Return mBackColor
        End Get
        Set(ByVal value As Color)
            mBackColor = value
            If mParent IsNot Nothing Then mParent.Invalidate()
        End Set
    End Property
End Class
