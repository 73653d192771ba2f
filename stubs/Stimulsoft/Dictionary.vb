' Stand-in for the reporting engine's data dictionary: data sources bound to the registered
' tables, and the running sums that the reports' totals use.
Namespace Report.Dictionary

    Public Class StiDataColumn
        Public Sub New(ByVal nameInSource As String, ByVal name As String, ByVal [alias] As String, ByVal type As System.Type)
        End Sub
    End Class

    Public Class StiDataColumnsCollection
        Inherits List(Of StiDataColumn)
    End Class

    Public Class StiDataSourcesCollection
        Inherits List(Of StiDataTableSource)
    End Class

    ''' <summary>Reads the current row of the table registered as nameInSource ("DataSet.Table").</summary>
    Public Class StiDataTableSource
        Friend ReadOnly NameInSource As String
        Friend ReadOnly SourceName As String
        Friend Rows As New List(Of DataRow)
        Friend Position As Integer

        Public ReadOnly Property Columns As New StiDataColumnsCollection

        Public Sub New(ByVal nameInSource As String, ByVal name As String)
            Me.NameInSource = nameInSource
            SourceName = name
        End Sub

        ''' <summary>The column's value in the current row; Nothing with no row or no such column.</summary>
        Default Public ReadOnly Property Item(ByVal column As String) As Object
            Get
                If Position >= Rows.Count OrElse Not Rows(Position).Table.Columns.Contains(column) Then Return Nothing
                Return Rows(Position)(column)
            End Get
        End Property

        Friend Sub Bind(ByVal table As DataTable)
            Rows = If(table Is Nothing, New List(Of DataRow), table.Rows.Cast(Of DataRow)().ToList())
            Position = 0
        End Sub

        ''' <summary>Orders the rows by pairs of direction ("ASC"/"DESC") and column, first pair first.</summary>
        Friend Sub Sort(ByVal keys As String())
            If keys Is Nothing OrElse Rows.Count = 0 Then Return
            Dim order As IComparer(Of Object) = Comparer(Of Object).Create(AddressOf CompareValues)
            For k As Integer = keys.Length - 2 To 0 Step -2
                Dim column As String = keys(k + 1)
                If Not Rows(0).Table.Columns.Contains(column) Then Continue For
                If keys(k).ToUpperInvariant() = "DESC" Then
                    Rows = Rows.OrderByDescending(Function(r) r(column), order).ToList()
                Else
                    Rows = Rows.OrderBy(Function(r) r(column), order).ToList()
                End If
            Next
        End Sub

        Private Shared Function CompareValues(ByVal a As Object, ByVal b As Object) As Integer
            If TypeOf a Is DBNull Then Return If(TypeOf b Is DBNull, 0, -1)
            If TypeOf b Is DBNull Then Return 1
            Return Comparer.Default.Compare(a, b)
        End Function
    End Class

    ''' <summary>A running sum of decimals.</summary>
    Public Class StiSumDecimalFunctionService
        Private total As Decimal

        Public Sub Init()
            total = 0D
        End Sub

        Public Sub CalcItem(ByVal value As Object)
            total += CDec(StiReport.ChangeType(value, GetType(Decimal), True))
        End Sub

        Public Function GetValue() As Object
            Return total
        End Function
    End Class

End Namespace
