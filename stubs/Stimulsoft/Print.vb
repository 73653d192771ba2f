' Stand-in for the reporting engine's printing. A printer is a device: this one writes the
' rendered pages as plain text on standard output, a line per row of cells, left to right.
Imports Stimulsoft.Report.Components

Namespace Report.Print

    Public Class StiPrinterSettings
        Public Property PrinterName As String
    End Class

    Friend Module StiPrinter
        ' About how many characters of receipt print fit in a centimetre.
        Private Const CharsPerCm As Double = 6
        ' Cells whose tops lie closer than this (cm) print on one line.
        Private Const LineGap As Double = 0.2

        Public Sub Print(ByVal printerName As String, ByVal pages As StiPagesCollection)
            Console.WriteLine("Printer: " & If(String.IsNullOrEmpty(printerName), "(default printer)", printerName))
            For Each page As StiPage In pages
                For Each line As String In Lines(page)
                    Console.WriteLine(line)
                Next
                Console.WriteLine()
            Next
        End Sub

        ''' <summary>The page's cells that print on the paper, a line per row, each cell at its column.</summary>
        Private Function Lines(ByVal page As StiPage) As List(Of String)
            Dim cells As List(Of StiText) = page.Components.OfType(Of StiText)().Where(Function(c) c.TextValue <> "" AndAlso c.ClientRectangle.X < page.PageWidth).OrderBy(Function(c) c.ClientRectangle.Y).ToList()
            Dim result As New List(Of String)
            Dim i As Integer = 0
            While i < cells.Count
                Dim lineTop As Double = cells(i).ClientRectangle.Y
                Dim line As New System.Text.StringBuilder()
                Dim more As New List(Of System.Text.StringBuilder)
                For Each cell As StiText In cells.Skip(i).TakeWhile(Function(c) c.ClientRectangle.Y < lineTop + LineGap).OrderBy(Function(c) c.ClientRectangle.X)
                    ' A text with line breaks prints its lines one under another, each placed as the cell is.
                    Dim parts As String() = cell.TextValue.Replace(vbCr, "").Split(ChrW(10))
                    Place(line, cell, parts(0))
                    For k As Integer = 1 To parts.Length - 1
                        If more.Count < k Then more.Add(New System.Text.StringBuilder())
                        Place(more(k - 1), cell, parts(k))
                    Next
                    i += 1
                Next
                result.Add(line.ToString())
                result.AddRange(more.Select(Function(b) b.ToString()))
            End While
            Return result
        End Function

        ''' <summary>Writes text on the line at the cell's column, after what the line already holds.</summary>
        Private Sub Place(ByVal line As System.Text.StringBuilder, ByVal cell As StiText, ByVal text As String)
            Dim place As Base.Drawing.RectangleD = cell.ClientRectangle
            Dim column As Double = place.X * CharsPerCm
            If cell.HorAlignment = Base.Drawing.StiTextHorAlignment.Right Then column = (place.X + place.Width) * CharsPerCm - text.Length
            If cell.HorAlignment = Base.Drawing.StiTextHorAlignment.Center Then column = (place.X + place.Width / 2) * CharsPerCm - text.Length / 2
            Dim start As Integer = Math.Max(CInt(Math.Round(column)), If(line.Length = 0, 0, line.Length + 1))
            line.Append(" "c, start - line.Length).Append(text)
        End Sub
    End Module

End Namespace
