''' <summary>
''' Tests the Tools helpers that turn decimal sizes into fraction text and back, and that pick
''' alternate parts for a colour and size from an in-memory inventory table. The alternate tests
''' share one six-part table and vary the match options, jpof and cutcost, so the listed ids show
''' which parts each rule lets through and how cost is raised.
''' </summary>
Public Class ToolsTests

    <Fact>
    Public Sub GetFraction_ReducesTheDecimalPart()
        Assert.Equal("23 1/2", Tools.GetFraction(23.5))
        Assert.Equal("2 1/4", Tools.GetFraction(2.25))
        Assert.Equal("30", Tools.GetFraction(30))
        ' A third has more decimal digits than an Int32 power of ten holds.
        Assert.Equal(1 / 3, Tools.GetDecimal(Tools.GetFraction(1 / 3)), 12)
    End Sub

    <Fact>
    Public Sub GetDecimal_ReadsWholeAndFraction()
        Assert.Equal(3.5, Tools.GetDecimal("3 1/2"))
        ' A fraction with no whole part reads as just the fraction.
        Assert.Equal(0.75, Tools.GetDecimal("3/4"))
        Assert.Equal(24.0, Tools.GetDecimal("24"))
        Assert.Equal(0.0, Tools.GetDecimal(""))
    End Sub

    ''' <summary>
    ''' Part 3 has nothing available, part 4 is Black, and part 6 is exact-size stock, so each row
    ''' tests one selection rule.
    ''' </summary>
    Private Shared Function Inventory() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("items_id", GetType(Integer))
        dt.Columns.Add("Color", GetType(String))
        dt.Columns.Add("WidthDec", GetType(Double))
        dt.Columns.Add("HeightDec", GetType(Double))
        dt.Columns.Add("ExactSize", GetType(Integer))
        dt.Columns.Add("Cost", GetType(Decimal))
        dt.Columns.Add("Available", GetType(Integer))
        dt.Columns.Add("SourceDesc", GetType(String))
        dt.Rows.Add(1, "White", 30, 60, 0, 10D, 5, "Stateside")
        dt.Rows.Add(2, "White", 32, 72, 0, 10D, 5, "Stateside")
        dt.Rows.Add(3, "White", 31, 66, 0, 10D, 0, "Stateside")
        dt.Rows.Add(4, "Black", 30, 60, 0, 10D, 5, "Stateside")
        dt.Rows.Add(5, "White", 34, 60, 0, 10D, 5, "Stateside")
        dt.Rows.Add(6, "White", 29.5, 60, 1, 10D, 5, "Stateside")
        Return dt
    End Function

    <Fact>
    Public Sub Get_Item_Alternates_ExactMatchComesAlone()
        Dim result = Tools.Get_Item_Alternates("White", 30, 60, Inventory(), jpof:=7, cutcost:=3)
        ' Part 6 is exact-size stock 29.5 wide, matched as 30, so it is an exact match too.
        Assert.Equal({1, 6}, result.AsEnumerable().Select(Function(r) CInt(r("items_id"))).OrderBy(Function(i) i).ToArray())
    End Sub

    <Fact>
    Public Sub Get_Item_Alternates_AddsJpofAndCutCostAndSkipsEmptyStock()
        Dim result = Tools.Get_Item_Alternates("White", 30.25, 60, Inventory(), jpof:=7, cutcost:=3)
        Dim costs = result.AsEnumerable().ToDictionary(Function(r) CInt(r("items_id")), Function(r) CDec(r("Cost")))
        ' 30 wide is within 0.375 under; 32x72 is cut (3) and 12 taller (7); 34 is past 3 over;
        ' 31x66 has nothing available; Black is another colour.
        Assert.Equal(New Integer() {1, 2, 6}, costs.Keys.OrderBy(Function(i) i).ToArray())
        Assert.Equal(10D, costs(1))
        Assert.Equal(20D, costs(2))
        Assert.Equal(10D, costs(6))
    End Sub

    <Fact>
    Public Sub Get_Item_Alternates_OverrideWidensAndLowStockIncludes()
        Dim result = Tools.Get_Item_Alternates("White", 30, 60, Inventory(), IncludeLowStock:=True, blnOverRide:=True, jpof:=7, cutcost:=3)
        Assert.Equal(New Integer() {1, 2, 3, 5, 6}, result.AsEnumerable().Select(Function(r) CInt(r("items_id"))).OrderBy(Function(i) i).ToArray())
    End Sub

End Class
