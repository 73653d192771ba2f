' Gives the report typed, read-only access to the columns of seven tables. Each nested class
' derives from the Stimulsoft data-table source and exposes one property per column. Every getter
' follows the same path: the base indexer fetches the named column from the row the source is
' currently on, StiReport.ChangeType converts that raw value to the property's type, and CType
' turns the returned object into that type. The getters keep no state of their own, so each result
' depends only on the row the report engine has placed a source on when an expression reads it.
' Nothing in these classes links rows of one table to rows of another.
Imports System
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport


    Partial Public Class CashSalesDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        ''' <summary>
        ''' The string key, not the property name, selects the column. Renaming the property leaves
        ''' the lookup unchanged, but the string must match a column in the bound table exactly.
        ''' </summary>
        Public Overridable ReadOnly Property DepositAmount() As Decimal
            Get
                ' If ChangeType returns Nothing, CType turns it into 0D for a Decimal target, so a
                ' missing amount reads as zero rather than raising an error.
                Return CType(StiReport.ChangeType(Me("DepositAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property ServerName() As String
            Get
                ' For a String target CType leaves Nothing as Nothing, so report expressions that
                ' build text from this value must allow for a null result.
                Return CType(StiReport.ChangeType(Me("ServerName"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property DepositNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("DepositNo"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' The lower-case prefix is kept in both the property and the key string because the key
        ''' has to match the column name as it is stored.
        ''' </summary>
        Public Overridable ReadOnly Property fGstAmt() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("fGstAmt"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' Read from its own column like every other property, independent of fGstAmt; the getter
        ''' does no GST arithmetic.
        ''' </summary>
        Public Overridable ReadOnly Property GSTComAmt() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("GSTComAmt"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' This flag and the other Is... flags are typed String, not Boolean, so whatever flag text
        ''' the column holds reaches the report unchanged, and any test on it happens in report
        ''' expressions.
        ''' </summary>
        Public Overridable ReadOnly Property IsFreeDiffItem() As String
            Get
                Return CType(StiReport.ChangeType(Me("IsFreeDiffItem"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property IsRangeDisc() As String
            Get
                Return CType(StiReport.ChangeType(Me("IsRangeDisc"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Read separately from IsRangeDisc; the getter does not tie the two flags together.
        ''' </summary>
        Public Overridable ReadOnly Property IsRangeDiscPercent() As String
            Get
                Return CType(StiReport.ChangeType(Me("IsRangeDiscPercent"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property IsStkGiveFreeDiffItem() As String
            Get
                Return CType(StiReport.ChangeType(Me("IsStkGiveFreeDiffItem"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Returns the stored payment code text with no lookup or validation.
        ''' </summary>
        Public Overridable ReadOnly Property mAcPaymentCode() As String
            Get
                Return CType(StiReport.ChangeType(Me("mAcPaymentCode"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property mAmount() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("mAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property mApprovalCode() As String
            Get
                Return CType(StiReport.ChangeType(Me("mApprovalCode"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property mBankCharges() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("mBankCharges"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' Returns the card number exactly as stored; no masking happens in this getter.
        ''' </summary>
        Public Overridable ReadOnly Property mCardNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("mCardNo"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' CashSales3 has a property of the same name, but each reads the current row of its own
        ''' table.
        ''' </summary>
        Public Overridable ReadOnly Property mDocumentNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("mDocumentNo"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' RangeDiscAmt and RangeDiscValue are separate columns. Neither getter derives one from
        ''' the other, and both return 0 when the converted value is Nothing.
        ''' </summary>
        Public Overridable ReadOnly Property RangeDiscAmt() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("RangeDiscAmt"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property RangeDiscValue() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("RangeDiscValue"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' A String flag like the Is... columns, passed through without interpretation.
        ''' </summary>
        Public Overridable ReadOnly Property sIsGSTCom() As String
            Get
                Return CType(StiReport.ChangeType(Me("sIsGSTCom"), GetType(String), True), String)
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Accessors for the CashSales1 table, which holds terminal, receipt, voucher and amount
    ''' columns.
    ''' </summary>
    Public Class CashSales1DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            ' The first argument addresses the table inside the DataSet as NewDataSet.CashSales1,
            ' and the second is the name the report dictionary uses for this source. The other
            ' constructors in this file follow the same pattern.
            MyBase.New("NewDataSet.CashSales1", "CashSales1")
        End Sub
        Public Overridable ReadOnly Property Terminal() As String
            Get
                Return CType(StiReport.ChangeType(Me("Terminal"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property ReceiptNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("ReceiptNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property VoucherNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("VoucherNo"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' The only numeric column in this table; a Nothing result becomes 0D.
        ''' </summary>
        Public Overridable ReadOnly Property Amount() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Amount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Accessor for the CashSales2 table, which exposes a single flag column.
    ''' </summary>
    Public Class CashSales2DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            MyBase.New("NewDataSet.CashSales2", "CashSales2")
        End Sub
        ''' <summary>
        ''' String flag returned as stored; the getter masks no card numbers itself.
        ''' </summary>
        Public Overridable ReadOnly Property IsMaskCardNum() As String
            Get
                Return CType(StiReport.ChangeType(Me("IsMaskCardNum"), GetType(String), True), String)
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Accessors for the CashSales3 table's payment rows: payment type and description, amount,
    ''' card data, approval code, bank charges and deposit details.
    ''' </summary>
    Public Class CashSales3DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            MyBase.New("NewDataSet.CashSales3", "CashSales3")
        End Sub
        Public Overridable ReadOnly Property mDocumentNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("mDocumentNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property mPaymentType() As String
            Get
                Return CType(StiReport.ChangeType(Me("mPaymentType"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property mAmount() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("mAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property mCardNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("mCardNo"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' This table holds three card-number columns: mCardNo, mCardNoAlwaysMask and cardno. Each
        ''' getter returns its own column's stored text; none of them formats or masks anything.
        ''' </summary>
        Public Overridable ReadOnly Property mCardNoAlwaysMask() As String
            Get
                Return CType(StiReport.ChangeType(Me("mCardNoAlwaysMask"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property mApprovalCode() As String
            Get
                Return CType(StiReport.ChangeType(Me("mApprovalCode"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' A Nothing result becomes 0D, like the other Decimal getters.
        ''' </summary>
        Public Overridable ReadOnly Property mBankCharges() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("mBankCharges"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property mPaymentDesc() As String
            Get
                Return CType(StiReport.ChangeType(Me("mPaymentDesc"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Column1 is the column's name as it stands in the table. For an Integer target CType
        ''' turns Nothing into 0.
        ''' </summary>
        Public Overridable ReadOnly Property Column1() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("Column1"), GetType(Integer), True), Integer)
            End Get
        End Property
        ''' <summary>
        ''' Visual Basic identifiers are case-insensitive, so no other member of this class may be
        ''' named CardNo. The lower-case key string still has to match the stored column name.
        ''' </summary>
        Public Overridable ReadOnly Property cardno() As String
            Get
                Return CType(StiReport.ChangeType(Me("cardno"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Separate from mPaymentType; each reads its own column.
        ''' </summary>
        Public Overridable ReadOnly Property PaymentType() As String
            Get
                Return CType(StiReport.ChangeType(Me("PaymentType"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CardName() As String
            Get
                Return CType(StiReport.ChangeType(Me("CardName"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property DepositNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("DepositNo"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' For a Date target CType turns Nothing into the default Date value (Date.MinValue), so a
        ''' missing time shows up as that minimum rather than as an error.
        ''' </summary>
        Public Overridable ReadOnly Property DepositTime() As Date
            Get
                Return CType(StiReport.ChangeType(Me("DepositTime"), GetType(Date), True), Date)
            End Get
        End Property
        Public Overridable ReadOnly Property CreateBy() As String
            Get
                Return CType(StiReport.ChangeType(Me("CreateBy"), GetType(String), True), String)
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Accessors for the SysCompanyProfile table's company identity, contact and audit columns.
    ''' </summary>
    Public Class SysCompanyProfileDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            MyBase.New("NewDataSet.SysCompanyProfile", "SysCompanyProfile")
        End Sub
        ''' <summary>
        ''' Integer key column; a Nothing result becomes 0.
        ''' </summary>
        Public Overridable ReadOnly Property CompanyID() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("CompanyID"), GetType(Integer), True), Integer)
            End Get
        End Property
        Public Overridable ReadOnly Property CompanyName() As String
            Get
                Return CType(StiReport.ChangeType(Me("CompanyName"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property ROCNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("ROCNo"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Address1 through Address4 are four separate String columns, returned one by one and
        ''' never joined here.
        ''' </summary>
        Public Overridable ReadOnly Property Address1() As String
            Get
                Return CType(StiReport.ChangeType(Me("Address1"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property Address2() As String
            Get
                Return CType(StiReport.ChangeType(Me("Address2"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property Address3() As String
            Get
                Return CType(StiReport.ChangeType(Me("Address3"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property Address4() As String
            Get
                Return CType(StiReport.ChangeType(Me("Address4"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property TelNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("TelNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property FaxNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("FaxNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property EmailAddress() As String
            Get
                Return CType(StiReport.ChangeType(Me("EmailAddress"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property WebSite() As String
            Get
                Return CType(StiReport.ChangeType(Me("WebSite"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CreatedBy() As String
            Get
                Return CType(StiReport.ChangeType(Me("CreatedBy"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Like the other Date getters, a Nothing value reads as Date.MinValue.
        ''' </summary>
        Public Overridable ReadOnly Property CreatedDate() As Date
            Get
                Return CType(StiReport.ChangeType(Me("CreatedDate"), GetType(Date), True), Date)
            End Get
        End Property
        Public Overridable ReadOnly Property EditedBy() As String
            Get
                Return CType(StiReport.ChangeType(Me("EditedBy"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Kept as EditDate, without the "d" that CreatedDate has, because the key must match the
        ''' column.
        ''' </summary>
        Public Overridable ReadOnly Property EditDate() As Date
            Get
                Return CType(StiReport.ChangeType(Me("EditDate"), GetType(Date), True), Date)
            End Get
        End Property
        ''' <summary>
        ''' Returned as plain text; no rate or calculation is attached to it in this class.
        ''' </summary>
        Public Overridable ReadOnly Property GSTCode() As String
            Get
                Return CType(StiReport.ChangeType(Me("GSTCode"), GetType(String), True), String)
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Accessors for the CashSales4 table's item rows: stock, barcode, UOM, quantity, price,
    ''' item-level and bill-level discount codes and descriptions, and totals.
    ''' </summary>
    Public Class CashSales4DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            MyBase.New("NewDataSet.CashSales4", "CashSales4")
        End Sub
        ''' <summary>
        ''' The same column name appears in CashSales5, but the two sources are read independently.
        ''' Any pairing of their rows has to come from the report.
        ''' </summary>
        Public Overridable ReadOnly Property DocumentNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("DocumentNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property DiscountCodeItem() As String
            Get
                Return CType(StiReport.ChangeType(Me("DiscountCodeItem"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property DiscountDescItem() As String
            Get
                Return CType(StiReport.ChangeType(Me("DiscountDescItem"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property Barcode() As String
            Get
                Return CType(StiReport.ChangeType(Me("Barcode"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property Notes() As String
            Get
                Return CType(StiReport.ChangeType(Me("Notes"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property StockId() As String
            Get
                Return CType(StiReport.ChangeType(Me("StockId"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property Uom() As String
            Get
                Return CType(StiReport.ChangeType(Me("Uom"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Qty, Price, Discount, ItemAmount and ItemTotal are each read straight from their own
        ''' column. For example, ItemTotal is not worked out from Qty times Price here, so a report
        ''' showing both depends on the stored data agreeing.
        ''' </summary>
        Public Overridable ReadOnly Property Qty() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Qty"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property Price() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Price"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property Discount() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Discount"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property ItemAmount() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property ItemTotal() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemTotal"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' The bill-level discount code and description sit on every item row of this table. Each
        ''' row returns its own stored values.
        ''' </summary>
        Public Overridable ReadOnly Property DiscountCodeBill() As String
            Get
                Return CType(StiReport.ChangeType(Me("DiscountCodeBill"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property DiscountDescBill() As String
            Get
                Return CType(StiReport.ChangeType(Me("DiscountDescBill"), GetType(String), True), String)
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Accessors for the CashSales5 table's GST rows: tax code, rate, taxable amount and displayed
    ''' GST amount.
    ''' </summary>
    Public Class CashSales5DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            MyBase.New("NewDataSet.CashSales5", "CashSales5")
        End Sub
        Public Overridable ReadOnly Property DocumentNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("DocumentNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property AcGstTaxCode() As String
            Get
                Return CType(StiReport.ChangeType(Me("AcGstTaxCode"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' The rate is returned as stored. The getter neither scales nor rounds it, so any
        ''' conversion to a percentage must happen in the report.
        ''' </summary>
        Public Overridable ReadOnly Property fGSTRate() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("fGSTRate"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property TaxableAmount() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("TaxableAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' Read from its own column; the getter does not compute it from TaxableAmount and
        ''' fGSTRate.
        ''' </summary>
        Public Overridable ReadOnly Property fGSTAmtDisplay() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("fGSTAmtDisplay"), GetType(Decimal), True), Decimal)
            End Get
        End Property

    End Class
End Class
