' Stand-in for the reporting engine's components: the page, its bands and their text cells,
' with the events the reports wire. StiRenderer (Engine.vb) lays them down.
Imports System.Globalization
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report.Events
Imports Stimulsoft.Report.Components.TextFormats

Namespace Report.Components

    ''' <summary>Gives the text of a cell whose GetValue asked StoreToPrinted.</summary>
    Public Delegate Function StiGetValue(ByVal sender As StiComponent) As String

    Public Interface IStiBrush
        Property Brush As StiBrush
    End Interface

    Public Interface IStiTextBrush
        Property TextBrush As StiBrush
    End Interface

    Public Interface IStiFont
        Property Font As System.Drawing.Font
    End Interface

    Public Enum StiSystemTextType
        None
        Expression
        DataColumn
        Totals
    End Enum

    Public Enum StiTextQuality
        ''' <summary>
        ''' Only Typographic is defined in this stub; the library's enum also has Standard and
        ''' Wysiwyg.
        ''' </summary>
        Typographic
    End Enum

    Public Enum StiProcessingDuplicatesType
        None = 0
        Hide = 2
    End Enum

    Public Enum StiGroupSortDirection
        ''' <summary>
        ''' Only None is defined in this stub; the library's enum also has Ascending and Descending.
        ''' </summary>
        None
    End Enum

    Public Class StiMargins
        ''' <summary>
        ''' This stub ignores the four margins, whereas the library's StiMargins keeps them as Left,
        ''' Right, Top and Bottom.
        ''' </summary>
        Public Sub New(ByVal left As Double, ByVal right As Double, ByVal top As Double, ByVal bottom As Double)
        End Sub
    End Class

    Public Class StiComponentsCollection
        Inherits List(Of StiComponent)
    End Class

    Public Class StiComponent
        Implements IStiBrush

        Public Property Name As String
        Public Property Guid As String
        Public Property ClientRectangle As RectangleD
        Public Property MaxSize As SizeD
        Public Property MinSize As SizeD
        Public Property Border As StiBorder
        Public Property Brush As StiBrush Implements IStiBrush.Brush
        ''' <summary>A component left disabled by its BeforePrint does not print.</summary>
        Public Property Enabled As Boolean = True
        Public Property Page As StiPage
        Public Property Parent As StiContainer

        Public Event BeforePrint As System.EventHandler

        ''' <summary>Raises BeforePrint and returns what the conditions may change, to be undone.</summary>
        Friend Overridable Function BeginPrint() As Object()
            Dim state As Object() = {Enabled, Brush}
            RaiseEvent BeforePrint(Me, System.EventArgs.Empty)
            Return state
        End Function

        Friend Overridable Sub EndPrint(ByVal state As Object())
            Enabled = CBool(state(0))
            Brush = CType(state(1), StiBrush)
        End Sub
    End Class

    Public Class StiContainer
        Inherits StiComponent

        Public ReadOnly Property Components As New StiComponentsCollection
    End Class

    Public Class StiPage
        Inherits StiContainer

        Public Property PageHeight As Double
        Public Property PageWidth As Double
        Public Property Margins As StiMargins
        Public Property ExcelSheetValue As String
        Public Property Watermark As StiWatermark
        Public Property Report As StiReport
        ''' <summary>How many times each rendered page of this page is printed.</summary>
        Public Property NumberOfCopies As Integer = 1
    End Class

    Public Class StiWatermark
        Public Property Font As System.Drawing.Font
        Public Property Image As System.Drawing.Image
        Public Property TextBrush As StiBrush
    End Class

    Public MustInherit Class StiBand
        Inherits StiContainer

        Public Property MaxHeight As Double
        Public Property MinHeight As Double

        Public Event BeginRender As System.EventHandler
        Public Event EndRender As System.EventHandler

        Friend Sub OnBeginRender()
            RaiseEvent BeginRender(Me, System.EventArgs.Empty)
        End Sub

        Friend Sub OnEndRender()
            RaiseEvent EndRender(Me, System.EventArgs.Empty)
        End Sub
    End Class

    Public Class StiReportTitleBand
        Inherits StiBand
    End Class

    Public Class StiHeaderBand
        Inherits StiBand
    End Class

    Public Class StiFooterBand
        Inherits StiBand

        ''' <summary>Prints the footer even when its data band has no rows.</summary>
        Public Property PrintIfEmpty As Boolean
    End Class

    Public Class StiGroupHeaderBand
        Inherits StiBand

        Public Property PrintOnAllPages As Boolean
        Public Property SortDirection As StiGroupSortDirection
        Public Property StartNewPage As Boolean

        ''' <summary>Gives the group key of the current row.</summary>
        Public Event GetValue As StiValueEventHandler

        Friend Function Key() As Object
            Dim e As New StiValueEventArgs()
            RaiseEvent GetValue(Me, e)
            Return e.Value
        End Function
    End Class

    Public Class StiGroupFooterBand
        Inherits StiBand
    End Class

    Public Class StiDataBand
        Inherits StiBand

        Public Property DataRelationName As String
        Public Property DataSourceName As String
        Public Property FilterOn As Boolean
        ''' <summary>Pairs of direction ("ASC" or "DESC") and column.</summary>
        Public Property Sort As String()
        Public Property MasterComponent As StiComponent

        Public Event Rendering As System.EventHandler

        Friend Sub OnRendering()
            RaiseEvent Rendering(Me, System.EventArgs.Empty)
        End Sub
    End Class

    Public Class StiHorizontalLinePrimitive
        Inherits StiComponent

        Public Property Color As System.Drawing.Color
        Public Property Style As StiPenStyle
    End Class

    Public Class StiText
        Inherits StiComponent
        Implements IStiTextBrush, IStiFont

        Public Property CanGrow As Boolean
        Public Property CanShrink As Boolean
        Public Property GrowToHeight As Boolean
        Public Property ShrinkFontToFit As Boolean
        ''' <summary>A text that reads as the number zero prints blank.</summary>
        Public Property HideZeros As Boolean
        ''' <summary>Hide leaves a text blank when it repeats the one this cell printed last.</summary>
        Public Property ProcessingDuplicates As StiProcessingDuplicatesType
        Public Property HorAlignment As StiTextHorAlignment
        Public Property VertAlignment As StiVertAlignment
        Public Property LinesOfUnderline As StiPenStyle
        Public Property [Type] As StiSystemTextType
        Public Property TextQuality As StiTextQuality
        Public Property Font As System.Drawing.Font Implements IStiFont.Font
        Public Property Margins As StiMargins
        Public Property TextBrush As StiBrush Implements IStiTextBrush.TextBrush
        Public Property TextFormat As StiFormatService
        Public Property TextOptions As StiTextOptions
        ''' <summary>The text; on a rendered cell, the text it prints.</summary>
        Public Property TextValue As String

        Public Event GetValue As StiGetValueEventHandler

        Private ReadOnly stored As New List(Of StiText)

        ''' <summary>Fills in the rendered cells whose GetValue asked StoreToPrinted.</summary>
        Public Sub SetText(ByVal getValue As StiGetValue)
            For Each cell As StiText In stored
                cell.TextValue = Shown(getValue(Me))
            Next
            stored.Clear()
        End Sub

        Friend Overrides Function BeginPrint() As Object()
            Dim state As Object() = {Enabled, Brush, TextBrush, Font}
            MyBase.BeginPrint()
            Return state
        End Function

        Friend Overrides Sub EndPrint(ByVal state As Object())
            MyBase.EndPrint(state)
            TextBrush = CType(state(2), StiBrush)
            Font = CType(state(3), System.Drawing.Font)
        End Sub

        ''' <summary>A rendered copy of this cell, moved down by top, printing what GetValue gives.</summary>
        Friend Function Render(ByVal top As Double) As StiText
            Dim e As New StiGetValueEventArgs()
            RaiseEvent GetValue(Me, e)
            TextValue = Shown(e.Value)
            Dim cell As StiText = CType(MemberwiseClone(), StiText)
            cell.ClientRectangle = New RectangleD(ClientRectangle.X, ClientRectangle.Y + top, ClientRectangle.Width, ClientRectangle.Height)
            If e.StoreToPrinted Then stored.Add(cell)
            Return cell
        End Function

        Private Function Shown(ByVal text As String) As String
            Dim number As Decimal
            If HideZeros AndAlso Decimal.TryParse(text, NumberStyles.Any, CultureInfo.CurrentCulture, number) AndAlso number = 0 Then Return ""
            Return If(text, "")
        End Function
    End Class

End Namespace
