' Exposes the columns of the cash sales data table to the report as typed, read-only properties.
' Each getter passes a literal column name to the data source's indexer and hands the value to
' ChangeType with the target type and a third argument of True. CType then casts the result to the
' property's type. No property holds state of its own, so every read reflects whatever value the
' data source currently returns for that column. The properties are independent of one another and
' can be read in any order.
Imports Stimulsoft
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Stimulsoft.Report.Dictionary


Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Partial Public Class CashSalesDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' The column name inside each getter is a literal string that must match the data table's
        ''' column name exactly, and it is separate from the property name. Renaming this property
        ''' leaves the lookup unchanged, while a misspelt literal breaks only that property's read.
        ''' </summary>
        Public Overridable ReadOnly Property PositionNo() As Integer
            Get
                ' Integer-typed getters like this one end in CType to Integer. If ChangeType hands
                ' back Nothing, Visual Basic turns it into 0. A missing position therefore reads
                ' the same as position zero.
                Return CType(ChangeType(Me("PositionNo"), GetType(Integer), True), Integer)
            End Get
        End Property
        Public Overridable ReadOnly Property Type() As String
            Get
                ' String-typed getters keep Nothing as Nothing rather than turning it into an
                ' empty string. Expressions that call string methods on the result must allow for
                ' Nothing.
                Return CType(ChangeType(Me("Type"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property ModifierGroup() As String
            Get
                Return CType(ChangeType(Me("ModifierGroup"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Customer and member details are read column by column. No property here combines or
        ''' checks them, so a customer name can be present while MemberNo is Nothing, or the
        ''' reverse.
        ''' </summary>
        Public Overridable ReadOnly Property CustomerName() As String
            Get
                Return CType(ChangeType(Me("CustomerName"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property MemberNo() As String
            Get
                Return CType(ChangeType(Me("MemberNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CreateByName() As String
            Get
                Return CType(ChangeType(Me("CreateByName"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Address1 to Address4 are four separate columns, each read on its own. Any joining of the
        ''' lines into one block happens wherever the properties are used, not here.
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
        ''' <summary>
        ''' The lower-case names tel1, tel2, fax, contact1, contact2 and email are used exactly as
        ''' written in the lookup strings. Changing their case in the literal changes which column
        ''' is requested.
        ''' </summary>
        Public Overridable ReadOnly Property tel1() As String
            Get
                Return CType(ChangeType(Me("tel1"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property tel2() As String
            Get
                Return CType(ChangeType(Me("tel2"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property fax() As String
            Get
                Return CType(ChangeType(Me("fax"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property contact1() As String
            Get
                Return CType(ChangeType(Me("contact1"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property contact2() As String
            Get
                Return CType(ChangeType(Me("contact2"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property email() As String
            Get
                Return CType(ChangeType(Me("email"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' PointBal1, PointBal2 and MemberPointBal come back as Decimal. A Nothing result becomes
        ''' 0D through CType, so an absent balance and a zero balance look alike.
        ''' </summary>
        Public Overridable ReadOnly Property PointBal1() As Decimal
            Get
                Return CType(ChangeType(Me("PointBal1"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property PointBal2() As Decimal
            Get
                Return CType(ChangeType(Me("PointBal2"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property MemberPointBal() As Decimal
            Get
                Return CType(ChangeType(Me("MemberPointBal"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property SalesPersonName() As String
            Get
                Return CType(ChangeType(Me("SalesPersonName"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CashierName() As String
            Get
                Return CType(ChangeType(Me("CashierName"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property ISBN() As String
            Get
                Return CType(ChangeType(Me("ISBN"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property StkDesp() As String
            Get
                Return CType(ChangeType(Me("StkDesp"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property StkDesp1() As String
            Get
                Return CType(ChangeType(Me("StkDesp1"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' PointsCollected is typed String, as is TotalPoint below. The InCard point properties
        ''' further down are typed Integer. Adding these to the Integer or Decimal point values
        ''' needs an explicit conversion first.
        ''' </summary>
        Public Overridable ReadOnly Property PointsCollected() As String
            Get
                Return CType(ChangeType(Me("PointsCollected"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property TotalPoint() As String
            Get
                Return CType(ChangeType(Me("TotalPoint"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Total and the payment columns that follow (CashRec, CardRec, OtherRec, CashChange,
        ''' GovtTax, SvcChg, RndSenAdj, DepositRec) all return String. Numeric formatting, sums or
        ''' comparisons on them need a conversion first. Compared as text, "10.00" sorts before
        ''' "9.50" because the character '1' comes before '9'.
        ''' </summary>
        Public Overridable ReadOnly Property Total() As String
            Get
                Return CType(ChangeType(Me("Total"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CashRec() As String
            Get
                Return CType(ChangeType(Me("CashRec"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CardRec() As String
            Get
                Return CType(ChangeType(Me("CardRec"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property OtherRec() As String
            Get
                Return CType(ChangeType(Me("OtherRec"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CashChange() As String
            Get
                Return CType(ChangeType(Me("CashChange"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' GovtTax is a String column that stands apart from the Decimal GST columns further down.
        ''' Nothing here links its value to theirs.
        ''' </summary>
        Public Overridable ReadOnly Property GovtTax() As String
            Get
                Return CType(ChangeType(Me("GovtTax"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property SvcChg() As String
            Get
                Return CType(ChangeType(Me("SvcChg"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property RndSenAdj() As String
            Get
                Return CType(ChangeType(Me("RndSenAdj"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property DepositRec() As String
            Get
                Return CType(ChangeType(Me("DepositRec"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' ToPrint is a String, not a Boolean. Any test on it is a text comparison against whatever
        ''' the data table stores in that column.
        ''' </summary>
        Public Overridable ReadOnly Property ToPrint() As String
            Get
                Return CType(ChangeType(Me("ToPrint"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' PrintLineNo converts to Integer in the same way as PositionNo, so a Nothing value also
        ''' reads as 0.
        ''' </summary>
        Public Overridable ReadOnly Property PrintLineNo() As Integer
            Get
                Return CType(ChangeType(Me("PrintLineNo"), GetType(Integer), True), Integer)
            End Get
        End Property
        ''' <summary>
        ''' IsModifier is returned as text, like ToPrint. Pairing it with ModifierGroup is left to
        ''' the code that reads both properties.
        ''' </summary>
        Public Overridable ReadOnly Property IsModifier() As String
            Get
                Return CType(ChangeType(Me("IsModifier"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property SMCode() As String
            Get
                Return CType(ChangeType(Me("SMCode"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' VoucherCount becomes 0 when ChangeType yields Nothing. A row with no voucher value
        ''' therefore counts as zero vouchers.
        ''' </summary>
        Public Overridable ReadOnly Property VoucherCount() As Integer
            Get
                Return CType(ChangeType(Me("VoucherCount"), GetType(Integer), True), Integer)
            End Get
        End Property
        ''' <summary>
        ''' BillDiscDesc, ItemDiscDesc and DiscountReason further down are plain text columns. This
        ''' class applies no formatting or length limit to them.
        ''' </summary>
        Public Overridable ReadOnly Property BillDiscDesc() As String
            Get
                Return CType(ChangeType(Me("BillDiscDesc"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property ItemDiscDesc() As String
            Get
                Return CType(ChangeType(Me("ItemDiscDesc"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property InCardNo() As String
            Get
                Return CType(ChangeType(Me("InCardNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property IncardName() As String
            Get
                Return CType(ChangeType(Me("IncardName"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' InCardOpenPointBalance, InCardPointCollect, InCardPointBalance, InCardPointRedeem and
        ''' InCardRenewalYear are each read straight from their own column as Integer. No balance
        ''' arithmetic is done here. For example, an opening balance of 100 with 20 collected is not
        ''' checked against a stored balance of 120.
        ''' </summary>
        Public Overridable ReadOnly Property InCardOpenPointBalance() As Integer
            Get
                Return CType(ChangeType(Me("InCardOpenPointBalance"), GetType(Integer), True), Integer)
            End Get
        End Property
        Public Overridable ReadOnly Property InCardPointCollect() As Integer
            Get
                Return CType(ChangeType(Me("InCardPointCollect"), GetType(Integer), True), Integer)
            End Get
        End Property
        Public Overridable ReadOnly Property InCardPointBalance() As Integer
            Get
                Return CType(ChangeType(Me("InCardPointBalance"), GetType(Integer), True), Integer)
            End Get
        End Property
        ''' <summary>
        ''' InCardAmountAvailable and InCardRedeemAmount come back as Decimal, so money values keep
        ''' their fractional part instead of being cut to whole numbers.
        ''' </summary>
        Public Overridable ReadOnly Property InCardAmountAvailable() As Decimal
            Get
                Return CType(ChangeType(Me("InCardAmountAvailable"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' The approval numbers for sale, redeem and renewal are three separate String columns.
        ''' Each can be Nothing on its own, independent of the others.
        ''' </summary>
        Public Overridable ReadOnly Property InCardSaleApprovalNo() As String
            Get
                Return CType(ChangeType(Me("InCardSaleApprovalNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property InCardRedeemApprovalNo() As String
            Get
                Return CType(ChangeType(Me("InCardRedeemApprovalNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property InCardRedeemAmount() As Decimal
            Get
                Return CType(ChangeType(Me("InCardRedeemAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property InCardPointRedeem() As Integer
            Get
                Return CType(ChangeType(Me("InCardPointRedeem"), GetType(Integer), True), Integer)
            End Get
        End Property
        Public Overridable ReadOnly Property InCardRenewalYear() As Integer
            Get
                Return CType(ChangeType(Me("InCardRenewalYear"), GetType(Integer), True), Integer)
            End Get
        End Property
        Public Overridable ReadOnly Property InCardRenewalApprovalNo() As String
            Get
                Return CType(ChangeType(Me("InCardRenewalApprovalNo"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' A Date getter turns a Nothing result from ChangeType into Date's default value through
        ''' CType, which is midnight on 1 January of year 1. A template showing this field should
        ''' treat that value as "no date" rather than print it.
        ''' </summary>
        Public Overridable ReadOnly Property InCardRenewalExpiry() As Date
            Get
                Return CType(ChangeType(Me("InCardRenewalExpiry"), GetType(Date), True), Date)
            End Get
        End Property
        ''' <summary>
        ''' MifareCardNo is text, while the three Mifare value properties below are Decimal. Each is
        ''' read independently, and the open, balance and transaction values are not checked against
        ''' one another.
        ''' </summary>
        Public Overridable ReadOnly Property MifareCardNo() As String
            Get
                Return CType(ChangeType(Me("MifareCardNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property MifareOpenValue() As Decimal
            Get
                Return CType(ChangeType(Me("MifareOpenValue"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property MifareBalanceValue() As Decimal
            Get
                Return CType(ChangeType(Me("MifareBalanceValue"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property MifareValue() As Decimal
            Get
                Return CType(ChangeType(Me("MifareValue"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' ReceiptNo is read as a String, so any leading zeros stored in the column are kept as
        ''' they are.
        ''' </summary>
        Public Overridable ReadOnly Property ReceiptNo() As String
            Get
                Return CType(ChangeType(Me("ReceiptNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property DiscountReason() As String
            Get
                Return CType(ChangeType(Me("DiscountReason"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' IsGstReg is a text flag rather than a Boolean. Comparisons on it depend on the exact
        ''' text held in the column.
        ''' </summary>
        Public Overridable ReadOnly Property IsGstReg() As String
            Get
                Return CType(ChangeType(Me("IsGstReg"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' FGSTRate, like ItemGSTRate below, is passed through as the stored Decimal with no
        ''' scaling. Whether the value is a fraction or a whole-number percentage is fixed by the
        ''' data table, not by this getter.
        ''' </summary>
        Public Overridable ReadOnly Property FGSTRate() As Decimal
            Get
                Return CType(ChangeType(Me("FGSTRate"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' The WGST and GST amount properties are each read straight from the row. None is worked
        ''' out from another inside this class, so any relation between ItemPriceWGST, ItemGSTAmt,
        ''' ItemDiscountWGST and ItemTotalWGST holds only if the data table already keeps it.
        ''' </summary>
        Public Overridable ReadOnly Property Tax1WGST() As Decimal
            Get
                Return CType(ChangeType(Me("Tax1WGST"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property ItemPriceWGST() As Decimal
            Get
                Return CType(ChangeType(Me("ItemPriceWGST"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property ItemGSTAmt() As Decimal
            Get
                Return CType(ChangeType(Me("ItemGSTAmt"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property ItemDiscountWGST() As Decimal
            Get
                Return CType(ChangeType(Me("ItemDiscountWGST"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property ItemTotalWGST() As Decimal
            Get
                Return CType(ChangeType(Me("ItemTotalWGST"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property ItemGSTRate() As Decimal
            Get
                Return CType(ChangeType(Me("ItemGSTRate"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' ItemGSTTaxCode is returned as text, with Nothing passed through unchanged when the
        ''' column has no value.
        ''' </summary>
        Public Overridable ReadOnly Property ItemGSTTaxCode() As String
            Get
                Return CType(ChangeType(Me("ItemGSTTaxCode"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' The three full-tax-invoice company columns are read as text. A Nothing in any one of
        ''' them does not affect the others.
        ''' </summary>
        Public Overridable ReadOnly Property GSTFullTaxInvCompanyName() As String
            Get
                Return CType(ChangeType(Me("GSTFullTaxInvCompanyName"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property GSTFullTaxInvCompanyAddress() As String
            Get
                Return CType(ChangeType(Me("GSTFullTaxInvCompanyAddress"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property GSTFullTaxInvCompanyBRN() As String
            Get
                Return CType(ChangeType(Me("GSTFullTaxInvCompanyBRN"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Tax1fGstAmt is a Decimal read with the same ChangeType and CType pattern, so a Nothing
        ''' value also becomes 0D.
        ''' </summary>
        Public Overridable ReadOnly Property Tax1fGstAmt() As Decimal
            Get
                Return CType(ChangeType(Me("Tax1fGstAmt"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' DepositDocNo is text. DepositDate below is a Date that falls back to Date's default
        ''' value, so a deposit row without a date shows that default rather than Nothing.
        ''' </summary>
        Public Overridable ReadOnly Property DepositDocNo() As String
            Get
                Return CType(ChangeType(Me("DepositDocNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property DepositDate() As Date
            Get
                Return CType(ChangeType(Me("DepositDate"), GetType(Date), True), Date)
            End Get
        End Property
    End Class
End Class
