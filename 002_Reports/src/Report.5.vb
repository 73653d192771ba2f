' Exposes the CashSales table of the report's data set as a typed data source, so report
' expressions can read each column of the current row as a property. The constructor registers the
' source by table name and alias. Each property getter then looks up one column by name through
' the base Item indexer and passes that value to ChangeType, together with the target type and a
' true flag. The class stores no values of its own, so every read reflects whatever row the
' underlying data source is on when the getter runs. The properties therefore only give row data
' while the report engine is iterating this source.
Imports System.Data.SqlClient

Imports Stimulsoft.Base
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Print
Imports Stimulsoft.Report.Components

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Partial Public Class CashSalesDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' Registers the source with the base data table source. The first string names the table
        ''' inside the data set, and the second is the alias that report expressions use to reach
        ''' it. Both strings must match the table as the data set names it, or the properties below
        ''' have nothing to read.
        ''' </summary>
        Public Sub New()
            MyBase.New("NewDataSet.CashSales", "CashSales")
        End Sub

        ''' <summary>
        ''' Reads the DocumentNo column of the current row. As in every getter in this class, the
        ''' column key is a literal that must match the column name exactly. Renaming a column in
        ''' the data set therefore means changing this string, not just the property name.
        ''' </summary>
        Public Overridable ReadOnly Property DocumentNo() As String
            Get
                ' The Return converts ChangeType's result to the property's declared type. If a
                ' column's type changes, the GetType argument and the declared type must change
                ' together, or the conversion can fail at run time.
                Return ChangeType(MyBase.Item("DocumentNo"), GetType(String), true)
            End Get
        End Property

        ''' <summary>
        ''' Declared without the empty parentheses the other properties use; in Visual Basic both
        ''' forms declare the same parameterless read-only property.
        ''' </summary>
        Public Overridable ReadOnly Property CardID As String
            Get
                Return ChangeType(MyBase.Item("CardID"), GetType(String), true)
            End Get
        End Property

        ''' <summary>
        ''' A Date value carries both a calendar date and a time of day, and both parts come from
        ''' the column as supplied. DocumentTime below is a separate column converted the same way;
        ''' neither value is derived from the other here.
        ''' </summary>
        Public Overridable ReadOnly Property DocumentDate() As Date
            Get
                Return ChangeType(MyBase.Item("DocumentDate"), GetType(Date), true)
            End Get
        End Property

        Public Overridable ReadOnly Property SalesPerson() As String
            Get
                Return ChangeType(MyBase.Item("SalesPerson"), GetType(String), true)
            End Get
        End Property

        ''' <summary>
        ''' Amount, BillDiscount, BillItemDiscount and Tax are separate Decimal columns. The class
        ''' does not combine them, so any relation between the gross amount, the discounts and the
        ''' tax comes from the data set.
        ''' </summary>
        Public Overridable ReadOnly Property Amount() As Decimal
            Get
                Return ChangeType(MyBase.Item("Amount"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property BillDiscount() As Decimal
            Get
                Return ChangeType(MyBase.Item("BillDiscount"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property BillItemDiscount() As Decimal
            Get
                Return ChangeType(MyBase.Item("BillItemDiscount"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Tax() As Decimal
            Get
                Return ChangeType(MyBase.Item("Tax"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Remark() As String
            Get
                Return ChangeType(MyBase.Item("Remark"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Terminal() As String
            Get
                Return ChangeType(MyBase.Item("Terminal"), GetType(String), true)
            End Get
        End Property

        ''' <summary>
        ''' Cash is read as a Decimal from its own column, in the same way as Card, Other and
        ''' Deposit further down.
        ''' </summary>
        Public Overridable ReadOnly Property Cash() As Decimal
            Get
                Return ChangeType(MyBase.Item("Cash"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Cashier() As String
            Get
                Return ChangeType(MyBase.Item("Cashier"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property TotalQty() As Decimal
            Get
                Return ChangeType(MyBase.Item("TotalQty"), GetType(Decimal), true)
            End Get
        End Property

        ''' <summary>
        ''' Read like any other Decimal column; nothing here computes Change from Cash and Amount,
        ''' so it holds whatever value the row provides.
        ''' </summary>
        Public Overridable ReadOnly Property Change() As Decimal
            Get
                Return ChangeType(MyBase.Item("Change"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property DocumentTime() As Date
            Get
                Return ChangeType(MyBase.Item("DocumentTime"), GetType(Date), true)
            End Get
        End Property

        ''' <summary>
        ''' Card is a Decimal amount, while CardNo and CardNoLast4 below are separate String
        ''' columns. CardNoLast4 is read from its own column, not cut out of CardNo, so the two can
        ''' differ if the source data differ.
        ''' </summary>
        Public Overridable ReadOnly Property Card() As Decimal
            Get
                Return ChangeType(MyBase.Item("Card"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Other() As Decimal
            Get
                Return ChangeType(MyBase.Item("Other"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property CardNo() As String
            Get
                Return ChangeType(MyBase.Item("CardNo"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property CardNoLast4() As String
            Get
                Return ChangeType(MyBase.Item("CardNoLast4"), GetType(String), true)
            End Get
        End Property

        ''' <summary>
        ''' BankCharges is read independently, and no getter in this class adds it to any other
        ''' amount.
        ''' </summary>
        Public Overridable ReadOnly Property BankCharges() As Decimal
            Get
                Return ChangeType(MyBase.Item("BankCharges"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property ApprovalCode() As String
            Get
                Return ChangeType(MyBase.Item("ApprovalCode"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property CardType() As String
            Get
                Return ChangeType(MyBase.Item("CardType"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property TableNo() As String
            Get
                Return ChangeType(MyBase.Item("TableNo"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Tax1() As Decimal
            Get
                Return ChangeType(MyBase.Item("Tax1"), GetType(Decimal), true)
            End Get
        End Property

        ''' <summary>
        ''' Point1 to Point4, Points, PointAmount and PointCollect are each read from their own
        ''' Decimal column. No total is formed across them here.
        ''' </summary>
        Public Overridable ReadOnly Property Point1() As Decimal
            Get
                Return ChangeType(MyBase.Item("Point1"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Point2() As Decimal
            Get
                Return ChangeType(MyBase.Item("Point2"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Point3() As Decimal
            Get
                Return ChangeType(MyBase.Item("Point3"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Points() As Decimal
            Get
                Return ChangeType(MyBase.Item("Points"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property PointAmount() As Decimal
            Get
                Return ChangeType(MyBase.Item("PointAmount"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Point4() As Decimal
            Get
                Return ChangeType(MyBase.Item("Point4"), GetType(Decimal), true)
            End Get
        End Property

        ''' <summary>
        ''' NetAmount and NetAmountWithBankCharges both come straight from columns.
        ''' NetAmountWithBankCharges need not equal NetAmount plus BankCharges unless the query that
        ''' fills the table makes it so.
        ''' </summary>
        Public Overridable ReadOnly Property NetAmount() As Decimal
            Get
                Return ChangeType(MyBase.Item("NetAmount"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property NetAmountWithBankCharges() As Decimal
            Get
                Return ChangeType(MyBase.Item("NetAmountWithBankCharges"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property PointCollect() As Decimal
            Get
                Return ChangeType(MyBase.Item("PointCollect"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Status() As String
            Get
                Return ChangeType(MyBase.Item("Status"), GetType(String), true)
            End Get
        End Property

        ''' <summary>
        ''' Pax is the first Integer column. GetType(Integer) asks ChangeType for a 32-bit integer
        ''' instead of a Decimal, and the property's declared type matches.
        ''' </summary>
        Public Overridable ReadOnly Property Pax() As Integer
            Get
                Return ChangeType(MyBase.Item("Pax"), GetType(Integer), true)
            End Get
        End Property

        Public Overridable ReadOnly Property CentBalance() As Decimal
            Get
                Return ChangeType(MyBase.Item("CentBalance"), GetType(Decimal), true)
            End Get
        End Property

        ''' <summary>
        ''' PrintCount, HoldPrintCount and OrderSeq are Integer columns converted the same way as
        ''' Pax. Reading them through these properties never changes the stored counts.
        ''' </summary>
        Public Overridable ReadOnly Property PrintCount() As Integer
            Get
                Return ChangeType(MyBase.Item("PrintCount"), GetType(Integer), true)
            End Get
        End Property

        Public Overridable ReadOnly Property HoldPrintCount() As Integer
            Get
                Return ChangeType(MyBase.Item("HoldPrintCount"), GetType(Integer), true)
            End Get
        End Property

        Public Overridable ReadOnly Property OrderSeq() As Integer
            Get
                Return ChangeType(MyBase.Item("OrderSeq"), GetType(Integer), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Deposit() As Decimal
            Get
                Return ChangeType(MyBase.Item("Deposit"), GetType(Decimal), true)
            End Get
        End Property

        ''' <summary>
        ''' ItemNo begins a run of columns whose names describe a single item. They come from the
        ''' same CashSales row as the document columns above, so each row carries both kinds of
        ''' field side by side.
        ''' </summary>
        Public Overridable ReadOnly Property ItemNo() As Integer
            Get
                Return ChangeType(MyBase.Item("ItemNo"), GetType(Integer), true)
            End Get
        End Property

        Public Overridable ReadOnly Property StockID() As String
            Get
                Return ChangeType(MyBase.Item("StockID"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property CreateBy() As String
            Get
                Return ChangeType(MyBase.Item("CreateBy"), GetType(String), true)
            End Get
        End Property

        ''' <summary>
        ''' The key is spelled Createdate with a lowercase d, the same as the property. It must keep
        ''' the spelling that the data set's column uses.
        ''' </summary>
        Public Overridable ReadOnly Property Createdate() As Date
            Get
                Return ChangeType(MyBase.Item("Createdate"), GetType(Date), true)
            End Get
        End Property

        Public Overridable ReadOnly Property PriceModifier() As Decimal
            Get
                Return ChangeType(MyBase.Item("PriceModifier"), GetType(Decimal), true)
            End Get
        End Property

        ''' <summary>
        ''' Price, PriceModifier, PromoPrice and ItemDiscount are independent Decimal columns. No
        ''' getter here applies a discount or a promotion to the price.
        ''' </summary>
        Public Overridable ReadOnly Property Price() As Decimal
            Get
                Return ChangeType(MyBase.Item("Price"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemDiscount() As Decimal
            Get
                Return ChangeType(MyBase.Item("ItemDiscount"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Notes() As String
            Get
                Return ChangeType(MyBase.Item("Notes"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Barcode() As String
            Get
                Return ChangeType(MyBase.Item("Barcode"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Uom() As String
            Get
                Return ChangeType(MyBase.Item("Uom"), GetType(String), true)
            End Get
        End Property

        ''' <summary>
        ''' Qty is a Decimal rather than an Integer, so fractional quantities from the column pass
        ''' through without conversion to a whole number.
        ''' </summary>
        Public Overridable ReadOnly Property Qty() As Decimal
            Get
                Return ChangeType(MyBase.Item("Qty"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property StkPoint1() As Decimal
            Get
                Return ChangeType(MyBase.Item("StkPoint1"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property StkPoint2() As Decimal
            Get
                Return ChangeType(MyBase.Item("StkPoint2"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property StkPoint3() As Decimal
            Get
                Return ChangeType(MyBase.Item("StkPoint3"), GetType(Decimal), true)
            End Get
        End Property

        ''' <summary>
        ''' IsPwp, IsFreeOne and FOC are read as String, not Boolean, so report expressions must
        ''' compare them as text. Changing one to Boolean would mean changing both its GetType
        ''' argument and its declared type.
        ''' </summary>
        Public Overridable ReadOnly Property IsPwp() As String
            Get
                Return ChangeType(MyBase.Item("IsPwp"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property MixID() As String
            Get
                Return ChangeType(MyBase.Item("MixID"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property IsFreeOne() As String
            Get
                Return ChangeType(MyBase.Item("IsFreeOne"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property FOC() As String
            Get
                Return ChangeType(MyBase.Item("FOC"), GetType(String), true)
            End Get
        End Property

        ''' <summary>
        ''' RecNo is read as a String even though ItemNo and PositionNo are Integer. Comparing or
        ''' sorting on it in a report follows text order.
        ''' </summary>
        Public Overridable ReadOnly Property RecNo() As String
            Get
                Return ChangeType(MyBase.Item("RecNo"), GetType(String), true)
            End Get
        End Property

        ''' <summary>
        ''' ItemAmount, ItemAmountModifier, ItemTotal and ItemTotalModifier are four separate
        ''' columns. The totals are read, not summed here from the amounts and quantities.
        ''' </summary>
        Public Overridable ReadOnly Property ItemAmount() As Decimal
            Get
                Return ChangeType(MyBase.Item("ItemAmount"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemAmountModifier() As Decimal
            Get
                Return ChangeType(MyBase.Item("ItemAmountModifier"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemTotal() As Decimal
            Get
                Return ChangeType(MyBase.Item("ItemTotal"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemTotalModifier() As Decimal
            Get
                Return ChangeType(MyBase.Item("ItemTotalModifier"), GetType(Decimal), true)
            End Get
        End Property

        ''' <summary>
        ''' Savings and TotalSavings are both read from columns; TotalSavings is not accumulated
        ''' from Savings across rows by this class.
        ''' </summary>
        Public Overridable ReadOnly Property Savings() As Decimal
            Get
                Return ChangeType(MyBase.Item("Savings"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property TotalSavings() As Decimal
            Get
                Return ChangeType(MyBase.Item("TotalSavings"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property ItemDiscPercent() As Decimal
            Get
                Return ChangeType(MyBase.Item("ItemDiscPercent"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property StkPoint4() As Decimal
            Get
                Return ChangeType(MyBase.Item("StkPoint4"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property StkPointAmt() As Decimal
            Get
                Return ChangeType(MyBase.Item("StkPointAmt"), GetType(Decimal), true)
            End Get
        End Property

        Public Overridable ReadOnly Property PromoPrice() As Decimal
            Get
                Return ChangeType(MyBase.Item("PromoPrice"), GetType(Decimal), true)
            End Get
        End Property

        ''' <summary>
        ''' PositionNo is an Integer column converted like Pax and ItemNo.
        ''' </summary>
        Public Overridable ReadOnly Property PositionNo() As Integer
            Get
                Return ChangeType(MyBase.Item("PositionNo"), GetType(Integer), true)
            End Get
        End Property

        ''' <summary>
        ''' A property named Type does not interfere with the GetType calls in this class, because
        ''' GetType takes a type name, not a member.
        ''' </summary>
        Public Overridable ReadOnly Property Type() As String
            Get
                Return ChangeType(MyBase.Item("Type"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property ModifierGroup() As String
            Get
                Return ChangeType(MyBase.Item("ModifierGroup"), GetType(String), true)
            End Get
        End Property

        ''' <summary>
        ''' The column key userId starts with a lowercase letter, unlike the other keys, and is
        ''' passed exactly as written.
        ''' </summary>
        Public Overridable ReadOnly Property userId() As String
            Get
                Return ChangeType(MyBase.Item("userId"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property StaffName() As String
            Get
                Return ChangeType(MyBase.Item("StaffName"), GetType(String), true)
            End Get
        End Property

        ''' <summary>
        ''' CustomerName, Address1 and Address2 close the list. Each is a plain String column read
        ''' with the same ChangeType call as DocumentNo.
        ''' </summary>
        Public Overridable ReadOnly Property CustomerName() As String
            Get
                Return ChangeType(MyBase.Item("CustomerName"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Address1() As String
            Get
                Return ChangeType(MyBase.Item("Address1"), GetType(String), true)
            End Get
        End Property

        Public Overridable ReadOnly Property Address2() As String
            Get
                Return ChangeType(MyBase.Item("Address2"), GetType(String), true)
            End Get
        End Property

    End Class

End Class
