''' <summary>The typed data set, with no server.</summary>
Public Class DataSetTests

    Private Shared Function AddHeader(ByVal ds As AdventureWorksDataSet) As AdventureWorksDataSet.SalesOrderHeaderRow
        ' SalesOrderID is not among the arguments; the table generates it, so a second call adds a
        ' second order without a key clash.
        Return ds.SalesOrderHeader.AddSalesOrderHeaderRow(1, #1/2/2004#, #1/14/2004#, #1/9/2004#, 5, False, _
            "SO1", "PO1", "10-4020-000001", 1, 1, 1, 1, 1, 1, 1, 1, "1X", 1, 100D, 8D, 2.5D, 110.5D, "c", Guid.NewGuid(), Now)
    End Function

    <Fact()> _
    Public Sub HeaderAndLinesAreFoundAndRelated()
        Dim ds As New AdventureWorksDataSet()
        Dim header As AdventureWorksDataSet.SalesOrderHeaderRow = AddHeader(ds)
        ' Passing the header row links the line to it through the relation, which
        ' GetSalesOrderDetailRows and SalesOrderHeaderRow then follow.
        ds.SalesOrderDetail.AddSalesOrderDetailRow(header, 1, "T1", 2, 707, 1, 10D, 0D, 20D, Guid.NewGuid(), Now)
        ' Nothing for the tracking number stores DBNull, and IsCarrierTrackingNumberNull reports
        ' it.
        ds.SalesOrderDetail.AddSalesOrderDetailRow(header, 2, Nothing, 1, 708, 1, 5D, 0D, 5D, Guid.NewGuid(), Now)
        ' A second order with no lines shows that the lookups and the relation pick only the first
        ' order's rows.
        AddHeader(ds)

        Assert.Same(header, ds.SalesOrderHeader.FindBySalesOrderID(header.SalesOrderID))
        Dim line2 As AdventureWorksDataSet.SalesOrderDetailRow = ds.SalesOrderDetail.FindBySalesOrderIDLineNumber(header.SalesOrderID, 2)
        Assert.Equal(708, line2.ProductID)
        Assert.Equal(2, header.GetSalesOrderDetailRows().Length)
        Assert.Same(header, line2.SalesOrderHeaderRow)
        Assert.True(line2.IsCarrierTrackingNumberNull())
    End Sub

    <Fact()> _
    Public Sub SetNullMarksTheColumnNullAndItsPropertyThrows()
        Dim ds As New AdventureWorksDataSet()
        Dim header As AdventureWorksDataSet.SalesOrderHeaderRow = AddHeader(ds)
        Assert.False(header.IsShipDateNull())
        header.SetShipDateNull()
        Assert.True(header.IsShipDateNull())
        ' Reading a null typed column throws StrongTypingException and does not return a default,
        ' so callers check IsShipDateNull first.
        Assert.Throws(Of StrongTypingException)(Function() header.ShipDate)
    End Sub

    <Fact()> _
    Public Sub RowChangeEventsCarryTheTypedRow()
        Dim ds As New AdventureWorksDataSet()
        Dim seen As New List(Of DataRowAction)
        AddHandler ds.SalesOrderHeader.SalesOrderHeaderRowChanged, Sub(s, e) seen.Add(e.Action)
        Dim header As AdventureWorksDataSet.SalesOrderHeaderRow = AddHeader(ds)
        header.Comment = "changed"
        ' The handler sees Add from AddHeader, then Change from the Comment setter, and nothing
        ' else in between.
        Assert.Equal(New DataRowAction() {DataRowAction.Add, DataRowAction.Change}, seen.ToArray())
    End Sub
End Class
