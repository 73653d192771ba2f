' Stand-in for the reporting engine's renderer: lays a page's bands down one under another,
' data bands once per row of their source, and keeps the rendered text cells on the report.
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary

Namespace Report

    Friend Class StiRenderer
        Private ReadOnly report As StiReport
        Private template As StiPage
        Private current As StiPage
        Private top As Double
        ' The text each cell that hides duplicates printed last.
        Private ReadOnly lastTexts As New Dictionary(Of StiText, String)

        Public Sub New(ByVal report As StiReport)
            Me.report = report
        End Sub

        Public Sub RenderPage(ByVal page As StiPage)
            Dim state As Object() = page.BeginPrint()
            If page.Enabled Then
                template = page
                Dim first As Integer = report.RenderedPages.Count
                NewPage()
                Dim components As StiComponentsCollection = page.Components
                Dim i As Integer = 0
                While i < components.Count
                    Dim component As StiComponent = components(i)
                    If TypeOf component Is StiHeaderBand OrElse TypeOf component Is StiGroupHeaderBand OrElse TypeOf component Is StiDataBand Then
                        i = RenderData(components, i)
                    Else
                        ' Every other band prints at the current top in its turn, whereas the
                        ' engine places page header and footer bands at the top and bottom of each
                        ' page.
                        If TypeOf component Is StiBand Then RenderBand(CType(component, StiBand)) Else PrintComponent(component, 0)
                        i += 1
                    End If
                End While
                Dim rendered As List(Of StiPage) = report.RenderedPages.GetRange(first, report.RenderedPages.Count - first)
                For copy As Integer = 2 To page.NumberOfCopies
                    report.RenderedPages.AddRange(rendered)
                Next
            End If
            page.EndPrint(state)
        End Sub

        ''' <summary>Renders headers, group headers, a data band and the footers after it; returns the index past them.</summary>
        Private Function RenderData(ByVal components As StiComponentsCollection, ByVal start As Integer) As Integer
            Dim headers As New List(Of StiBand)
            Dim groups As New List(Of StiGroupHeaderBand)
            Dim i As Integer = start
            While i < components.Count AndAlso (TypeOf components(i) Is StiHeaderBand OrElse TypeOf components(i) Is StiGroupHeaderBand)
                If TypeOf components(i) Is StiGroupHeaderBand Then groups.Add(CType(components(i), StiGroupHeaderBand)) Else headers.Add(CType(components(i), StiBand))
                i += 1
            End While
            If i = components.Count OrElse Not TypeOf components(i) Is StiDataBand Then
                For Each band As StiBand In headers.Concat(groups)
                    RenderBand(band)
                Next
                Return i
            End If
            Dim data As StiDataBand = CType(components(i), StiDataBand)
            Dim groupFooters As New List(Of StiGroupFooterBand)
            Dim footers As New List(Of StiFooterBand)
            i += 1
            While i < components.Count AndAlso (TypeOf components(i) Is StiGroupFooterBand OrElse TypeOf components(i) Is StiFooterBand)
                If TypeOf components(i) Is StiGroupFooterBand Then groupFooters.Add(CType(components(i), StiGroupFooterBand)) Else footers.Add(CType(components(i), StiFooterBand))
                i += 1
            End While

            Dim source As StiDataTableSource = report.DataSources.Find(Function(s) s.SourceName = data.DataSourceName)
            source.Sort(data.Sort)
            data.OnBeginRender()
            If source.Rows.Count > 0 Then
                source.Position = 0
                For Each header As StiBand In headers
                    RenderBand(header)
                Next
                RenderRows(data, source, groups, groupFooters, 0, 0, source.Rows.Count)
            End If
            For Each footer As StiFooterBand In footers
                If source.Rows.Count > 0 OrElse footer.PrintIfEmpty Then RenderBand(footer)
            Next
            data.OnEndRender()
            Return i
        End Function

        ''' <summary>Rows first to last - 1, split at each group level where its key changes.</summary>
        Private Sub RenderRows(ByVal data As StiDataBand, ByVal source As StiDataTableSource, ByVal groups As List(Of StiGroupHeaderBand), ByVal groupFooters As List(Of StiGroupFooterBand), ByVal level As Integer, ByVal first As Integer, ByVal last As Integer)
            If level = groups.Count Then
                For row As Integer = first To last - 1
                    source.Position = row
                    data.OnRendering()
                    RenderBand(data)
                Next
                Return
            End If
            Dim header As StiGroupHeaderBand = groups(level)
            ' The first group footer closes the innermost group.
            Dim footerIndex As Integer = groups.Count - 1 - level
            Dim footer As StiGroupFooterBand = If(footerIndex < groupFooters.Count, groupFooters(footerIndex), Nothing)
            Dim start As Integer = first
            While start < last
                source.Position = start
                Dim key As Object = header.Key()
                Dim [end] As Integer = start + 1
                While [end] < last
                    source.Position = [end]
                    If Not Object.Equals(header.Key(), key) Then Exit While
                    [end] += 1
                End While
                If header.StartNewPage AndAlso start > first Then NewPage()
                source.Position = start
                header.OnBeginRender()
                RenderBand(header)
                RenderRows(data, source, groups, groupFooters, level + 1, start, [end])
                source.Position = [end] - 1
                If footer IsNot Nothing Then RenderBand(footer)
                header.OnEndRender()
                start = [end]
            End While
        End Sub

        Private Sub NewPage()
            current = New StiPage With {.PageWidth = template.PageWidth, .PageHeight = template.PageHeight}
            report.RenderedPages.Add(current)
            top = 0
        End Sub

        ''' <summary>Prints the band's components at the current place; the band grows to hold those that print.</summary>
        Private Sub RenderBand(ByVal band As StiBand)
            Dim state As Object() = band.BeginPrint()
            If band.Enabled Then
                Dim height As Double = band.ClientRectangle.Height
                For Each component As StiComponent In band.Components
                    If PrintComponent(component, top) Then height = Math.Max(height, component.ClientRectangle.Y + component.ClientRectangle.Height)
                Next
                ' Top grows without limit here, and no band is moved to a new page when it passes
                ' PageHeight, unlike the engine, which breaks pages as the bands fill them.
                top += height
            End If
            band.EndPrint(state)
        End Sub

        ''' <summary>Prints the component moved down by offset, unless its BeforePrint disables it; returns whether it printed.</summary>
        Private Function PrintComponent(ByVal component As StiComponent, ByVal offset As Double) As Boolean
            Dim state As Object() = component.BeginPrint()
            Dim printed As Boolean = component.Enabled
            ' Only text components leave a rendered cell here; other enabled components count as
            ' printed but put nothing on the page, unlike the engine, which renders them too.
            If printed AndAlso TypeOf component Is StiText Then
                Dim text As StiText = CType(component, StiText)
                Dim cell As StiText = text.Render(offset)
                If text.ProcessingDuplicates = StiProcessingDuplicatesType.Hide Then
                    Dim last As String = Nothing
                    Dim repeated As Boolean = lastTexts.TryGetValue(text, last) AndAlso last = cell.TextValue
                    lastTexts(text) = cell.TextValue
                    If repeated Then cell.TextValue = ""
                End If
                current.Components.Add(cell)
            End If
            component.EndPrint(state)
            Return printed
        End Function
    End Class

End Namespace
