' Exposes the columns of a cash sales table to a Stimulsoft report as typed, read-only properties
' on a data source class nested inside the Report class. Each getter reads one column by name
' through the base class's default indexer, converts the raw value with StiReport.ChangeType to
' the property's declared type, and unboxes the returned Object with CType. The class keeps no
' fields of its own, so each property reflects whatever the base data source returns at the moment
' it is read. Nothing is cached, computed or written back.
Imports Stimulsoft.Report

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Partial Public Class CashSalesDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' The constructor takes no arguments; the table binding comes entirely from the two fixed
        ''' strings passed to the base class, so every instance points at the same table.
        ''' </summary>
        Sub New()
            ' The first string joins a data set name and a table name with a dot, and the second
            ' repeats the bare table name. Every property below reads through this source, so
            ' renaming either string must be matched by the data the report is given.
            MyBase.New("NewDataSet.CashSales", "CashSales")
        End Sub

        ''' <summary>
        ''' Every getter follows the same three steps. The indexer Me(...) fetches the column named
        ''' by the string literal, StiReport.ChangeType converts it to the requested type with True
        ''' passed through, and CType unboxes the Object result. The literal, not the property name,
        ''' decides which column is read, so rename both together.
        ''' </summary>
        Public Overridable ReadOnly Property DocumentNo As String
            Get
                ' For String targets, CType leaves a Nothing result as Nothing. Report expressions
                ' that call string methods on this value should allow for that case.
                Return CType(StiReport.ChangeType(Me("DocumentNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CardID As String
            Get
                Return CType(StiReport.ChangeType(Me("CardID"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DocumentDate As Date
            Get
                ' If the helper returns Nothing, CType to Date yields the type's default, midnight
                ' on 1 January of year 1, instead of throwing. An empty date would then print as
                ' that value.
                Return CType(StiReport.ChangeType(Me("DocumentDate"), GetType(Date), True), Date)
            End Get
        End Property

        Public Overridable ReadOnly Property SalesPerson As String
            Get
                Return CType(StiReport.ChangeType(Me("SalesPerson"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Amount As Decimal
            Get
                ' Decimal keeps amounts exact in base ten, so report sums such as 0.10 + 0.20 give
                ' exactly 0.30. If the helper returns Nothing, CType produces 0.
                Return CType(StiReport.ChangeType(Me("Amount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property BillDiscount As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("BillDiscount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property BillItemDiscount As Decimal
            Get
                ' BillDiscount and BillItemDiscount come from separate columns; neither is derived
                ' from the other or combined here.
                Return CType(StiReport.ChangeType(Me("BillItemDiscount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Tax As Decimal
            Get
                ' Tax and Tax1 further down are independent columns with no arithmetic linking
                ' them in this class.
                Return CType(StiReport.ChangeType(Me("Tax"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Remark As String
            Get
                Return CType(StiReport.ChangeType(Me("Remark"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Terminal As String
            Get
                Return CType(StiReport.ChangeType(Me("Terminal"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Cash As Decimal
            Get
                ' Cash, Card and Other are each read on their own. Nothing here checks that they
                ' add up to Amount or that Change equals the tender minus the amount.
                Return CType(StiReport.ChangeType(Me("Cash"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Cashier As String
            Get
                Return CType(StiReport.ChangeType(Me("Cashier"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property TotalQty As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("TotalQty"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Change As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Change"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property DocumentTime As Date
            Get
                ' DocumentTime uses the same Date type as DocumentDate. Showing only the time of
                ' day depends on the format the report applies, not on this getter.
                Return CType(StiReport.ChangeType(Me("DocumentTime"), GetType(Date), True), Date)
            End Get
        End Property

        Public Overridable ReadOnly Property Card As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Card"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Other As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Other"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property CardNo As String
            Get
                ' CardNo and CardNoLast4 are read from two columns. The last four characters are
                ' never cut from CardNo here, so the two can disagree if the data does.
                Return CType(StiReport.ChangeType(Me("CardNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CardNoLast4 As String
            Get
                Return CType(StiReport.ChangeType(Me("CardNoLast4"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property BankCharges As Decimal
            Get
                ' BankCharges is read as stored; it is not added into any of the net amounts this
                ' class exposes.
                Return CType(StiReport.ChangeType(Me("BankCharges"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ApprovalCode As String
            Get
                Return CType(StiReport.ChangeType(Me("ApprovalCode"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CardType As String
            Get
                Return CType(StiReport.ChangeType(Me("CardType"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property TableNo As String
            Get
                Return CType(StiReport.ChangeType(Me("TableNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Tax1 As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Tax1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Point1 As Decimal
            Get
                ' Point1 through Point4, Points and PointAmount are six separate Decimal columns.
                ' This class does no conversion from points to money.
                Return CType(StiReport.ChangeType(Me("Point1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Point2 As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Point2"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Point3 As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Point3"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Points As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Points"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property PointAmount As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("PointAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Point4 As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Point4"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property NetAmount As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("NetAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property NetAmountWithBankCharges As Decimal
            Get
                ' NetAmountWithBankCharges is taken directly from its column rather than
                ' calculated as NetAmount plus BankCharges. A report that needs the two to agree
                ' must rely on the data.
                Return CType(StiReport.ChangeType(Me("NetAmountWithBankCharges"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property PointCollect As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("PointCollect"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Status As String
            Get
                ' Status is a plain string, so any test against it in the report is a string
                ' comparison and depends on exact spelling and case.
                Return CType(StiReport.ChangeType(Me("Status"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Pax As Integer
            Get
                ' Integer properties unbox to Int32. If the helper returns Nothing, CType gives 0,
                ' so a missing guest count reads the same as a real zero.
                Return CType(StiReport.ChangeType(Me("Pax"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property CentBalance As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("CentBalance"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property PrintCount As Integer
            Get
                ' PrintCount and HoldPrintCount are only read. Incrementing them on print would
                ' have to happen outside this read-only class.
                Return CType(StiReport.ChangeType(Me("PrintCount"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property HoldPrintCount As Integer
            Get
                Return CType(StiReport.ChangeType(Me("HoldPrintCount"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property OrderSeq As Integer
            Get
                Return CType(StiReport.ChangeType(Me("OrderSeq"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property Deposit As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Deposit"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property IsDepositVoid As String
            Get
                ' The IsDepositVoid and IsDepositRefund flags are typed String, not Boolean.
                ' Report conditions must compare them with whatever text the column holds, not
                ' treat them as True or False.
                Return CType(StiReport.ChangeType(Me("IsDepositVoid"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property IsDepositRefund As String
            Get
                Return CType(StiReport.ChangeType(Me("IsDepositRefund"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CollectionDate As Date
            Get
                ' CollectionDate falls back to the Date default, like the other dates, when the
                ' helper returns Nothing.
                Return CType(StiReport.ChangeType(Me("CollectionDate"), GetType(Date), True), Date)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositRemark As String
            Get
                Return CType(StiReport.ChangeType(Me("DepositRemark"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositCash As Decimal
            Get
                ' The deposit tender is split into DepositCash, DepositCard and DepositOther
                ' columns. As with the sale tenders, no total is computed from them here.
                Return CType(StiReport.ChangeType(Me("DepositCash"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositCard As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("DepositCard"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property DepositOther As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("DepositOther"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemNo As Integer
            Get
                ' Line-item columns such as ItemNo, StockID and Qty are read from the same source
                ' as the document-level columns above. Any row the source returns therefore
                ' exposes both sets of values.
                Return CType(StiReport.ChangeType(Me("ItemNo"), GetType(Integer), True), Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property StockID As String
            Get
                Return CType(StiReport.ChangeType(Me("StockID"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CreateBy As String
            Get
                Return CType(StiReport.ChangeType(Me("CreateBy"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Createdate As Date
            Get
                ' The column literal spells Createdate with a lowercase d, the same as the
                ' property. Changing either spelling alone would point the getter at a different
                ' name.
                Return CType(StiReport.ChangeType(Me("Createdate"), GetType(Date), True), Date)
            End Get
        End Property

        Public Overridable ReadOnly Property PriceModifier As Decimal
            Get
                ' PriceModifier and Price are separate stored values; no modified price is
                ' calculated here.
                Return CType(StiReport.ChangeType(Me("PriceModifier"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Price As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Price"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemDiscount As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemDiscount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Notes As String
            Get
                Return CType(StiReport.ChangeType(Me("Notes"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Barcode As String
            Get
                Return CType(StiReport.ChangeType(Me("Barcode"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Uom As String
            Get
                Return CType(StiReport.ChangeType(Me("Uom"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property Qty As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Qty"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property StkPoint1 As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("StkPoint1"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property StkPoint2 As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("StkPoint2"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property StkPoint3 As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("StkPoint3"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property IsPwp As String
            Get
                ' IsPwp, IsFreeOne and FOC are String flags like the deposit flags. A check for a
                ' free or promotional line is therefore a text comparison.
                Return CType(StiReport.ChangeType(Me("IsPwp"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property MixID As String
            Get
                Return CType(StiReport.ChangeType(Me("MixID"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property IsFreeOne As String
            Get
                Return CType(StiReport.ChangeType(Me("IsFreeOne"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property FOC As String
            Get
                Return CType(StiReport.ChangeType(Me("FOC"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property RecNo As String
            Get
                Return CType(StiReport.ChangeType(Me("RecNo"), GetType(String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemAmount As Decimal
            Get
                ' ItemAmount, ItemAmountModifier, ItemTotal and ItemTotalModifier are four
                ' independent columns. No total is built from quantity times price in this class.
                Return CType(StiReport.ChangeType(Me("ItemAmount"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemAmountModifier As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemAmountModifier"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemTotal As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemTotal"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemTotalModifier As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ItemTotalModifier"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Savings As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Savings"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property TotalSavings As Decimal
            Get
                ' TotalSavings is read as its own column, not summed from the per-line Savings
                ' values.
                Return CType(StiReport.ChangeType(Me("TotalSavings"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemDiscPercent As Decimal
            Get
                ' ItemDiscPercent is converted to Decimal without any scaling, so the report
                ' receives the number exactly as the column holds it.
                Return CType(StiReport.ChangeType(Me("ItemDiscPercent"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property StkPoint4 As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("StkPoint4"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property StkPointAmt As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("StkPointAmt"), GetType(Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property PromoPrice As Decimal
            Get
                ' PromoPrice is read like every other Decimal here; CType returns 0 if the helper
                ' returns Nothing.
                Return CType(StiReport.ChangeType(Me("PromoPrice"), GetType(Decimal), True), Decimal)
            End Get
        End Property

    End Class

End Class
