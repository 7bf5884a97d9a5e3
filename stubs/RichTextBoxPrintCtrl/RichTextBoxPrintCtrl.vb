' STAND-IN: the RichTextBoxPrintCtrl assembly, which no registry serves. A RichTextBox with the
' one member the program calls, Print, which draws the box's text (in the box's own font) onto
' a printed page.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace RichTextBoxPrintCtrl

    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ' Draws the text from charFrom up to charTo line by line inside the page's margins, wrapping
        ' at spaces, and returns the index of the first character left for the next page.
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
            ' Mono's printer graphics count one point per unit instead of a hundredth of an inch, and
            ' keep their transform from page to page.
            If Type.GetType("Mono.Runtime") IsNot Nothing Then
                e.Graphics.ResetTransform()
                e.Graphics.ScaleTransform(0.72F, 0.72F)
            End If
            Dim all As String = Text
            Dim last As Integer = Math.Min(charTo, all.Length)
            Dim lineHeight As Single = Font.GetHeight(e.Graphics)
            Dim y As Single = e.MarginBounds.Top
            Dim pos As Integer = charFrom
            Do While pos < last AndAlso y + lineHeight <= e.MarginBounds.Bottom
                Dim lineEnd As Integer = all.IndexOf(ControlChars.Lf, pos, last - pos)
                If lineEnd < 0 Then lineEnd = last
                Dim count As Integer = lineEnd - pos
                Do While count > 1 AndAlso e.Graphics.MeasureString(all.Substring(pos, count), Font).Width > e.MarginBounds.Width
                    Dim space As Integer = all.LastIndexOf(" "c, pos + count - 2, count - 1)
                    count = If(space > pos, space - pos + 1, count - 1)
                Loop
                e.Graphics.DrawString(all.Substring(pos, count).TrimEnd(ControlChars.Cr), Font, Brushes.Black, e.MarginBounds.Left, y)
                pos += count
                If pos = lineEnd AndAlso pos < last Then pos += 1
                y += lineHeight
            Loop
            Return pos
        End Function

    End Class

End Namespace
