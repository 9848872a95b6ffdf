' Tests of the OoModel part: ordering of nodes and points, Matrixx copies, the DataRow comparer
' and the JSON form of the model.
<TestFixture>
Public Class OoModelTests

    <Test>
    Public Sub NodesAndPointsSortByCoordinatesInTurn()
        ' The expected order shows sorting by X first, then Y, then Z: the two nodes at 1,2 differ
        ' only in Z, so 3 comes before 9.
        Dim nodes As New List(Of OoModel.nodo) From {
            New OoModel.nodo(2, 0, 0), New OoModel.nodo(1, 5, 0), New OoModel.nodo(1, 2, 9), New OoModel.nodo(1, 2, 3)}
        nodes.Sort()
        Assert.That(nodes.Select(Function(n) $"{n.X},{n.Y},{n.Z}"),
                    [Is].EqualTo({"1,2,3", "1,2,9", "1,5,0", "2,0,0"}))

        ' PointDbl is expected to order by X, then Y; the two points at X = -1 are ordered by Y, 2
        ' before 4.
        Dim points As New List(Of OoModel.fileOps.PointDbl) From {
            New OoModel.fileOps.PointDbl With {.X = 3, .Y = 1},
            New OoModel.fileOps.PointDbl With {.X = -1, .Y = 4},
            New OoModel.fileOps.PointDbl With {.X = -1, .Y = 2}}
        points.Sort()
        Assert.That(points.Select(Function(p) $"{p.X},{p.Y}"), [Is].EqualTo({"-1,2", "-1,4", "3,1"}))
    End Sub

    <Test>
    Public Sub MatrixxCloneKeepsItsOwnValues()
        Dim m As New OoModel.Matrixx With {.val = New Double(,) {{1, 2}, {3, 4}}}
        Dim c = CType(m.Clone(), OoModel.Matrixx)
        ' Changing the original after cloning must not reach the copy, so Clone has to copy the
        ' array rather than share it.
        m.val(0, 1) = 99
        Assert.That(c.val(0, 1), [Is].EqualTo(2))
        Assert.That(c.val(1, 0), [Is].EqualTo(3))
    End Sub

    <Test>
    Public Sub DataRowComparerMergesRowsEqualInEveryKeyColumn()
        Dim t As New DataTable()
        t.Columns.Add("name", GetType(String))
        t.Columns.Add("step", GetType(Integer))
        t.Columns.Add("value", GetType(Double))
        t.Rows.Add("A", 1, 1.5)
        t.Rows.Add("A", 1, 7.0)
        t.Rows.Add("A", 2, 1.5)
        t.Rows.Add("B", 1, 1.5)
        ' The comparer looks only at name and step, so the second A,1 row is dropped despite its
        ' different value; Distinct keeps the first row of each group in source order.
        Dim distinctRows = t.Rows.Cast(Of DataRow)().Distinct(New OoModel.comboCode.CustomDataRowComparer({"name", "step"})).ToList()
        Assert.That(distinctRows.Select(Function(r) $"{r("name")}{r("step")}"), [Is].EqualTo({"A1", "A2", "B1"}))
    End Sub

    <Test>
    Public Sub ModelInAndModelOutRoundTripThroughJson()
        ' Builds a model of two nodes and one element; the element refers to its nodes by their
        ' keys in n.
        Dim model As New OoModel.modelIn With {
            .name = "frame",
            .nodes = New Dictionary(Of String, OoModel.nodo) From {
                {"1", New OoModel.nodo(0, 0, 0) With {.num = "1"}},
                {"2", New OoModel.nodo(0, 0, 3.5) With {.num = "2", .isJoint = True}}},
            .elems = New Dictionary(Of String, OoModel.elem) From {
                {"10", New OoModel.elem With {.num = "10", .n = New List(Of String) From {"1", "2"},
                                              .lun = 3.5, .sect = "R30x50", .type = OoModel.elem.ElemTypeEnum.line}}}}
        ' Uses Newtonsoft's default settings, so the string-keyed dictionaries, the node list and
        ' the enum have to survive as plain JSON.
        Dim back = Newtonsoft.Json.JsonConvert.DeserializeObject(Of OoModel.modelIn)(Newtonsoft.Json.JsonConvert.SerializeObject(model))
        Assert.That(back.name, [Is].EqualTo("frame"))
        ' Z comes from the constructor's third argument, 3.5.
        Assert.That(back.nodes("2").Z, [Is].EqualTo(3.5))
        Assert.That(back.nodes("2").isJoint, [Is].True)
        Assert.That(back.elems("10").n, [Is].EqualTo({"1", "2"}))
        Assert.That(back.elems("10").type, [Is].EqualTo(OoModel.elem.ElemTypeEnum.line))

        ' Same round trip for the result side, with a nested point and a dictionary of loads.
        Dim result As New OoModel.modelOut With {
            .name = "frame",
            .DemandPoint = New OoModel.fileOps.PointDbl With {.X = 0.02, .Y = 150, .num = "P"},
            .results = New Dictionary(Of String, OoModel.DataLoad) From {
                {"G1", New OoModel.DataLoad With {.RsModes = New List(Of Double) From {0.5, 0.2}, .canDelete = True}}}}
        Dim outBack = Newtonsoft.Json.JsonConvert.DeserializeObject(Of OoModel.modelOut)(Newtonsoft.Json.JsonConvert.SerializeObject(result))
        Assert.That(outBack.DemandPoint.Y, [Is].EqualTo(150))
        ' The list must keep its order, 0.5 before 0.2.
        Assert.That(outBack.results("G1").RsModes, [Is].EqualTo({0.5, 0.2}))
        Assert.That(outBack.results("G1").canDelete, [Is].True)
    End Sub

End Class
