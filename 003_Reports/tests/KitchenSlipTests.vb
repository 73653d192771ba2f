' Checks the kitchen slip report on a hand-built data set. Slip fills the Kitchen table with one
' row per item, adds the held-order creator and company tables, and prints it. The tests check the
' header lines, the lines that depend on a table number, and how quantity and dine type print.
Imports Xunit

Public Class KitchenSlipTests

    Private Shared ReadOnly Columns As String() = {"DocumentNo", "DocumentTime", "TableNo", "PositionNo", "ItemNo", "BracketType", "Notes", "Qty", "ModifierGroup", "Type", "DineType"}
    Private Shared ReadOnly Time As New Date(2026, 12, 15, 14, 30, 5)

    Private Shared Function Slip(ByVal tableNo As String, ParamArray items As Object()()) As String()
        Dim data As New DataSet("NewDataSet")
        ' Each item supplies, in order, the eight columns from PositionNo to DineType, behind the
        ' shared document number, time and table number.
        AddTable(data, "Kitchen", Columns, items.Select(Function(item) New Object() {"H000123", Time, tableNo}.Concat(item).ToArray()).ToArray())
        AddTable(data, "HoldKitchen", {"CreateByName"}, New Object() {"Aminah"})
        AddTable(data, "SysCompanyProfile", {"CompanyName"}, New Object() {"Kedai"})
        Return Print(New Report(), data)
    End Function

    <Fact>
    Public Sub PrintsTheHeldOrderToTheBarPrinter()
        Dim lines As String() = Slip("T12",
            {"1", 1, "[1]", "Fried Rice", 2D, "", "dine in", "Dine In"},
            {"1", 1, "", "- no egg", 2D, "Egg", "dine in", "Dine In"},
            {"2", 2, "[2]", "Iced Tea", 1D, "", "take away", "Take Away"})

        ' hh is the 12-hour clock, so 14:30:05 is expected as 02:30:05; the modifier row prints
        ' only its notes.
        Assert.Equal({"Printer: bar", "Bill No : H000123", "Date : " & Time.ToString("dd/MM/yy hh:mm:ss"), "Order By Aminah", "Table No T12",
                      "[1] Fried Rice 2", "- no egg", "[2] Iced Tea 1 Take Away"}, lines.Take(8))
    End Sub

    <Fact>
    Public Sub WithoutTableTheOrderByAndTableNoLinesDoNotPrint()
        Dim lines As String() = Slip("", {"1", 1, "[1]", "Fried Rice", 2D, "", "dine in", "Dine In"})

        Assert.DoesNotContain(lines, Function(line) line.Contains("Order By") OrElse line.Contains("Aminah") OrElse line.Contains("Table No"))
        Assert.Contains("Bill No : H000123", lines)
    End Sub

    <Fact>
    Public Sub QuantityIsGroupedAndHiddenWhenZeroOrForAModifier_DineTypeHiddenForDineIn()
        Dim lines As String() = Slip("T1",
            {"1", 1, "[1]", "Satay", 1500D, "", "Take Away", "Take Away"},
            {"1", 1, "", "- extra sauce", 3D, "Sauce", "DINE IN", "Dine In"},
            {"2", 2, "[2]", "Free Water", 0D, "", "dine in", "Dine In"})

        ' 1500 is expected with a thousands separator, "- extra sauce" without its quantity of 3,
        ' and the zero-quantity item with no quantity at all.
        Assert.Contains("[1] Satay 1,500 Take Away", lines)
        Assert.Contains("- extra sauce", lines)
        Assert.Contains("[2] Free Water", lines)
    End Sub

End Class
