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
            Console.WriteLine("Printer: " & printerName)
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
                For Each cell As StiText In cells.Skip(i).TakeWhile(Function(c) c.ClientRectangle.Y < lineTop + LineGap).OrderBy(Function(c) c.ClientRectangle.X)
                    Dim place As Base.Drawing.RectangleD = cell.ClientRectangle
                    Dim column As Double = place.X * CharsPerCm
                    If cell.HorAlignment = Base.Drawing.StiTextHorAlignment.Right Then column = (place.X + place.Width) * CharsPerCm - cell.TextValue.Length
                    If cell.HorAlignment = Base.Drawing.StiTextHorAlignment.Center Then column = (place.X + place.Width / 2) * CharsPerCm - cell.TextValue.Length / 2
                    Dim start As Integer = Math.Max(CInt(Math.Round(column)), If(line.Length = 0, 0, line.Length + 1))
                    line.Append(" "c, start - line.Length).Append(cell.TextValue)
                    i += 1
                Next
                result.Add(line.ToString())
            End While
            Return result
        End Function
    End Module

End Namespace
