' Exposes report data tables to the Stimulsoft report engine as typed, read-only row accessors, so
' report expressions can name a column as a property instead of indexing a raw row. The data
' source classes each inherit StiDataTableSource and share one pattern. A getter fetches the
' current row's value by column name through the base Item indexer, passes it to
' StiReport.ChangeType with the target type, and casts the result with CType. The engine moves the
' current row as it iterates, and every getter reads whatever row is current at that moment. The
' getters hold no state of their own.
#Region "Imports"

Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

#End Region

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

#Region "DataSource"

    Partial Public Class CashSalesDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource


        ''' <summary>
        ''' The quoted string in each getter is the column name in the underlying data table. It
        ''' must match that column exactly, so renaming a column in the data set means changing the
        ''' string here as well. The property name alone does not link the two.
        ''' </summary>
        Public Overridable ReadOnly Property Address3() As String
            Get
                ' ChangeType converts the raw cell to String before the cast, so a stored number
                ' such as 12 comes back as text. CType then only narrows the Object result to the
                ' declared type.
                Return CType(StiReport.ChangeType(MyBase.Item("Address3"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Address4() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("Address4"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The contact columns (tel1, tel2, fax) are returned as text exactly as stored. No
        ''' formatting or validation happens in this class.
        ''' </summary>
        Public Overridable ReadOnly Property tel1() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("tel1"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property tel2() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("tel2"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property fax() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("fax"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' contact1 and contact2 are two independent columns. Neither getter falls back to the
        ''' other when one is blank.
        ''' </summary>
        Public Overridable ReadOnly Property contact1() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("contact1"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property contact2() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("contact2"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property email() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("email"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The point balances are converted to Decimal. If ChangeType hands back Nothing, CType
        ''' yields the value type's default, so an empty balance reads as 0 rather than raising an
        ''' error at this step.
        ''' </summary>
        Public Overridable ReadOnly Property PointBal1() As Decimal
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("PointBal1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property PointBal2() As Decimal
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("PointBal2"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property MemberPointBal() As Decimal
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("MemberPointBal"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' SalesPersonName and CashierName are separate columns on the same row. Each is read by
        ''' its own name, so either can be blank while the other is filled.
        ''' </summary>
        Public Overridable ReadOnly Property SalesPersonName() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("SalesPersonName"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CashierName() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("CashierName"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' ISBN, StkDesp and StkDesp1 are read as text per row. StkDesp and StkDesp1 are separate
        ''' columns, so a layout that shows both gets two independent values.
        ''' </summary>
        Public Overridable ReadOnly Property ISBN() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("ISBN"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property StkDesp() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("StkDesp"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property StkDesp1() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("StkDesp1"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' PointsCollected and TotalPoint are typed String here even though PointBal1, PointBal2
        ''' and MemberPointBal are Decimal. Report expressions that add or compare these values must
        ''' convert them first, or they will work on text.
        ''' </summary>
        Public Overridable ReadOnly Property PointsCollected() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("PointsCollected"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property TotalPoint() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("TotalPoint"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The payment totals from Total down to DepositRec are all exposed as String. Any sum
        ''' across them, such as CashRec plus CardRec, has to parse each value to a number first.
        ''' Joining the strings directly would concatenate them, so "10" and "5" would give "105"
        ''' rather than 15.
        ''' </summary>
        Public Overridable ReadOnly Property Total() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("Total"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CashRec() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("CashRec"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CardRec() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("CardRec"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property OtherRec() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("OtherRec"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CashChange() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("CashChange"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property GovtTax() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("GovtTax"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property SvcChg() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("SvcChg"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property RndSenAdj() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("RndSenAdj"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositRec() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("DepositRec"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' ToPrint is a text value, so any test against it in the report compares strings. A caller
        ''' checking a flag must match the stored text exactly.
        ''' </summary>
        Public Overridable ReadOnly Property ToPrint() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("ToPrint"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' PrintLineNo is converted to Integer. If ChangeType returns Nothing, CType gives 0, which
        ''' is indistinguishable here from a stored zero.
        ''' </summary>
        Public Overridable ReadOnly Property PrintLineNo() As Integer
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("PrintLineNo"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' IsModifier, like the other Is* columns in this class, is text rather than Boolean.
        ''' Conditions in the report have to compare it with the stored marker value.
        ''' </summary>
        Public Overridable ReadOnly Property IsModifier() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("IsModifier"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property SMCode() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("SMCode"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' DepositDocNo is read as text alongside DepositNo further down. The two are separate
        ''' columns and are looked up independently.
        ''' </summary>
        Public Overridable ReadOnly Property DepositDocNo() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("DepositDocNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' DepositDate is converted to DateTime. A Nothing result from ChangeType becomes
        ''' DateTime's default value through CType, so an absent date shows up as that minimum date,
        ''' not as a blank.
        ''' </summary>
        Public Overridable ReadOnly Property DepositDate() As DateTime
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("DepositDate"), GetType(DateTime), True), DateTime)
            End Get
        End Property

        ''' <summary>
        ''' The deposit breakdown from DepositAmount to DepositOther is Decimal per column. This
        ''' class does not check that cash, card and other add up to the amount; any such total is
        ''' left to the report.
        ''' </summary>
        Public Overridable ReadOnly Property DepositAmount() As Decimal
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("DepositAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositCash() As Decimal
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("DepositCash"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositCard() As Decimal
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("DepositCard"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositOther() As Decimal
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("DepositOther"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' DepositRemark is free text returned unchanged.
        ''' </summary>
        Public Overridable ReadOnly Property DepositRemark() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("DepositRemark"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' CollectionDate behaves like DepositDate: a missing value surfaces as DateTime's default
        ''' rather than Nothing, because DateTime is a value type.
        ''' </summary>
        Public Overridable ReadOnly Property CollectionDate() As DateTime
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("CollectionDate"), GetType(DateTime), True), DateTime)
            End Get
        End Property

        ''' <summary>
        ''' VoucherCount is an Integer count read from the current row. It is not computed from
        ''' CashSales1 rows here.
        ''' </summary>
        Public Overridable ReadOnly Property VoucherCount() As Integer
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("VoucherCount"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' DepositNo is text and is read independently of DepositDocNo.
        ''' </summary>
        Public Overridable ReadOnly Property DepositNo() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("DepositNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' fGstAmt and GSTComAmt are converted to Decimal, so both default to 0 when ChangeType
        ''' returns Nothing.
        ''' </summary>
        Public Overridable ReadOnly Property fGstAmt() As Decimal
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("fGstAmt"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property GSTComAmt() As Decimal
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("GSTComAmt"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' The four discount and free-item flags are text columns. Each is read separately, so a
        ''' report condition combining them must test each string on its own.
        ''' </summary>
        Public Overridable ReadOnly Property IsFreeDiffItem() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("IsFreeDiffItem"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property IsRangeDisc() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("IsRangeDisc"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property IsRangeDiscPercent() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("IsRangeDiscPercent"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property IsStkGiveFreeDiffItem() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("IsStkGiveFreeDiffItem"), GetType(String), True), String)
            End Get
        End Property


        ''' <summary>
        ''' The m-prefixed payment columns here use the same names as columns in
        ''' CashSales3DataSource. Each class reads from its own table, so identical names can still
        ''' return different values depending on which source the report binds.
        ''' </summary>
        Public Overridable ReadOnly Property mAcPaymentCode() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("mAcPaymentCode"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' mAmount and mBankCharges are Decimal here, matching the types used for the same names in
        ''' CashSales3DataSource.
        ''' </summary>
        Public Overridable ReadOnly Property mAmount() As Decimal
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("mAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property mApprovalCode() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("mApprovalCode"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property mBankCharges() As Decimal
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("mBankCharges"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' mCardNo is returned exactly as stored. Nothing in this class masks or shortens the card
        ''' number.
        ''' </summary>
        Public Overridable ReadOnly Property mCardNo() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("mCardNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property mDocumentNo() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("mDocumentNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' RangeDiscAmt and RangeDiscValue are two Decimal columns read independently. Neither is
        ''' derived from the other or from the IsRangeDisc flags in this class.
        ''' </summary>
        Public Overridable ReadOnly Property RangeDiscAmt() As Decimal
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("RangeDiscAmt"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property RangeDiscValue() As Decimal
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("RangeDiscValue"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' sIsGSTCom is a text flag, while GSTComAmt is numeric. The report has to compare this
        ''' value as a string.
        ''' </summary>
        Public Overridable ReadOnly Property sIsGSTCom() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("sIsGSTCom"), GetType(String), True), String)
            End Get
        End Property
    End Class


    ''' <summary>
    ''' Class which represent data from table CashSales1.
    ''' </summary>
    Public Class CashSales1DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' Create a new instance of class.
        ''' </summary>
        Public Sub New()
            ' The first argument gives the table's path inside the NewDataSet data set, and the
            ' second is the name the source carries in the report. A rename on either side must be
            ' mirrored here.
            MyBase.New("NewDataSet.CashSales1", "CashSales1")

        End Sub

        ''' <summary>
        ''' The Terminal field in table CashSales1.
        ''' </summary>
        Public Overridable ReadOnly Property Terminal() As String
            Get
                ' Terminal and ReceiptNo are read as text from each CashSales1 row.
                Return CType(StiReport.ChangeType(MyBase.Item("Terminal"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The ReceiptNo field in table CashSales1.
        ''' </summary>
        Public Overridable ReadOnly Property ReceiptNo() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("ReceiptNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The VoucherNo field in table CashSales1.
        ''' </summary>
        Public Overridable ReadOnly Property VoucherNo() As String
            Get
                ' VoucherNo is text, so vouchers with leading zeros keep them when printed.
                Return CType(StiReport.ChangeType(MyBase.Item("VoucherNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The Amount field in table CashSales1.
        ''' </summary>
        Public Overridable ReadOnly Property Amount() As Decimal
            Get
                ' Amount is the only numeric column in CashSales1. A report total over vouchers
                ' can sum it directly without parsing, unlike the String totals in
                ' CashSalesDataSource.
                Return CType(StiReport.ChangeType(MyBase.Item("Amount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Class which represent data from table CashSales2.
    ''' </summary>
    Public Class CashSales2DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' Create a new instance of class.
        ''' </summary>
        Public Sub New()
            ' CashSales2 is registered under its own table path, and its single column is read
            ' from whatever row the engine has current.
            MyBase.New("NewDataSet.CashSales2", "CashSales2")

        End Sub

        ''' <summary>
        ''' The IsMaskCardNum field in table CashSales2.
        ''' </summary>
        Public Overridable ReadOnly Property IsMaskCardNum() As String
            Get
                ' IsMaskCardNum is a text flag. This class only returns the stored value; applying
                ' it to card numbers is up to the report's own expressions.
                Return CType(StiReport.ChangeType(MyBase.Item("IsMaskCardNum"), GetType(String), True), String)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Class which represent data from table CashSales3.
    ''' </summary>
    Public Class CashSales3DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' Create a new instance of class.
        ''' </summary>
        Public Sub New()
            ' CashSales3 holds one row per payment line, read with the same name-based lookup as
            ' the other sources.
            MyBase.New("NewDataSet.CashSales3", "CashSales3")

        End Sub

        ''' <summary>
        ''' The mDocumentNo field in table CashSales3.
        ''' </summary>
        Public Overridable ReadOnly Property mDocumentNo() As String
            Get
                ' mDocumentNo matches the column name used in CashSalesDataSource. That shared
                ' name lets a report relate payment rows to the sale, but this class performs no
                ' such join itself.
                Return CType(StiReport.ChangeType(MyBase.Item("mDocumentNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The mPaymentType field in table CashSales3.
        ''' </summary>
        Public Overridable ReadOnly Property mPaymentType() As String
            Get
                ' mPaymentType and PaymentType are distinct columns, each looked up by its own
                ' exact name.
                Return CType(StiReport.ChangeType(MyBase.Item("mPaymentType"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The mAmount field in table CashSales3.
        ''' </summary>
        Public Overridable ReadOnly Property mAmount() As Decimal
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("mAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' The mCardNo field in table CashSales3.
        ''' </summary>
        Public Overridable ReadOnly Property mCardNo() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("mCardNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The mCardNoAlwaysMask field in table CashSales3.
        ''' </summary>
        Public Overridable ReadOnly Property mCardNoAlwaysMask() As String
            Get
                ' mCardNoAlwaysMask sits beside mCardNo as a separate column. Both are returned
                ' exactly as stored, and this class does no masking of its own.
                Return CType(StiReport.ChangeType(MyBase.Item("mCardNoAlwaysMask"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The mApprovalCode field in table CashSales3.
        ''' </summary>
        Public Overridable ReadOnly Property mApprovalCode() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("mApprovalCode"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The mBankCharges field in table CashSales3.
        ''' </summary>
        Public Overridable ReadOnly Property mBankCharges() As Decimal
            Get
                ' mBankCharges is Decimal, so a missing charge reads as 0 after CType.
                Return CType(StiReport.ChangeType(MyBase.Item("mBankCharges"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' The mPaymentDesc field in table CashSales3.
        ''' </summary>
        Public Overridable ReadOnly Property mPaymentDesc() As String
            Get
                ' mPaymentDesc is descriptive text returned unchanged.
                Return CType(StiReport.ChangeType(MyBase.Item("mPaymentDesc"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The Column1 field in table CashSales3.
        ''' </summary>
        Public Overridable ReadOnly Property Column1() As Integer
            Get
                ' Column1 is converted to Integer and defaults to 0 if ChangeType returns Nothing.
                Return CType(StiReport.ChangeType(MyBase.Item("Column1"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' The cardno field in table CashSales3.
        ''' </summary>
        Public Overridable ReadOnly Property cardno() As String
            Get
                ' cardno is a different column name from mCardNo, so the two getters can return
                ' different values from the same row.
                Return CType(StiReport.ChangeType(MyBase.Item("cardno"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The PaymentType field in table CashSales3.
        ''' </summary>
        Public Overridable ReadOnly Property PaymentType() As String
            Get
                ' PaymentType is read as text, independently of mPaymentType above.
                Return CType(StiReport.ChangeType(MyBase.Item("PaymentType"), GetType(String), True), String)
            End Get
        End Property

    End Class


    Partial Public Class SysCompanyProfileDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        ''' <summary>
        ''' Create a new instance of class.
        ''' </summary>
        Public Sub New()
            ' SysCompanyProfile is registered under the same NewDataSet path scheme as the cash
            ' sales tables. Its rows are read only through the getters below.
            MyBase.New("NewDataSet.SysCompanyProfile", "SysCompanyProfile")

        End Sub

        ''' <summary>
        ''' The CompanyID field in table SysCompanyProfile.
        ''' </summary>
        Public Overridable ReadOnly Property CompanyID() As Integer
            Get
                ' CompanyID is converted to Integer. A Nothing result becomes 0 through CType.
                Return CType(StiReport.ChangeType(MyBase.Item("CompanyID"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' The CompanyName field in table SysCompanyProfile.
        ''' </summary>
        Public Overridable ReadOnly Property CompanyName() As String
            Get
                ' CompanyName and ROCNo are returned as text exactly as stored, with no trimming
                ' or formatting.
                Return CType(StiReport.ChangeType(MyBase.Item("CompanyName"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The ROCNo field in table SysCompanyProfile.
        ''' </summary>
        Public Overridable ReadOnly Property ROCNo() As String
            Get
                Return CType(StiReport.ChangeType(MyBase.Item("ROCNo"), GetType(String), True), String)
            End Get
        End Property

    End Class

#End Region

End Class
