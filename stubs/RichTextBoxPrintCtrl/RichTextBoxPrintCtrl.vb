' STAND-IN: the RichTextBoxPrintCtrl assembly, which no registry serves. A RichTextBox with the
' one member the program calls, Print, which draws the box's text (in the box's own font) onto
' a printed page.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace RichTextBoxPrintCtrl

    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ' Draws the text from charFrom up to charTo inside the page's margins, and returns the
        ' index of the first character that did not fit: where the next page starts.
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
            Dim rest As String = Text.Substring(charFrom, Math.Max(0, Math.Min(charTo, TextLength) - charFrom))
            Dim area As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height)
            Dim fitted As Integer
            Dim lines As Integer
            Using format As New StringFormat(StringFormatFlags.LineLimit)
                e.Graphics.MeasureString(rest, Font, area, format, fitted, lines)
                If fitted = 0 AndAlso rest.Length > 0 Then fitted = 1
                e.Graphics.DrawString(rest.Substring(0, fitted), Font, Brushes.Black, e.MarginBounds, format)
            End Using
            Return charFrom + fitted
        End Function

    End Class

End Namespace
