' Shared by the parts' tests: builds the data a report is given, and reads the receipt that the
' report prints when it is run as the example runs it.
Imports System.Text.RegularExpressions

' The receipt is read from standard output, which is one for all tests.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Public Module Receipt

    ''' <summary>Adds a table whose columns take the types of the first row's values.</summary>
    Public Sub AddTable(ByVal data As DataSet, ByVal name As String, ByVal columns As String(), ParamArray rows As Object()())
        Dim table As DataTable = data.Tables.Add(name)
        For i As Integer = 0 To columns.Length - 1
            table.Columns.Add(columns(i), If(rows.Length = 0 OrElse rows(0)(i) Is Nothing, GetType(String), rows(0)(i).GetType()))
        Next
        For Each row As Object() In rows
            table.Rows.Add(row)
        Next
    End Sub

    ''' <summary>A sample data file of the example, copied beside the tests.</summary>
    Public Function Sample(ByVal file As String) As DataSet
        Dim data As New DataSet()
        data.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, file))
        Return data
    End Function

    ''' <summary>Sets a column in every row of the table.</summary>
    Public Sub SetAll(ByVal table As DataTable, ByVal column As String, ByVal value As String)
        For Each row As DataRow In table.Rows
            row(column) = value
        Next
    End Sub

    ''' <summary>What the report prints on the data, a line each, its spaces folded.</summary>
    Public Function Print(ByVal report As Stimulsoft.Report.StiReport, ByVal data As DataSet) As String()
        report.RegData(data)
        report.Render()
        Dim printed As New IO.StringWriter()
        Dim standardOutput As IO.TextWriter = Console.Out
        Console.SetOut(printed)
        Try
            report.Print()
        Finally
            Console.SetOut(standardOutput)
        End Try
        Return printed.ToString().Split({Environment.NewLine}, StringSplitOptions.None).Select(Function(line) Regex.Replace(line.Trim(), " +", " ")).ToArray()
    End Function

End Module
