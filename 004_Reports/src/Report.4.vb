' Typed read access to the tables of one report data set: each nested class stands for a single
' table and exposes its columns as read-only properties. Every getter follows the same path: it
' looks up the named column through the inherited Item indexer, passes the value to the inherited
' ChangeType helper with the target type, and casts the result with CType. No class holds a field
' or shares state with another, so each one can be registered and used on its own. A getter
' returns whatever row its source is on when it runs, so the same property can give different
' values as rows change.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports Stimulsoft.Base.Design
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Chart
Imports Stimulsoft.Report.Gauge
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.BarCodes
Imports System.Windows.Forms

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Partial Public Class HoldSalesDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' The CType that wraps ChangeType follows Visual Basic rules, so if ChangeType hands back
        ''' Nothing the result is 0D for this Decimal, not Nothing. Report expressions cannot tell
        ''' an empty credit from a real zero through this property.
        ''' </summary>
        Public Overridable ReadOnly Property InCardCredit() As Decimal
            Get
                ' The column is found by the exact text "InCardCredit". Renaming the column in the
                ' data set without changing this string breaks the lookup, while renaming only the
                ' property leaves the lookup intact. ChangeType receives the target type so that
                ' CType has the right type to cast.
                Return CType(ChangeType(Me.Item("InCardCredit"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property InCardCreditBalance() As Decimal
            Get
                ' This balance is read from its own column and is not worked out from
                ' InCardCredit. If the two disagree, the report shows the stored values as they
                ' are.
                Return CType(ChangeType(Me.Item("InCardCreditBalance"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property InCardCreditApprovalNo() As String
            Get
                ' Approval numbers stay strings, so leading zeros and letters keep their form. A
                ' Nothing result stays Nothing rather than becoming an empty string, so callers
                ' that concatenate or measure it should allow for Nothing.
                Return CType(ChangeType(Me.Item("InCardCreditApprovalNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositDocNo() As String
            Get
                ' Same string pattern as the approval number. Only the column-name text ties this
                ' property to its data.
                Return CType(ChangeType(Me.Item("DepositDocNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' For a value type such as Date, CType(Nothing, Date) gives #1/1/0001 12:00:00 AM#. A
        ''' missing deposit date would therefore appear as that minimum date, and checks should
        ''' compare against Date.MinValue, not Nothing.
        ''' </summary>
        Public Overridable ReadOnly Property DepositDate() As Date
            Get
                Return CType(ChangeType(Me.Item("DepositDate"), GetType(Date), True), Date)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositAmount() As Decimal
            Get
                ' The amount is read as stored, with no rounding or sign change. Any formatting is
                ' left to the report text that shows it.
                Return CType(ChangeType(Me.Item("DepositAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Wraps the HoldSales1 table. It has four columns: terminal, receipt and voucher identifiers
    ''' as strings, and one Decimal amount.
    ''' </summary>
    Public Class HoldSales1DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' The first argument joins the data set name and the table name with a dot,
            ' "NewDataSet.HoldSales1", to find the table. The second, "HoldSales1", is the name
            ' this source carries in the report. Both must match the data set for the table to be
            ' found.
            MyBase.New("NewDataSet.HoldSales1", "HoldSales1")
        End Sub

        Public Overridable ReadOnly Property Terminal() As String
            Get
                Return CType(ChangeType(Me.Item("Terminal"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property ReceiptNo() As String
            Get
                Return CType(ChangeType(Me.Item("ReceiptNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property VoucherNo() As String
            Get
                Return CType(ChangeType(Me.Item("VoucherNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Amount() As Decimal
            Get
                ' Decimal keeps the exact stored digits. For example, 10.10 stays 10.10 and is not
                ' approximated as a Double would be.
                Return CType(ChangeType(Me.Item("Amount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Wraps the single company table. Its address is split over four separate string columns,
    ''' Address1 to Address4, which are read independently.
    ''' </summary>
    Public Class SysCompanyProfileDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' Bound the same way as the other tables. It uses the table path
            ' "NewDataSet.SysCompanyProfile" and the report name "SysCompanyProfile".
            MyBase.New("NewDataSet.SysCompanyProfile", "SysCompanyProfile")
        End Sub

        Public Overridable ReadOnly Property CompanyID() As Integer
            Get
                ' Integer is a value type, so a Nothing result from ChangeType becomes 0. An ID of
                ' 0 can therefore mean either a stored zero or no value.
                Return CType(ChangeType(Me.Item("CompanyID"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property CompanyName() As String
            Get
                Return CType(ChangeType(Me.Item("CompanyName"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property ROCNo() As String
            Get
                Return CType(ChangeType(Me.Item("ROCNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Address1() As String
            Get
                Return CType(ChangeType(Me.Item("Address1"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Address2() As String
            Get
                Return CType(ChangeType(Me.Item("Address2"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Address3() As String
            Get
                Return CType(ChangeType(Me.Item("Address3"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Address4() As String
            Get
                Return CType(ChangeType(Me.Item("Address4"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property TelNo() As String
            Get
                Return CType(ChangeType(Me.Item("TelNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property FaxNo() As String
            Get
                Return CType(ChangeType(Me.Item("FaxNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property EmailAddress() As String
            Get
                Return CType(ChangeType(Me.Item("EmailAddress"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property WebSite() As String
            Get
                Return CType(ChangeType(Me.Item("WebSite"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CreatedBy() As String
            Get
                Return CType(ChangeType(Me.Item("CreatedBy"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CreatedDate() As Date
            Get
                ' As with the other Date properties, a Nothing conversion surfaces as
                ' Date.MinValue.
                Return CType(ChangeType(Me.Item("CreatedDate"), GetType(Date), True), Date)
            End Get
        End Property

        Public Overridable ReadOnly Property EditedBy() As String
            Get
                Return CType(ChangeType(Me.Item("EditedBy"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property EditDate() As Date
            Get
                ' EditDate and CreatedDate come from separate columns. Nothing here keeps EditDate
                ' at or after CreatedDate.
                Return CType(ChangeType(Me.Item("EditDate"), GetType(Date), True), Date)
            End Get
        End Property

        Public Overridable ReadOnly Property GSTCode() As String
            Get
                Return CType(ChangeType(Me.Item("GSTCode"), GetType(String), True), String)
            End Get
        End Property

    End Class

    Public Class HoldSales2DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' Table path "NewDataSet.HoldSales2", reported as "HoldSales2".
        ''' </summary>
        Public Sub New()
            MyBase.New("NewDataSet.HoldSales2", "HoldSales2")
        End Sub

        Public Overridable ReadOnly Property IsMaskCardNum() As String
            Get
                ' Although the name reads like a flag, the value is returned as a String. Any test
                ' in a report expression must compare text, not a Boolean.
                Return CType(ChangeType(Me.Item("IsMaskCardNum"), GetType(String), True), String)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Wraps the HoldSales3 table, which holds payment lines. Here the document number column is
    ''' named mDocumentNo, whereas the HoldSales4 and HoldSales5 tables use DocumentNo.
    ''' </summary>
    Public Class HoldSales3DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' Table path "NewDataSet.HoldSales3", reported as "HoldSales3".
            MyBase.New("NewDataSet.HoldSales3", "HoldSales3")
        End Sub

        Public Overridable ReadOnly Property mDocumentNo() As String
            Get
                Return CType(ChangeType(Me.Item("mDocumentNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property mPaymentType() As String
            Get
                Return CType(ChangeType(Me.Item("mPaymentType"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property mAmount() As Decimal
            Get
                ' mAmount and mBankCharges are separate Decimal columns. Neither is added to or
                ' taken from the other here.
                Return CType(ChangeType(Me.Item("mAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property mCardNo() As String
            Get
                Return CType(ChangeType(Me.Item("mCardNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property mCardNoAlwaysMask() As String
            Get
                ' mCardNo and mCardNoAlwaysMask are two independent columns. This class does no
                ' masking itself; each getter returns its column's stored text.
                Return CType(ChangeType(Me.Item("mCardNoAlwaysMask"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property mApprovalCode() As String
            Get
                Return CType(ChangeType(Me.Item("mApprovalCode"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property mBankCharges() As Decimal
            Get
                Return CType(ChangeType(Me.Item("mBankCharges"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property mPaymentDesc() As String
            Get
                Return CType(ChangeType(Me.Item("mPaymentDesc"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Column1() As Integer
            Get
                ' Column1 is converted to Integer, so a Nothing result becomes 0 like the other
                ' Integer reads.
                Return CType(ChangeType(Me.Item("Column1"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property cardno() As String
            Get
                ' Visual Basic identifiers ignore case, so adding a property spelled CardNo would
                ' clash with cardno. The column lookup string, though, must keep the data set's
                ' own spelling.
                Return CType(ChangeType(Me.Item("cardno"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property PaymentType() As String
            Get
                Return CType(ChangeType(Me.Item("PaymentType"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CardName() As String
            Get
                Return CType(ChangeType(Me.Item("CardName"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositNo() As String
            Get
                Return CType(ChangeType(Me.Item("DepositNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositTime() As Date
            Get
                ' DepositTime is a Date, so a Nothing result becomes Date.MinValue.
                Return CType(ChangeType(Me.Item("DepositTime"), GetType(Date), True), Date)
            End Get
        End Property

        Public Overridable ReadOnly Property CreateBy() As String
            Get
                Return CType(ChangeType(Me.Item("CreateBy"), GetType(String), True), String)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Wraps the HoldSales4 table, which holds item lines. Item-level discount columns sit beside
    ''' bill-level ones, and each row carries both sets.
    ''' </summary>
    Public Class HoldSales4DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' Table path "NewDataSet.HoldSales4", reported as "HoldSales4".
            MyBase.New("NewDataSet.HoldSales4", "HoldSales4")
        End Sub

        Public Overridable ReadOnly Property DocumentNo() As String
            Get
                Return CType(ChangeType(Me.Item("DocumentNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DiscountCodeItem() As String
            Get
                Return CType(ChangeType(Me.Item("DiscountCodeItem"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DiscountDescItem() As String
            Get
                Return CType(ChangeType(Me.Item("DiscountDescItem"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Barcode() As String
            Get
                Return CType(ChangeType(Me.Item("Barcode"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Notes() As String
            Get
                Return CType(ChangeType(Me.Item("Notes"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property StockId() As String
            Get
                Return CType(ChangeType(Me.Item("StockId"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Uom() As String
            Get
                Return CType(ChangeType(Me.Item("Uom"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Qty() As Decimal
            Get
                ' No arithmetic happens here. ItemAmount and ItemTotal are read as stored, not
                ' computed from Qty, Price and Discount, so any change to how these relate belongs
                ' in the data that fills the table.
                Return CType(ChangeType(Me.Item("Qty"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Price() As Decimal
            Get
                Return CType(ChangeType(Me.Item("Price"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Discount() As Decimal
            Get
                Return CType(ChangeType(Me.Item("Discount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemAmount() As Decimal
            Get
                ' ItemAmount and ItemTotal are separate stored columns read the same way. Nothing
                ' in this class makes them agree.
                Return CType(ChangeType(Me.Item("ItemAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemTotal() As Decimal
            Get
                Return CType(ChangeType(Me.Item("ItemTotal"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property DiscountCodeBill() As String
            Get
                ' The bill-level discount code is read from each item row, so it can repeat on
                ' every line of the same bill.
                Return CType(ChangeType(Me.Item("DiscountCodeBill"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DiscountDescBill() As String
            Get
                Return CType(ChangeType(Me.Item("DiscountDescBill"), GetType(String), True), String)
            End Get
        End Property

    End Class


    Public Class HoldSales5DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' Table path "NewDataSet.HoldSales5", reported as "HoldSales5".
            MyBase.New("NewDataSet.HoldSales5", "HoldSales5")
        End Sub

        Public Overridable ReadOnly Property DocumentNo() As String
            Get
                ' HoldSales4 also has a DocumentNo property with the same column name, but each
                ' getter reads only its own table's current row.
                Return CType(ChangeType(Me.Item("DocumentNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property AcGstTaxCode() As String
            Get
                Return CType(ChangeType(Me.Item("AcGstTaxCode"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property fGSTRate() As Decimal
            Get
                ' The rate is returned exactly as stored, with no scaling between percent and
                ' fraction. Any expression that uses it must match the stored form.
                Return CType(ChangeType(Me.Item("fGSTRate"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property TaxableAmount() As Decimal
            Get
                Return CType(ChangeType(Me.Item("TaxableAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property fGSTAmtDisplay() As Decimal
            Get
                ' fGSTAmtDisplay is read from its own column and not recalculated from
                ' TaxableAmount and fGSTRate. For example, a stored 6.00 is shown as 6.00 even if
                ' the other two columns would give a different product.
                Return CType(ChangeType(Me.Item("fGSTAmtDisplay"), GetType(Decimal), True), Decimal)
            End Get
        End Property

    End Class


End Class
