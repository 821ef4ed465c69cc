Imports System.Drawing.Printing

Namespace RichTextBoxPrintCtrl
    ''' <summary>
    ''' The editor of every tab: a RichTextBox that can print its text page by page.
    ''' </summary>
    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ''' <summary>
        ''' Draws the text from charFrom (not past charTo) that fits within the page's margins, in
        ''' the control's font, and returns the index of the first character not printed.
        ''' </summary>
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
            Dim text As String = Me.Text.Substring(charFrom, charTo - charFrom)
            Dim area As New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height)
            ' LineLimit keeps a line that would be cut off at the bottom for the next page.
            Using format As New StringFormat(StringFormatFlags.LineLimit)
                Dim fitted, lines As Integer
                e.Graphics.MeasureString(text, Me.Font, area.Size, format, fitted, lines)
                e.Graphics.DrawString(text.Substring(0, fitted), Me.Font, Brushes.Black, area, format)
                Return charFrom + fitted
            End Using
        End Function
    End Class
End Namespace
