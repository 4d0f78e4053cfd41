' Stand-in for RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl, a RichTextBox that
' can print itself (its library is served by no registry here). Print lays out the text from
' charFrom to charTo in the page's margins, draws as many whole lines as fit, in the control's
' font and colour, and returns the index of the first character left for the next page.
Imports System.Drawing.Printing

Namespace Global.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl

    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
            Dim all As String = Text
            Dim last As Integer = Math.Min(charTo, all.Length)
            If charFrom < 0 Then charFrom = 0
            If charFrom >= last Then Return last
            Dim rest As String = all.Substring(charFrom, last - charFrom)
            Dim area As RectangleF = e.MarginBounds
            Using fmt As New StringFormat(StringFormatFlags.LineLimit)
                Dim fitted As Integer, lines As Integer
                e.Graphics.MeasureString(rest, Font, area.Size, fmt, fitted, lines)
                ' A page always takes at least one character, so that the callers' page loops end.
                fitted = Math.Max(1, Math.Min(fitted, rest.Length))
                Using brush As New SolidBrush(ForeColor)
                    e.Graphics.DrawString(rest.Substring(0, fitted), Font, brush, area, fmt)
                End Using
                Return charFrom + fitted
            End Using
        End Function
    End Class

End Namespace
