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
        ''' Every property reads through MyBase.Item, which returns the value for the row the data
        ''' source is on at that moment. Each value changes as the report moves from row to row, and
        ''' no property keeps a copy. A property's name is separate from the string key it passes.
        ''' The key must match the column name in the data table, and renaming a property does not
        ''' change which column it reads.
        ''' </summary>
        Public Sub New()
            ' The first argument locates the table as data-set name, a dot, then table name. The
            ' second is the name the report dictionary shows. A table loaded under any other
            ' data-set or table name will not bind to this source.
            MyBase.New("NewDataSet.CashSales", "CashSales")
        End Sub

        Public Overridable ReadOnly Property DocumentNo() As String
            Get
                Dim ret As String
                ' The third argument to ChangeType asks it to convert nulls rather than pass them
                ' through. A Nothing result stays Nothing for String properties, so report
                ' expressions that call string methods on these values need a null check first.
                ret = ChangeType(MyBase.Item("DocumentNo"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property CardID As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("CardID"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property DocumentDate() As Date
            Get
                Dim ret As Date
                ' The same narrowing applies to Date. A Nothing result becomes Date.MinValue
                ' rather than an error, so an empty date cell prints as that minimum date unless
                ' the layout hides it.
                ret = ChangeType(MyBase.Item("DocumentDate"), GetType(Date), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property SalesPerson() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("SalesPerson"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Amount() As Decimal
            Get
                Dim ret As Decimal
                ' ChangeType returns an Object, which is narrowed to Decimal here without an
                ' explicit cast, so this only compiles with Option Strict Off. If the conversion
                ' yields Nothing, VB turns it into 0, so a null Amount adds nothing to a sum
                ' instead of blanking the total. A value that cannot be converted throws
                ' InvalidCastException when the cell is read, not when the data is loaded.
                ret = ChangeType(MyBase.Item("Amount"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property BillDiscount() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("BillDiscount"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property BillItemDiscount() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("BillItemDiscount"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Tax() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("Tax"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Remark() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("Remark"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Terminal() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("Terminal"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Cash() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("Cash"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Cashier() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("Cashier"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property TotalQty() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("TotalQty"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Change() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("Change"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property DocumentTime() As Date
            Get
                Dim ret As Date
                ' DocumentTime is also a Date, so it carries a date part alongside the time. The
                ' format set in the layout decides which part appears.
                ret = ChangeType(MyBase.Item("DocumentTime"), GetType(Date), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Card() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("Card"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Other() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("Other"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property CardNo() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("CardNo"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property CardNoLast4() As String
            Get
                Dim ret As String
                ' The last four digits come from their own column and are not cut from CardNo
                ' here. The two values can disagree if the table fills them differently.
                ret = ChangeType(MyBase.Item("CardNoLast4"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property BankCharges() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("BankCharges"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property ApprovalCode() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("ApprovalCode"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property CardType() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("CardType"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property TableNo() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("TableNo"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Tax1() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("Tax1"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Point1() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("Point1"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Point2() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("Point2"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Point3() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("Point3"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Points() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("Points"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property PointAmount() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("PointAmount"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Point4() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("Point4"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property NetAmount() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("NetAmount"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property NetAmountWithBankCharges() As Decimal
            Get
                Dim ret As Decimal
                ' This value is read as stored in the table, not computed from NetAmount and
                ' BankCharges. A change to either of those columns will not show up here unless
                ' the table itself is updated.
                ret = ChangeType(MyBase.Item("NetAmountWithBankCharges"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property PointCollect() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("PointCollect"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Status() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("Status"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Pax() As Integer
            Get
                Dim ret As Integer
                ' Integer properties follow the same rule, so a Nothing result reads as 0 guests
                ' rather than as an empty value. Any report expression that divides by Pax needs
                ' its own zero check.
                ret = ChangeType(MyBase.Item("Pax"), GetType(Integer), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property CentBalance() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("CentBalance"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property PrintCount() As Integer
            Get
                Dim ret As Integer
                ' PrintCount and HoldPrintCount read as 0 when the cell converts to Nothing. That
                ' result cannot be told apart from a stored count of zero.
                ret = ChangeType(MyBase.Item("PrintCount"), GetType(Integer), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property HoldPrintCount() As Integer
            Get
                Dim ret As Integer
                ret = ChangeType(MyBase.Item("HoldPrintCount"), GetType(Integer), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property OrderSeq() As Integer
            Get
                Dim ret As Integer
                ret = ChangeType(MyBase.Item("OrderSeq"), GetType(Integer), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Deposit() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("Deposit"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property ItemNo() As Integer
            Get
                Dim ret As Integer
                ret = ChangeType(MyBase.Item("ItemNo"), GetType(Integer), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property StockID() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("StockID"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property CreateBy() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("CreateBy"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Createdate() As Date
            Get
                Dim ret As Date
                ret = ChangeType(MyBase.Item("Createdate"), GetType(Date), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property PriceModifier() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("PriceModifier"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Price() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("Price"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property ItemDiscount() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("ItemDiscount"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Notes() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("Notes"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Barcode() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("Barcode"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Uom() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("Uom"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Qty() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("Qty"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property StkPoint1() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("StkPoint1"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property StkPoint2() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("StkPoint2"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property StkPoint3() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("StkPoint3"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property IsPwp() As String
            Get
                Dim ret As String
                ' IsPwp, IsFreeOne and FOC are typed as String, not Boolean. Report expressions
                ' have to compare their text, and whatever values the table stores pass through
                ' unchanged.
                ret = ChangeType(MyBase.Item("IsPwp"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property MixID() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("MixID"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property IsFreeOne() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("IsFreeOne"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property FOC() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("FOC"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property RecNo() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("RecNo"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property ItemAmount() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("ItemAmount"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property ItemAmountModifier() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("ItemAmountModifier"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property ItemTotal() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("ItemTotal"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property ItemTotalModifier() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("ItemTotalModifier"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Savings() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("Savings"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property TotalSavings() As Decimal
            Get
                Dim ret As Decimal
                ' TotalSavings is read directly from the table rather than summed from Savings
                ' across rows, so the two are only consistent if the source data keeps them so.
                ret = ChangeType(MyBase.Item("TotalSavings"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property ItemDiscPercent() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("ItemDiscPercent"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property StkPoint4() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("StkPoint4"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property StkPointAmt() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("StkPointAmt"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property PromoPrice() As Decimal
            Get
                Dim ret As Decimal
                ret = ChangeType(MyBase.Item("PromoPrice"), GetType(Decimal), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property PositionNo() As Integer
            Get
                Dim ret As Integer
                ret = ChangeType(MyBase.Item("PositionNo"), GetType(Integer), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Type() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("Type"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property ModifierGroup() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("ModifierGroup"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property userId() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("userId"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property StaffName() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("StaffName"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property CustomerName() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("CustomerName"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Address1() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("Address1"), GetType(String), true)
                Return ret
            End Get
        End Property

        Public Overridable ReadOnly Property Address2() As String
            Get
                Dim ret As String
                ret = ChangeType(MyBase.Item("Address2"), GetType(String), true)
                Return ret
            End Get
        End Property

    End Class

End Class
