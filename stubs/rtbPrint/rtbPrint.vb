' Stand-in for rtbPrint.RichTextBoxPrintCtrl (not served by any registry here): a RichTextBox
' whose Print draws its text on a page and returns where the next page starts.
Imports System.Drawing.Printing

Namespace RichTextBoxPrintCtrl
    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ''' <summary>Vykreslí znaky od charFrom do charTo do okrajů stránky; vrátí index prvního nevytištěného znaku.</summary>
        Public Function Print(charFrom As Integer, charTo As Integer, e As PrintPageEventArgs) As Integer
            Dim zbytek As String = Text.Substring(charFrom, Math.Max(0, Math.Min(charTo, TextLength) - charFrom))
            Dim plocha As RectangleF = e.MarginBounds
            Dim vešlo As Integer, řádků As Integer
            Using formát As New StringFormat(StringFormatFlags.LineLimit)
                e.Graphics.MeasureString(zbytek, Font, plocha.Size, formát, vešlo, řádků)
                e.Graphics.DrawString(zbytek.Substring(0, vešlo), Font, Brushes.Black, plocha, formát)
            End Using
            Return charFrom + vešlo
        End Function
    End Class
End Namespace
