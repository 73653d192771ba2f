' Exposes the columns of a table-backed report data source as typed, read-only properties, so
' report expressions can read each field by name with a fixed .NET type. HoldSalesDataSource is
' nested in the partial Report class and derives from the Stimulsoft table source. Each property
' looks up one column through the inherited default indexer, passes the raw value to
' StiReport.ChangeType with the target type, and then casts the returned Object with CType. The
' class keeps no state of its own: every read goes back to the underlying source, so a property
' returns the value for whichever row the source is on when the report engine evaluates it. The
' column names in the lookups must match the table's columns exactly.
Imports System.Drawing.Printing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Export
Imports Stimulsoft.Report.Components.TextFormats

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Partial Public Class HoldSalesDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' PositionNo first passes through ChangeType, so a stored 3.0 or "3" comes back as the
        ''' Integer 3. If ChangeType returns Nothing, the VB cast to Integer yields 0, so a missing
        ''' value reads the same as a real zero.
        ''' </summary>
        Public Overridable ReadOnly Property PositionNo() As Integer
            Get
                ' The string key is the column name and is not tied to the property name by the
                ' compiler. Renaming the property leaves the lookup unchanged, so this literal
                ' must be kept in step with the table schema. The trailing True is passed to
                ' ChangeType's null-handling parameter, and every property in the class passes it
                ' the same way.
                Return CType(StiReport.ChangeType(Me("PositionNo"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' For String properties, CType(Nothing, String) stays Nothing rather than becoming an
        ''' empty string. Report expressions that concatenate or call methods on these values must
        ''' allow for a null result.
        ''' </summary>
        Public Overridable ReadOnly Property Type() As String
            Get
                Return CType(StiReport.ChangeType(Me("Type"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Every property is declared Overridable, so a derived source can return a computed value
        ''' in place of the raw column while expressions keep using the same name.
        ''' </summary>
        Public Overridable ReadOnly Property ModifierGroup() As String
            Get
                Return CType(StiReport.ChangeType(Me("ModifierGroup"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' This getter follows the same shape as the others: indexer lookup, ChangeType to String,
        ''' then cast. A new column should be added the same way, with a matching name literal and
        ''' type.
        ''' </summary>
        Public Overridable ReadOnly Property CustomerName() As String
            Get
                Return CType(StiReport.ChangeType(Me("CustomerName"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property MemberNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("MemberNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CreateByName() As String
            Get
                Return CType(StiReport.ChangeType(Me("CreateByName"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The four address properties are read independently. A row with only some of them filled
        ''' returns Nothing or text for each one separately, and no joining is done here.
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

        ''' <summary>
        ''' Property names are kept in the same case as the column literal. VB name lookup is
        ''' case-insensitive, but the literal passed to the indexer is what reaches the table
        ''' source.
        ''' </summary>
        Public Overridable ReadOnly Property tel1() As String
            Get
                Return CType(StiReport.ChangeType(Me("tel1"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property tel2() As String
            Get
                Return CType(StiReport.ChangeType(Me("tel2"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property fax() As String
            Get
                Return CType(StiReport.ChangeType(Me("fax"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property contact1() As String
            Get
                Return CType(StiReport.ChangeType(Me("contact1"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property contact2() As String
            Get
                Return CType(StiReport.ChangeType(Me("contact2"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property email() As String
            Get
                Return CType(StiReport.ChangeType(Me("email"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' PointBal1 is declared Decimal, so a null column becomes 0D through the cast. A layout
        ''' showing it will therefore print zero rather than blank when no balance is stored.
        ''' </summary>
        Public Overridable ReadOnly Property PointBal1() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("PointBal1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property PointBal2() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("PointBal2"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' MemberPointBal is Decimal like the two balances above it, so arithmetic between the
        ''' three in expressions needs no conversion.
        ''' </summary>
        Public Overridable ReadOnly Property MemberPointBal() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("MemberPointBal"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property SalesPersonName() As String
            Get
                Return CType(StiReport.ChangeType(Me("SalesPersonName"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CashierName() As String
            Get
                Return CType(StiReport.ChangeType(Me("CashierName"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The expression is split across continuation lines only for layout. It behaves exactly
        ''' like the single-line getters above.
        ''' </summary>
        Public Overridable ReadOnly Property ISBN() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("ISBN"), GetType(String), True),  _
                        String)
            End Get
        End Property

        Public Overridable ReadOnly Property StkDesp() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("StkDesp"), GetType(String), True),  _
                        String)
            End Get
        End Property

        Public Overridable ReadOnly Property StkDesp1() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("StkDesp1"), GetType(String), True),  _
                        String)
            End Get
        End Property

        ''' <summary>
        ''' PointsCollected and TotalPoint are declared String, although the balance fields above
        ''' are Decimal. Expressions that add them must convert first, because + on two strings
        ''' joins them, so "5" + "3" gives "53", not 8.
        ''' </summary>
        Public Overridable ReadOnly Property PointsCollected() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("PointsCollected"), GetType(String), True),  _
                        String)
            End Get
        End Property

        Public Overridable ReadOnly Property TotalPoint() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("TotalPoint"), GetType(String), True),  _
                        String)
            End Get
        End Property

        ''' <summary>
        ''' Total and the payment and charge fields that follow it are delivered as text. Any
        ''' numeric format or aggregate applied in the report layout has to convert them first.
        ''' Changing a declared type here changes what every expression using the field receives.
        ''' </summary>
        Public Overridable ReadOnly Property Total() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("Total"), GetType(String), True),  _
                        String)
            End Get
        End Property

        Public Overridable ReadOnly Property CashRec() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("CashRec"), GetType(String), True),  _
                        String)
            End Get
        End Property

        Public Overridable ReadOnly Property CardRec() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("CardRec"), GetType(String), True),  _
                        String)
            End Get
        End Property

        Public Overridable ReadOnly Property OtherRec() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("OtherRec"), GetType(String), True),  _
                        String)
            End Get
        End Property

        ''' <summary>
        ''' CashChange is also text, so comparing it against a number in an expression compares
        ''' against its string form unless it is converted.
        ''' </summary>
        Public Overridable ReadOnly Property CashChange() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("CashChange"), GetType(String), True),  _
                        String)
            End Get
        End Property

        Public Overridable ReadOnly Property GovtTax() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("GovtTax"), GetType(String), True),  _
                        String)
            End Get
        End Property

        Public Overridable ReadOnly Property SvcChg() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("SvcChg"), GetType(String), True),  _
                        String)
            End Get
        End Property

        ''' <summary>
        ''' RndSenAdj is text like its neighbours. A negative adjustment is returned as whatever
        ''' string the column holds, with no sign or format handling here.
        ''' </summary>
        Public Overridable ReadOnly Property RndSenAdj() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("RndSenAdj"), GetType(String), True),  _
                        String)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositRec() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("DepositRec"), GetType(String), True),  _
                        String)
            End Get
        End Property

        ''' <summary>
        ''' ToPrint is returned as String, so any condition built on it in the report must compare
        ''' text values.
        ''' </summary>
        Public Overridable ReadOnly Property ToPrint() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("ToPrint"), GetType(String), True),  _
                        String)
            End Get
        End Property

        ''' <summary>
        ''' PrintLineNo is converted to Integer. A missing value casts to 0 and cannot be told apart
        ''' from a genuine 0.
        ''' </summary>
        Public Overridable ReadOnly Property PrintLineNo() As Integer
            Get
                Return CType(StiReport. _
                        ChangeType(Me("PrintLineNo"), GetType(Integer), True),  _
                        Integer)
            End Get
        End Property

        ''' <summary>
        ''' IsModifier is a String, not a Boolean, so report conditions must test it against the
        ''' text stored in the column.
        ''' </summary>
        Public Overridable ReadOnly Property IsModifier() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("IsModifier"), GetType(String), True),  _
                        String)
            End Get
        End Property

        Public Overridable ReadOnly Property SMCode() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("SMCode"), GetType(String), True),  _
                        String)
            End Get
        End Property

        ''' <summary>
        ''' VoucherCount becomes 0 when the column yields Nothing, because of the Integer cast after
        ''' ChangeType.
        ''' </summary>
        Public Overridable ReadOnly Property VoucherCount() As Integer
            Get
                Return CType(StiReport. _
                        ChangeType(Me("VoucherCount"), GetType(Integer), True),  _
                        Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property BillDiscDesc() As String
            Get
                Return CType(StiReport. _
                        ChangeType(Me("BillDiscDesc"), GetType(String), True),  _
                        String)
            End Get
        End Property

        ''' <summary>
        ''' From here on the getters are written on single lines but follow the same lookup, convert
        ''' and cast steps.
        ''' </summary>
        Public Overridable ReadOnly Property ItemDiscDesc() As String
            Get
                Return CType(StiReport.ChangeType(Me("ItemDiscDesc"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property InCardNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("InCardNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property IncardName() As String
            Get
                Return CType(StiReport.ChangeType(Me("IncardName"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The InCard point fields are Integer while InCardAmountAvailable is Decimal. A point
        ''' column holding a fraction such as 12.5 cannot keep it once converted to Integer.
        ''' </summary>
        Public Overridable ReadOnly Property InCardOpenPointBalance() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("InCardOpenPointBalance"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property InCardPointCollect() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("InCardPointCollect"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property InCardPointBalance() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("InCardPointBalance"), GetType(Integer), True), Integer)
            End Get
        End Property

        ''' <summary>
        ''' InCardAmountAvailable uses Decimal, so sums of amounts stay exact in base ten. For
        ''' example, 0.1 plus 0.2 gives exactly 0.3, where Double would not.
        ''' </summary>
        Public Overridable ReadOnly Property InCardAmountAvailable() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("InCardAmountAvailable"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property InCardSaleApprovalNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("InCardSaleApprovalNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property InCardRedeemApprovalNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("InCardRedeemApprovalNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property InCardRedeemAmount() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("InCardRedeemAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' InCardPointRedeem and InCardRenewalYear are Integer. A null renewal year therefore reads
        ''' as 0 rather than as an absent year.
        ''' </summary>
        Public Overridable ReadOnly Property InCardPointRedeem() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("InCardPointRedeem"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property InCardRenewalYear() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("InCardRenewalYear"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property InCardRenewalApprovalNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("InCardRenewalApprovalNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' InCardRenewalExpiry is the only Date property. CType(Nothing, Date) gives Date.MinValue,
        ''' so a layout printing the expiry should test for that value before showing it.
        ''' </summary>
        Public Overridable ReadOnly Property InCardRenewalExpiry() As Date
            Get
                Return CType(StiReport.ChangeType(Me("InCardRenewalExpiry"), GetType(Date), True), Date)
            End Get
        End Property

        ''' <summary>
        ''' MifareCardNo is kept as String. A value stored as "000123" keeps its leading zeros,
        ''' which a numeric conversion would drop.
        ''' </summary>
        Public Overridable ReadOnly Property MifareCardNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("MifareCardNo"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The three Mifare value fields are Decimal. Each is read separately and none is derived
        ''' from the others here, so any difference between open and balance values has to be
        ''' computed in expressions.
        ''' </summary>
        Public Overridable ReadOnly Property MifareOpenValue() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("MifareOpenValue"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property MifareBalanceValue() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("MifareBalanceValue"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property MifareValue() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("MifareValue"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' ReceiptNo stays text, so digits and any prefix or leading zeros pass through unchanged.
        ''' </summary>
        Public Overridable ReadOnly Property ReceiptNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("ReceiptNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DiscountReason() As String
            Get
                Return CType(StiReport.ChangeType(Me("DiscountReason"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' IsGstReg is a String flag rather than a Boolean. Its meaning depends on the text in the
        ''' column, which this property does not interpret.
        ''' </summary>
        Public Overridable ReadOnly Property IsGstReg() As String
            Get
                Return CType(StiReport.ChangeType(Me("IsGstReg"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' FGSTRate is returned exactly as stored, with no scaling. A column holding 6 returns 6
        ''' and one holding 0.06 returns 0.06, so expressions must know which form the data uses.
        ''' </summary>
        Public Overridable ReadOnly Property FGSTRate() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("FGSTRate"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' The tax and item amount fields from here to ItemGSTRate are all Decimal. A null in any
        ''' of them becomes 0D, which adds harmlessly in totals but prints as zero.
        ''' </summary>
        Public Overridable ReadOnly Property Tax1WGST() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Tax1WGST"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemPriceWGST() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemPriceWGST"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemGSTAmt() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemGSTAmt"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemDiscountWGST() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemDiscountWGST"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' ItemTotalWGST is read directly from its column and is not recomputed from the price,
        ''' discount and tax fields above. Those figures agree only if the data source supplies them
        ''' consistently.
        ''' </summary>
        Public Overridable ReadOnly Property ItemTotalWGST() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemTotalWGST"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemGSTRate() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemGSTRate"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' ItemGSTTaxCode is returned as text with no mapping to a rate. ItemGSTRate is a separate
        ''' column read on its own.
        ''' </summary>
        Public Overridable ReadOnly Property ItemGSTTaxCode() As String
            Get
                Return CType(StiReport.ChangeType(Me("ItemGSTTaxCode"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' The three GSTFullTaxInvCompany fields are plain strings. A null in any of them reaches
        ''' the layout as Nothing, not as an empty string.
        ''' </summary>
        Public Overridable ReadOnly Property GSTFullTaxInvCompanyName() As String
            Get
                Return CType(StiReport.ChangeType(Me("GSTFullTaxInvCompanyName"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property GSTFullTaxInvCompanyAddress() As String
            Get
                Return CType(StiReport.ChangeType(Me("GSTFullTaxInvCompanyAddress"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property GSTFullTaxInvCompanyBRN() As String
            Get
                Return CType(StiReport.ChangeType(Me("GSTFullTaxInvCompanyBRN"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Tax1fGstAmt is Decimal, unlike the text-typed GovtTax and SvcChg above. Expressions that
        ''' combine them must convert the string fields first.
        ''' </summary>
        Public Overridable ReadOnly Property Tax1fGstAmt() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Tax1fGstAmt"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' InCardCreditTrxType is text, and any branching on its value happens in the report
        ''' expressions, not here.
        ''' </summary>
        Public Overridable ReadOnly Property InCardCreditTrxType() As String
            Get
                Return CType(StiReport.ChangeType(Me("InCardCreditTrxType"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' InCardOpenCredit is the last column mapped. Adding a column means adding a property of
        ''' this same form with the exact column name and the intended target type.
        ''' </summary>
        Public Overridable ReadOnly Property InCardOpenCredit() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("InCardOpenCredit"), GetType(Decimal), True), Decimal)
            End Get
        End Property

    End Class

End Class
