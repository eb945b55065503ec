' Stand-in for RichTextBoxPrintCtrl, a RichTextBox that prints itself through Win32 messages (EM_FORMATRANGE)
' that Mono lacks: this one draws its plain text in its Font with Graphics.DrawString.

Namespace RichTextBoxPrintCtrl

    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ''' <summary>
        ''' Draws the text from charFrom up to charTo into e.MarginBounds, whole lines only, and returns the
        ''' index of the first character that did not fit (charTo when all did).
        ''' </summary>
        Public Function Print(charFrom As Integer, charTo As Integer, e As System.Drawing.Printing.PrintPageEventArgs) As Integer
            Dim s = Text.Substring(charFrom, Math.Min(charTo, Text.Length) - charFrom)
            Dim fitted, lines As Integer
            Using f As New StringFormat(StringFormatFlags.LineLimit)
                e.Graphics.MeasureString(s, Font, e.MarginBounds.Size, f, fitted, lines)
                e.Graphics.DrawString(s.Substring(0, fitted), Font, Brushes.Black, e.MarginBounds, f)
            End Using
            Return If(fitted < s.Length, charFrom + fitted, charTo)
        End Function
    End Class

End Namespace
