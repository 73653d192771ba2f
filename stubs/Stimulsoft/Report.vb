' Stand-in for the reporting engine's report: the pages and data sources a report builds,
' the data it is given, its render (Engine.vb) and its print to a stand-in printer.
Imports System.Globalization
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary

Namespace Report

    Public Enum StiReportUnitType
        Centimeters
    End Enum

    Public Enum StiReportLanguageType
        VB
    End Enum

    Public Enum StiReportCacheMode
        [On]
    End Enum

    Public Class StiPagesCollection
        Inherits List(Of StiPage)
    End Class

    Public Class StiReport
        Public Property NeedsCompiling As Boolean
        Public Property CacheAllData As Boolean
        Public Property AutoLocalizeReportOnRun As Boolean
        Public Property ReferencedAssemblies As String()
        Public Property ReportAlias As String
        Public Property ReportGuid As String
        Public Property ReportName As String
        Public Property ReportChanged As Date
        Public Property ReportCreated As Date
        Public Property ReportUnit As StiReportUnitType
        Public Property ScriptLanguage As StiReportLanguageType
        Public Property ReportCacheMode As StiReportCacheMode
        Public Property AggregateFunctions As Object()
        Public Property PrinterSettings As Print.StiPrinterSettings
        Public ReadOnly Property Pages As New StiPagesCollection
        Public ReadOnly Property DataSources As New StiDataSourcesCollection
        ''' <summary>What the last Render laid down: one page each, holding rendered text cells.</summary>
        Public ReadOnly Property RenderedPages As New StiPagesCollection

        Private ReadOnly registered As New List(Of DataSet)

        ''' <summary>Makes the data set's tables known as "DataSetName.TableName".</summary>
        Public Sub RegData(ByVal data As DataSet)
            registered.Add(data)
        End Sub

        Public Sub Render()
            For Each source As StiDataTableSource In DataSources
                source.Bind((From data In registered From table In data.Tables.Cast(Of DataTable)()
                             Where data.DataSetName & "." & table.TableName = source.NameInSource
                             Select table).FirstOrDefault())
            Next
            RenderedPages.Clear()
            Dim renderer As New StiRenderer(Me)
            For Each page As StiPage In Pages
                renderer.RenderPage(page)
            Next
        End Sub

        ''' <summary>Sends the rendered pages to the printer named in PrinterSettings.</summary>
        Public Sub Print()
            Global.Stimulsoft.Report.Print.StiPrinter.Print(PrinterSettings.PrinterName, RenderedPages)
        End Sub

        ''' <summary>Nothing and DBNull become the type's empty value; the rest is converted.</summary>
        Public Shared Function ChangeType(ByVal value As Object, ByVal type As System.Type, ByVal convertNulls As Boolean) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                If Not convertNulls Then Return value
                If type Is GetType(String) Then Return ""
                Return If(type.IsValueType, Activator.CreateInstance(type), Nothing)
            End If
            If type.IsInstanceOfType(value) Then Return value
            Return Convert.ChangeType(value, type, CultureInfo.InvariantCulture)
        End Function

        Public Overloads Function ToString(ByVal sender As Object, ByVal value As Object, ByVal allowExcelCheck As Boolean) As String
            Return ToString(value)
        End Function

        Public Overloads Function ToString(ByVal value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Return value.ToString()
        End Function

        ''' <summary>The value as it is: only an export to a spreadsheet would change it.</summary>
        Public Function CheckExcelValue(ByVal sender As Object, ByVal value As Object) As Object
            Return value
        End Function
    End Class

End Namespace
