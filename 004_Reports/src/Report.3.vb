' Gives the report typed, read-only access to the HoldSales table. Each property reads one named
' column from the row the source is currently on, passes the raw object through
' StiReport.ChangeType, and casts the result with CType to String, Decimal, Date or Integer.
' Report expressions therefore get typed values instead of plain objects. The constructor fixes
' the binding: table HoldSales of data set NewDataSet, registered under the name HoldSales. Every
' property depends on the current row the base data source holds, so its values are only
' meaningful once the engine has positioned that source on a row.
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Resources

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport
    Partial Public Class HoldSalesDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' Takes no arguments, so the binding names are fixed in the base call below and every
        ''' instance points at the same table.
        ''' </summary>
        Public Sub New()
            ' The first argument is the name in source, made of the data set NewDataSet and the
            ' table HoldSales, and the data registered with the report must match it for rows to
            ' load. The second is the name that report expressions and bands use for this source.
            ' Renaming either one without updating the registered data or the report's references
            ' breaks that link.
            MyBase.New("NewDataSet.HoldSales", "HoldSales")
        End Sub
        ''' <summary>
        ''' The string key passed to Me, not the property name, decides which column is read. A
        ''' column renamed in the table must therefore be renamed in the key too, and getters like
        ''' this one repeat the pattern with only the key and type changing.
        ''' </summary>
        Public Overridable ReadOnly Property DocumentNo() As String
            Get
                ' Me with a column name returns that column's value at the current row as an
                ' Object. ChangeType, called with True as its third argument, converts it to
                ' String with null conversion enabled, and CType then gives the declared type.
                Return CType(StiReport.ChangeType(Me("DocumentNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CardID() As String
            Get
                Return CType(StiReport.ChangeType(Me("CardID"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' DocumentDate and DocumentTime are separate Date columns. A .NET Date always carries both
        ''' a date part and a time part, so the report's format string, not this property, decides
        ''' which part is shown.
        ''' </summary>
        Public Overridable ReadOnly Property DocumentDate() As Date
            Get
                ' If the conversion hands back Nothing, CType to Date yields the default Date,
                ' midnight on 1 January of year 1, instead of throwing. A blank date would then
                ' print as that value unless the report tests for it.
                Return CType(StiReport.ChangeType(Me("DocumentDate"), GetType(Date), True), Date)
            End Get
        End Property
        Public Overridable ReadOnly Property SalesPerson() As String
            Get
                Return CType(StiReport.ChangeType(Me("SalesPerson"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Money columns are read as Decimal, which keeps base-ten fractions exact. For example,
        ''' 0.1 plus 0.2 gives exactly 0.3 in Decimal, while Double gives 0.30000000000000004. Sums
        ''' and totals built from these getters therefore avoid that kind of drift.
        ''' </summary>
        Public Overridable ReadOnly Property Amount() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Amount"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property BillDiscount() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("BillDiscount"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property BillItemDiscount() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("BillItemDiscount"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property Tax() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Tax"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property Remark() As String
            Get
                Return CType(StiReport.ChangeType(Me("Remark"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property Terminal() As String
            Get
                Return CType(StiReport.ChangeType(Me("Terminal"), GetType(String), True), String)
            End Get
        End Property
        ''' <summary>
        ''' Cash, Card and Other are read separately as stored. Nothing in this class sums them or
        ''' checks them against Amount, NetAmount or Change, so any such total must be worked out in
        ''' the report.
        ''' </summary>
        Public Overridable ReadOnly Property Cash() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Cash"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property Cashier() As String
            Get
                Return CType(StiReport.ChangeType(Me("Cashier"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property TotalQty() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("TotalQty"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property Change() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Change"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property DocumentTime() As Date
            Get
                Return CType(StiReport.ChangeType(Me("DocumentTime"), GetType(Date), True), Date)
            End Get
        End Property
        Public Overridable ReadOnly Property Card() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Card"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Other() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Other"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' CardNo and CardNoLast4 are typed String, so leading zeros survive. A stored 0042 stays
        ''' 0042, where a numeric type would print 42.
        ''' </summary>
        Public Overridable ReadOnly Property CardNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("CardNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CardNoLast4() As String
            Get
                Return CType(StiReport.ChangeType(Me("CardNoLast4"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property BankCharges() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("BankCharges"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ApprovalCode() As String
            Get
                Return CType(StiReport.ChangeType(Me("ApprovalCode"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CardType() As String
            Get
                Return CType(StiReport.ChangeType(Me("CardType"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' TableNo is a String, so in report comparisons 07 and 7 count as different values and
        ''' sort as text rather than as numbers.
        ''' </summary>
        Public Overridable ReadOnly Property TableNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("TableNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property Tax1() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Tax1"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property Point1() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Point1"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property Point2() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Point2"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property Point3() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Point3"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property Points() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Points"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property PointAmount() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("PointAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property Point4() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Point4"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property NetAmount() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("NetAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property NetAmountWithBankCharges() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("NetAmountWithBankCharges"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property PointCollect() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("PointCollect"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Status() As String
            Get
                Return CType(StiReport.ChangeType(Me("Status"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Columns holding counts, such as Pax, PrintCount, HoldPrintCount, OrderSeq and ItemNo,
        ''' convert to Integer. A value that arrives as Nothing becomes 0 after CType, and a report
        ''' cannot tell that 0 apart from a real zero.
        ''' </summary>
        Public Overridable ReadOnly Property Pax() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("Pax"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property CentBalance() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("CentBalance"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property PrintCount() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("PrintCount"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property HoldPrintCount() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("HoldPrintCount"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property OrderSeq() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("OrderSeq"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property Deposit() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Deposit"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Flag-like columns, here and in IsDepositRefund, IsPwp, IsFreeOne and FOC, are typed
        ''' String rather than Boolean. Report conditions on them must compare against the exact
        ''' stored text, so that text's spelling and case decide the result.
        ''' </summary>
        Public Overridable ReadOnly Property IsDepositVoid() As String
            Get
                Return CType(StiReport.ChangeType(Me("IsDepositVoid"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property IsDepositRefund() As String
            Get
                Return CType(StiReport.ChangeType(Me("IsDepositRefund"), GetType(String), True), String)
            End Get
        End Property


        ''' <summary>
        ''' CollectionDate and the deposit columns sit in the same row as the sale and payment
        ''' fields, so this one source supplies all of them without a relation to a second table.
        ''' </summary>
        Public Overridable ReadOnly Property CollectionDate() As Date
            Get
                Return CType(StiReport.ChangeType(Me("CollectionDate"), GetType(Date), True), Date)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositRemark() As String
            Get
                Return CType(StiReport.ChangeType(Me("DepositRemark"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' DepositCash, DepositCard and DepositOther mirror the Cash, Card and Other split. As with
        ''' those, this class does not total them or compare them with Deposit.
        ''' </summary>
        Public Overridable ReadOnly Property DepositCash() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("DepositCash"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositCard() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("DepositCard"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositOther() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("DepositOther"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' From ItemNo onward the columns describe a single item, while the earlier ones describe
        ''' the whole document, and both come from one row. A band over this source steps through
        ''' rows, and the document-level getters return whatever the current row holds.
        ''' </summary>
        Public Overridable ReadOnly Property ItemNo() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("ItemNo"), GetType(Integer), True), Integer)
            End Get
        End Property
        Public Overridable ReadOnly Property StockID() As String
            Get
                Return CType(StiReport.ChangeType(Me("StockID"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property CreateBy() As String
            Get
                Return CType(StiReport.ChangeType(Me("CreateBy"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property Createdate() As Date
            Get
                Return CType(StiReport.ChangeType(Me("Createdate"), GetType(Date), True), Date)
            End Get
        End Property
        ''' <summary>
        ''' PriceModifier, ItemAmountModifier and ItemTotalModifier are separate Decimal columns
        ''' beside Price, ItemAmount and ItemTotal. This class combines none of them, so any
        ''' adjusted figure has to be computed in report expressions.
        ''' </summary>
        Public Overridable ReadOnly Property PriceModifier() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("PriceModifier"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property Price() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Price"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemDiscount() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemDiscount"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property Notes() As String
            Get
                Return CType(StiReport.ChangeType(Me("Notes"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Barcode() As String
            Get
                Return CType(StiReport.ChangeType(Me("Barcode"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Uom() As String
            Get
                Return CType(StiReport.ChangeType(Me("Uom"), GetType(String), True), String)
            End Get
        End Property

        ''' <summary>
        ''' Qty is Decimal rather than Integer, so fractional quantities such as 0.5 are kept
        ''' exactly. TotalQty at document level is Decimal for the same reason.
        ''' </summary>
        Public Overridable ReadOnly Property Qty() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Qty"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property StkPoint1() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("StkPoint1"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property StkPoint2() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("StkPoint2"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property StkPoint3() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("StkPoint3"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property IsPwp() As String
            Get
                Return CType(StiReport.ChangeType(Me("IsPwp"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property MixID() As String
            Get
                Return CType(StiReport.ChangeType(Me("MixID"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property IsFreeOne() As String
            Get
                Return CType(StiReport.ChangeType(Me("IsFreeOne"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property FOC() As String
            Get
                Return CType(StiReport.ChangeType(Me("FOC"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property RecNo() As String
            Get
                Return CType(StiReport.ChangeType(Me("RecNo"), GetType(String), True), String)
            End Get
        End Property
        Public Overridable ReadOnly Property ItemAmount() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property ItemAmountModifier() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemAmountModifier"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property ItemTotal() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemTotal"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property ItemTotalModifier() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemTotalModifier"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' Savings and TotalSavings are both read as stored. No aggregation from item rows to a
        ''' document total happens here, so TotalSavings matches a sum of Savings only if the data
        ''' already makes it so.
        ''' </summary>
        Public Overridable ReadOnly Property Savings() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Savings"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property TotalSavings() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("TotalSavings"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' ItemDiscPercent returns the stored number unchanged. Whether 10 or 0.10 stands for ten
        ''' percent is fixed by the data, and a report multiplying by it must use that same scale.
        ''' </summary>
        Public Overridable ReadOnly Property ItemDiscPercent() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemDiscPercent"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property StkPoint4() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("StkPoint4"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        Public Overridable ReadOnly Property StkPointAmt() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("StkPointAmt"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        ''' <summary>
        ''' To add a column to the table, add a property in this same pattern with the matching key
        ''' and type. Until then, report expressions cannot read that column through this class.
        ''' </summary>
        Public Overridable ReadOnly Property PromoPrice() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("PromoPrice"), GetType(Decimal), True), Decimal)
            End Get
        End Property


    End Class
End Class
