''' <summary>
''' Prints a text on as many pages as it needs, in the given font.
''' </summary>
Public Class TextPrint
    Inherits Printing.PrintDocument

    Private ReadOnly mLines As String()
    Private mLine As Integer
    Public Property Font As Font = New Font("Courier New", 10)

    Public Sub New(ByVal text As String)
        mLines = text.Replace(vbCr, "").Split(vbLf)
    End Sub

    Protected Overrides Sub OnBeginPrint(ByVal e As Printing.PrintEventArgs)
        MyBase.OnBeginPrint(e)
        mLine = 0
    End Sub

    ' Line by line, as many as fit between the margins (at least one, so that a page always
    ' moves the print on). Drawn in points: the margins come in hundredths of an inch, and Mono
    ' places printed text as if its units were points.
    Protected Overrides Sub OnPrintPage(ByVal e As Printing.PrintPageEventArgs)
        MyBase.OnPrintPage(e)
        e.Graphics.PageUnit = GraphicsUnit.Point
        Dim top As Single = e.MarginBounds.Top * 0.72F
        Dim height As Single = Font.GetHeight(e.Graphics)
        Dim y As Single = top
        Do While mLine < mLines.Length AndAlso (y = top OrElse y + height <= e.MarginBounds.Bottom * 0.72F)
            e.Graphics.DrawString(mLines(mLine), Font, Brushes.Black, e.MarginBounds.Left * 0.72F, y)
            y += height
            mLine += 1
        Loop
        e.HasMorePages = mLine < mLines.Length
    End Sub
End Class
