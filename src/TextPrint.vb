''' <summary>
''' Prints a text on as many pages as it needs, in the given font.
''' </summary>
Public Class TextPrint
    Inherits Printing.PrintDocument

    Private ReadOnly mText As String
    Private mPos As Integer
    Public Property Font As Font = New Font("Courier New", 10)

    Public Sub New(ByVal text As String)
        mText = text
    End Sub

    Protected Overrides Sub OnBeginPrint(ByVal e As Printing.PrintEventArgs)
        MyBase.OnBeginPrint(e)
        mPos = 0
    End Sub

    Protected Overrides Sub OnPrintPage(ByVal e As Printing.PrintPageEventArgs)
        MyBase.OnPrintPage(e)
        Dim chars, lines As Integer
        Dim fmt As New StringFormat(StringFormat.GenericTypographic)
        Dim area As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - Font.GetHeight(e.Graphics))
        e.Graphics.MeasureString(mText.Substring(mPos), Font, area, fmt, chars, lines)
        e.Graphics.DrawString(mText.Substring(mPos, chars), Font, Brushes.Black, e.MarginBounds, fmt)
        mPos += chars
        e.HasMorePages = chars > 0 AndAlso mPos < mText.Length
    End Sub
End Class
