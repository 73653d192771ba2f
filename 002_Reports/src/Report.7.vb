' Declares typed data sources for a Stimulsoft report: each nested class inherits
' StiDataTableSource and exposes chosen columns as read-only properties. Every getter looks up its
' column by name through the source's default indexer, Me(...), passes the value through
' ChangeType for the declared type, and casts the result. The properties keep no state of their
' own. What they return depends on the row the base source is positioned on while the report
' renders.
Imports Stimulsoft.Report

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport
    Partial Public Class SysCompanyProfileDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' The string passed to Me(...) must match the column name in the bound table, because the
        ''' lookup uses that string alone and the compiler cannot check it.
        ''' </summary>
        Public Overridable ReadOnly Property Address1() As String
            Get
                Return CType(ChangeType(Me("Address1"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Address2() As String
            Get
                Return CType(ChangeType(Me("Address2"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Address3() As String
            Get
                Return CType(ChangeType(Me("Address3"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Address4() As String
            Get
                Return CType(ChangeType(Me("Address4"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property TelNo() As String
            Get
                Return CType(ChangeType(Me("TelNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property FaxNo() As String
            Get
                Return CType(ChangeType(Me("FaxNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property EmailAddress() As String
            Get
                Return CType(ChangeType(Me("EmailAddress"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property WebSite() As String
            Get
                Return CType(ChangeType(Me("WebSite"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CreatedBy() As String
            Get
                Return CType(ChangeType(Me("CreatedBy"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the text fields, this getter converts to Date, its declared return type, before
        ''' the cast. EditDate below follows the same pattern.
        ''' </summary>
        Public Overridable ReadOnly Property CreatedDate() As Date
            Get
                Return CType(ChangeType(Me("CreatedDate"), GetType(Date), True), Date)
            End Get
        End Property

        Public Overridable ReadOnly Property EditedBy() As String
            Get
                Return CType(ChangeType(Me("EditedBy"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property EditDate() As Date
            Get
                Return CType(ChangeType(Me("EditDate"), GetType(Date), True), Date)
            End Get
        End Property
    End Class

    Public Class CashSales4DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            ' The first argument is the source's name in the data store, here the CashSales4 table
            ' under NewDataSet. The second is the name the report uses for this source.
            MyBase.New("NewDataSet.CashSales4", "CashSales4")
        End Sub

        Public Overridable ReadOnly Property DocumentNo() As String
            Get
                Return CType(ChangeType(Me("DocumentNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The item and bill discount codes and descriptions come from four separate columns, and
        ''' each is converted to String independently of the others.
        ''' </summary>
        Public Overridable ReadOnly Property DiscountCodeItem() As String
            Get
                Return CType(ChangeType(Me("DiscountCodeItem"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DiscountDescItem() As String
            Get
                Return CType(ChangeType(Me("DiscountDescItem"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DiscountCodeBill() As String
            Get
                Return CType(ChangeType(Me("DiscountCodeBill"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DiscountDescBill() As String
            Get
                Return CType(ChangeType(Me("DiscountDescBill"), GetType(String), True), String)
            End Get
        End Property
    End Class
End Class
