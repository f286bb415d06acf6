Imports AWOrdersAndDetails.AdventureWorksDataSetTableAdapters

''' <summary>Fill, Update and the direct Insert, Update and Delete of the library's TableAdapters,
''' against the SQL Server stand-in started on the seed data (README).</summary>
Public Class TableAdapterTests

    ' A fresh order of the test's own, made through the header adapter's direct Insert; returns its ID.
    Private Shared Function InsertOrder(ByVal comment As String) As Integer
        Dim headers As New SalesOrderHeaderTableAdapter()
        ' A direct Insert returns the number of rows written, here 1; the new ID is then recovered
        ' through its unique comment.
        Assert.Equal(1, headers.Insert(1, #7/3/2001#, #7/15/2001#, #7/10/2001#, 1, True, "SO-T", Nothing, "10-4030-000001", 1, 1, _
            Nothing, 1, 920, 920, 1, Nothing, Nothing, Nothing, 100D, 8D, 2.5D, 110.5D, comment, Guid.NewGuid(), #7/3/2001 10:15:30 AM#))
        Return (From h As AdventureWorksDataSet.SalesOrderHeaderRow In headers.GetData() Where Not h.IsCommentNull() AndAlso h.Comment = comment Select h.SalesOrderID).Single()
    End Function

    <Fact()> _
    Public Sub FillTop1000LoadsNewestHeadersFirstWithOnlyTheirLines()
        Dim ds As New AdventureWorksDataSet()
        ' At least four seeded orders are expected, and other tests add more, so the count is not
        ' exact.
        Assert.True(New SalesOrderHeaderTableAdapter().FillTop1000Headers(ds.SalesOrderHeader) >= 4)
        Call New SalesOrderDetailTableAdapter().FillTop1000Details(ds.SalesOrderDetail)
        Dim ids As Integer() = (From h As AdventureWorksDataSet.SalesOrderHeaderRow In ds.SalesOrderHeader Select h.SalesOrderID).ToArray()
        ' Newest first means the IDs are in descending order in the table.
        Assert.Equal(ids.OrderByDescending(Function(id) id).ToArray(), ids)
        For Each line As AdventureWorksDataSet.SalesOrderDetailRow In ds.SalesOrderDetail
            ' Every loaded line belongs to one of the loaded headers.
            Assert.Contains(line.SalesOrderID, ids)
        Next
        Dim order As AdventureWorksDataSet.SalesOrderHeaderRow = ds.SalesOrderHeader.FindBySalesOrderID(43661)
        Assert.Equal(39077D, order.SubTotal)
        Assert.Equal("Deliver to the dock", order.Comment)
        Assert.Equal(New Guid("D91B9131-18A4-4A11-BC3A-90B6F53E9D74"), order.rowguid)
        Assert.Equal(#7/8/2001#, order.ShipDate)
        Assert.Equal(2, order.GetSalesOrderDetailRows().Length)
        ' The line total keeps its four decimal places through the fill.
        Assert.Equal(10.1655D, ds.SalesOrderDetail.FindBySalesOrderIDLineNumber(43661, 2).LineTotal)
    End Sub

    <Fact()> _
    Public Sub FillAndGetDataReturnEveryRow()
        Dim details As New SalesOrderDetailTableAdapter()
        Dim table As New AdventureWorksDataSet.SalesOrderDetailDataTable()
        Dim count As Integer = details.Fill(table)
        ' GetData returns a new table holding as many rows as Fill counted.
        Assert.Equal(count, details.GetData().Count)
        ' Null columns come back as DBNull and show through the Is...Null checks.
        Assert.True(table.FindBySalesOrderIDLineNumber(43662, 1).IsCarrierTrackingNumberNull())
        Assert.Equal(CShort(4), table.FindBySalesOrderIDLineNumber(43662, 1).OrderQty)
        Assert.True(New SalesOrderHeaderTableAdapter().GetData().FindBySalesOrderID(43662).IsSalesPersonIDNull())
    End Sub

    <Fact()> _
    Public Sub UpdateWritesInsertedEditedAndDeletedRows()
        Dim id As Integer = InsertOrder("update " & Guid.NewGuid().ToString())
        Dim details As New SalesOrderDetailTableAdapter()
        details.Insert(id, 1, Nothing, 1, 707, 1, 20D, 0D, 20D, Guid.NewGuid(), Now)
        Dim ds As New AdventureWorksDataSet()
        Dim headers As New SalesOrderHeaderTableAdapter()
        headers.Fill(ds.SalesOrderHeader)
        details.Fill(ds.SalesOrderDetail)
        Dim header As AdventureWorksDataSet.SalesOrderHeaderRow = ds.SalesOrderHeader.FindBySalesOrderID(id)
        header.Freight = 7.25D
        ds.SalesOrderDetail.AddSalesOrderDetailRow(header, 2, "TRACK", 3, 708, 1, 5D, 0D, 15D, Guid.NewGuid(), Now)
        ds.SalesOrderDetail.FindBySalesOrderIDLineNumber(id, 1).Delete()

        ' Update(ds) on the detail adapter writes only the two detail rows; the header edit stays
        ' pending until the header adapter's own Update, which then returns 1.
        Assert.Equal(2, details.Update(ds))
        Assert.Equal(1, headers.Update(ds.SalesOrderHeader))

        Dim stored As New AdventureWorksDataSet()
        Call New SalesOrderHeaderTableAdapter().Fill(stored.SalesOrderHeader)
        Call New SalesOrderDetailTableAdapter().Fill(stored.SalesOrderDetail)
        Dim lines() As AdventureWorksDataSet.SalesOrderDetailRow = stored.SalesOrderHeader.FindBySalesOrderID(id).GetSalesOrderDetailRows()
        Assert.Equal(7.25D, stored.SalesOrderHeader.FindBySalesOrderID(id).Freight)
        Assert.Equal("TRACK", lines.Single().CarrierTrackingNumber)
        Assert.Equal(CByte(2), lines.Single().LineNumber)
        Assert.Equal(15D, lines.Single().LineTotal)
    End Sub

    <Fact()> _
    Public Sub UpdateOfARowChangedInTheDatabaseSinceItWasFilledFails()
        Dim id As Integer = InsertOrder("concurrency " & Guid.NewGuid().ToString())
        Dim headers As New SalesOrderHeaderTableAdapter()
        ' Two separate copies of the same row, as two users would hold them.
        Dim mine As AdventureWorksDataSet.SalesOrderHeaderDataTable = headers.GetData()
        Dim theirs As AdventureWorksDataSet.SalesOrderHeaderDataTable = headers.GetData()
        theirs.FindBySalesOrderID(id).TaxAmt = 9D
        Assert.Equal(1, headers.Update(theirs))
        mine.FindBySalesOrderID(id).TaxAmt = 10D
        ' The second copy still carries the old values as its originals, so its UPDATE affects no
        ' row; passing a single row makes Update write only that row.
        Assert.Throws(Of DBConcurrencyException)(Function() headers.Update(mine.FindBySalesOrderID(id)))
    End Sub

    <Fact()> _
    Public Sub DirectInsertUpdateAndDeleteWriteOneLine()
        Dim details As New SalesOrderDetailTableAdapter()
        Dim id As Integer = InsertOrder("direct " & Guid.NewGuid().ToString())
        Assert.Equal(1, details.Insert(id, 7, "T7", 2, 707, 1, 10D, 0D, 20D, Guid.NewGuid(), Now))
        ' The new values come first, then the original key (id, 7), so the line moves to number 8
        ' with product 711.
        Assert.Equal(1, details.Update(id, 8, "T8", 5, 711, 1, 10D, 0D, 50D, Guid.NewGuid(), Now, id, 7))
        Dim table As AdventureWorksDataSet.SalesOrderDetailDataTable = details.GetData()
        Assert.Null(table.FindBySalesOrderIDLineNumber(id, 7))
        Assert.Equal(50D, table.FindBySalesOrderIDLineNumber(id, 8).LineTotal)
        Assert.Equal(1, details.Delete(id, 8))
        ' Deleting a key that no longer exists returns 0 without an exception.
        Assert.Equal(0, details.Delete(id, 8))
        ' The header is removed last, after its only line, which removes the test's order.
        Assert.Equal(1, New SalesOrderHeaderTableAdapter().Delete(id))
        Assert.Null(New SalesOrderHeaderTableAdapter().GetData().FindBySalesOrderID(id))
    End Sub

    <Fact()> _
    Public Sub ALineOfAMissingOrderIsRefusedByTheForeignKey()
        ' Order 999999 is expected not to exist, so the server rejects the line and SqlClient
        ' raises a SqlException that names the FOREIGN KEY constraint.
        Dim ex As SqlClient.SqlException = Assert.Throws(Of SqlClient.SqlException)( _
            Function() New SalesOrderDetailTableAdapter().Insert(999999, 1, Nothing, 1, 707, 1, 1D, 0D, 1D, Guid.NewGuid(), Now))
        Assert.Contains("FOREIGN KEY", ex.Message)
    End Sub
End Class
