Imports AWOrdersAndDetails.AdventureWorksDataSetTableAdapters

''' <summary>Loading, browsing, editing, saving and deleting orders through the OrdersAndDetails form,
''' against the SQL Server stand-in.</summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Each test sets the form, and Dispose closes it; xUnit builds a fresh instance and calls
    ''' Dispose for every test.
    ''' </summary>
    Private m_form As OrdersAndDetails

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Nothing when a test failed before opening the form; otherwise the form is closed so it
        ' does not stay open into the next test.
        If m_form IsNot Nothing Then m_form.Close()
    End Sub

    ' A new order with two lines, which is the newest and so the one the form shows first.
    Private Shared Function InsertOrder() As Integer
        Dim headers As New SalesOrderHeaderTableAdapter()
        ' The comment is made unique so the generated order ID can be found by it afterwards,
        ' since Insert returns a row count and not the ID.
        Dim comment As String = "form " & Guid.NewGuid().ToString()
        ' Passing Nothing leaves those columns null; the amounts 100 and 110.5 come back in the
        ' load test as subtotal $100.00 and total due $110.50.
        headers.Insert(1, #7/3/2001#, #7/15/2001#, #7/10/2001#, 1, True, "SO-F", Nothing, "10-4030-000002", 2, 2, _
            Nothing, 1, 920, 920, 1, Nothing, Nothing, Nothing, 100D, 8D, 2.5D, 110.5D, comment, Guid.NewGuid(), #7/3/2001#)
        ' Single throws when the comment matches no order or several, so a failed insert stops the
        ' test here.
        Dim id As Integer = (From h As AdventureWorksDataSet.SalesOrderHeaderRow In headers.GetData() _
                             Where Not h.IsCommentNull() AndAlso h.Comment = comment Select h.SalesOrderID).Single()
        Dim details As New SalesOrderDetailTableAdapter()
        ' Two lines, numbered 1 and 2, for products 707 and 708; the grid checks expect them in
        ' that order.
        details.Insert(id, 1, "L1", 1, 707, 1, 20D, 0D, 20D, Guid.NewGuid(), #7/3/2001#)
        details.Insert(id, 2, "L2", 4, 708, 1, 20D, 0D, 80D, Guid.NewGuid(), #7/3/2001#)
        Return id
    End Function

    Private Function Text(ByVal name As String) As String
        ' Searches the whole control tree by name; Single throws unless exactly one control
        ' matches.
        Return FormDriver.Find(Of Control)(m_form, name).Text
    End Function


    Private ReadOnly Property Grid() As DataGridView
        Get
            Return FormDriver.Find(Of DataGridView)(m_form, "SalesOrderDetailDataGridView")
        End Get
    End Property

    Private Function GridColumn(ByVal column As String) As String()
        ' Skips the grid's blank new-row placeholder and reads raw cell values, so products appear
        ' as "707" and not as formatted text.
        Return (From r As DataGridViewRow In Grid.Rows Where Not r.IsNewRow Select Convert.ToString(r.Cells(column).Value)).ToArray()
    End Function

    Private Sub Navigate(ByVal item As String)
        FormDriver.Click(m_form, "SalesOrderHeaderBindingNavigator", item)
    End Sub

    Private Function Save() As List(Of String)
        ' Clicks Save and answers OK to any message box; an empty result means Save showed no
        ' message.
        Return FormDriver.Answering(DialogResult.OK, Sub() Navigate("bindingNavigatorSaveItem"))
    End Function

    <Fact()> _
    Public Sub LoadShowsTheNewestOrderWithItsLinesAndMoneyAsCurrency()
        Dim id As Integer = InsertOrder()
        m_form = FormDriver.Open(Of OrdersAndDetails)()
        Assert.Equal(id.ToString(), Text("SalesOrderIDTextBox"))
        ' Money is shown as currency in the en-US culture that FormDriver.Open sets, so 100 reads
        ' $100.00.
        Assert.Equal("$100.00", Text("SubTotalTextBox"))
        Assert.Equal("$110.50", Text("TotalDueTextBox"))
        Assert.Equal(New String() {"707", "708"}, GridColumn("ProductID"))
    End Sub

    <Fact()> _
    Public Sub TheNavigatorMovesBetweenOrdersAndTheLinesFollow()
        m_form = FormDriver.Open(Of OrdersAndDetails)()
        ' Orders are listed newest first, so MoveLast reaches the oldest seeded order, 43659, and
        ' MovePrevious then reaches 43660.
        Navigate("bindingNavigatorMoveLastItem")
        Assert.Equal("43659", Text("SalesOrderIDTextBox"))
        Assert.Equal("$24,643.94", Text("SubTotalTextBox"))
        Assert.Equal(New String() {"776", "777", "778"}, GridColumn("ProductID"))
        ' Makes the third line current before moving, so the grid must refill for an order that
        ' has only two lines.
        FormDriver.ClickCell(Grid, 2, "LineNumber")
        Navigate("bindingNavigatorMovePreviousItem")
        Assert.Equal("43660", Text("SalesOrderIDTextBox"))
        Assert.Equal(New String() {"762", "758"}, GridColumn("ProductID"))
    End Sub

    <Fact()> _
    Public Sub EditedAndAddedLinesAndAnEditedFieldAreSavedAndTheLinesFollowAfterward()
        ' The order after the new one has four lines, more than the new one has when it moves on.
        Dim older As Integer = InsertOrder()
        ' Products 709 and 710 (706 plus the line number) give the older order four lines, 707 to
        ' 710.
        For line As Byte = 3 To 4
            Call New SalesOrderDetailTableAdapter().Insert(older, line, "L" & line, 1, 706 + line, 1, 20D, 0D, 20D, Guid.NewGuid(), #7/3/2001#)
        Next
        Dim id As Integer = InsertOrder()
        m_form = FormDriver.Open(Of OrdersAndDetails)()
        FormDriver.TypeInCell(Grid, 0, "OrderQty", "9")
        ' A line added with the last line current, and after the Save one with the first line current.
        FormDriver.ClickCell(Grid, 1, "LineNumber")
        FormDriver.TypeInCell(Grid, Grid.RowCount - 1, "LineNumber", "3", "5", "712", "1", "8.99", "0")
        ' Saved right after typing, with the field not left.
        FormDriver.TypeInField(m_form, "CommentTextBox", "edited", False)
        Assert.Empty(Save())
        Assert.Equal("edited", Text("CommentTextBox"))
        Assert.Equal(New String() {"707", "708", "712"}, GridColumn("ProductID"))
        ' A fourth line, product 713, and a second comment stay unsaved while the navigator moves
        ' to the older order; the next Save must still write both.
        FormDriver.TypeInCell(Grid, Grid.RowCount - 1, "LineNumber", "4", "1", "713", "1", "5", "0.1")
        FormDriver.TypeInField(m_form, "CommentTextBox", "moved on", False)
        Navigate("bindingNavigatorMoveNextItem")
        ' The grid now follows the older order and shows its four lines.
        Assert.Equal(New String() {"707", "708", "709", "710"}, GridColumn("ProductID"))
        Assert.Empty(Save())

        ' The reload goes into a fresh data set, so the assertions read what the database holds
        ' and not the form's copy.
        Dim ds As New AdventureWorksDataSet()
        Call New SalesOrderHeaderTableAdapter().Fill(ds.SalesOrderHeader)
        Call New SalesOrderDetailTableAdapter().Fill(ds.SalesOrderDetail)
        Assert.Equal("moved on", ds.SalesOrderHeader.FindBySalesOrderID(id).Comment)
        Assert.Equal(CShort(9), ds.SalesOrderDetail.FindBySalesOrderIDLineNumber(id, 1).OrderQty)
        Dim added As AdventureWorksDataSet.SalesOrderDetailRow = ds.SalesOrderDetail.FindBySalesOrderIDLineNumber(id, 3)
        Assert.Equal(8.99D, added.UnitPrice)
        ' rowguid and ModifiedDate were never typed; a non-empty GUID and today's date show they
        ' were filled in for the added line.
        Assert.NotEqual(Guid.Empty, added.rowguid)
        Assert.Equal(Today, added.ModifiedDate.Date)
        Assert.Equal(713, ds.SalesOrderDetail.FindBySalesOrderIDLineNumber(id, 4).ProductID)
        ' After the second Save the grid again lists the first order's lines, including 712 and
        ' 713.
        Assert.Equal(New String() {"707", "708", "712", "713"}, GridColumn("ProductID"))
    End Sub

    <Fact()> _
    Public Sub ANewOrderAndItsLineAreSaved()
        m_form = FormDriver.Open(Of OrdersAndDetails)()
        ' Reaches the form's own data set through the grid's BindingSource, so the rows added here
        ' are the ones the form's Save writes.
        Dim ds As AdventureWorksDataSet = CType(CType(CType(Grid.DataSource, BindingSource).DataSource, DataTable).DataSet, AdventureWorksDataSet)
        Dim comment As String = "new " & Guid.NewGuid().ToString()
        Dim order As AdventureWorksDataSet.SalesOrderHeaderRow = ds.SalesOrderHeader.AddSalesOrderHeaderRow(1, #7/4/2001#, #7/16/2001#, _
            #7/11/2001#, 1, False, "SO-N", "PO-N", "10-4030-000003", 3, 3, 279, 1, 920, 920, 1, 1, "A", 1, 10D, 1D, 1D, 12D, comment, Guid.NewGuid(), Today)
        ds.SalesOrderDetail.AddSalesOrderDetailRow(order, 1, Nothing, 2, 707, 1, 5D, 0D, 10D, Guid.NewGuid(), Today)
        Assert.Empty(Save())
        Dim id As Integer = (From h As AdventureWorksDataSet.SalesOrderHeaderRow In New SalesOrderHeaderTableAdapter().GetData() _
                             Where Not h.IsCommentNull() AndAlso h.Comment = comment Select h.SalesOrderID).Single()
        ' The line was linked through the header row object and not an ID; finding it under the ID
        ' the database assigned shows the new ID reached the line.
        Dim line As AdventureWorksDataSet.SalesOrderDetailRow = New SalesOrderDetailTableAdapter().GetData().FindBySalesOrderIDLineNumber(id, 1)
        Assert.Equal(707, line.ProductID)
        ' The LineTotal of 10 is the value passed when the line was added, read back unchanged.
        Assert.Equal(10D, line.LineTotal)
    End Sub

    <Fact()> _
    Public Sub SavingAnOrderChangedInTheDatabaseSinceItWasLoadedShowsUpdateFailed()
        Dim id As Integer = InsertOrder()
        m_form = FormDriver.Open(Of OrdersAndDetails)()
        Dim headers As New SalesOrderHeaderTableAdapter()
        ' A second writer changes the comment in the database after the form has loaded, which
        ' leaves the form's copy stale.
        Dim theirs As AdventureWorksDataSet.SalesOrderHeaderDataTable = headers.GetData()
        theirs.FindBySalesOrderID(id).Comment = "theirs"
        headers.Update(theirs)
        ' TypeInField moves on by default, which commits "mine" to the row before Save.
        FormDriver.TypeInField(m_form, "CommentTextBox", "mine")
        Dim messages As List(Of String) = Save()
        ' The failure arrives as a single message box that starts with "Update failed:" and a line
        ' break and names the concurrency error.
        Assert.StartsWith("Update failed:" & vbCrLf, messages.Single())
        Assert.Contains("Concurrency", messages.Single())
        ' The other writer's value survives, so the form's stale change was not stored.
        Assert.Equal("theirs", headers.GetData().FindBySalesOrderID(id).Comment)
    End Sub

    <Fact()> _
    Public Sub DeleteAnsweredYesRemovesTheOrderAndItsLinesOnSave()
        Dim id As Integer = InsertOrder()
        m_form = FormDriver.Open(Of OrdersAndDetails)()
        ' The returned list holds the text of every box answered, so Single checks that exactly
        ' one question was asked.
        Dim questions As List(Of String) = FormDriver.Answering(DialogResult.Yes, Sub() Navigate("bindingNavigatorDeleteItem"))
        Assert.Equal("Are you sure you want to delete this order?", questions.Single())
        ' The deleted order leaves the form at once, before Save.
        Assert.NotEqual(id.ToString(), Text("SalesOrderIDTextBox"))
        Assert.Empty(Save())
        Assert.Null(New SalesOrderHeaderTableAdapter().GetData().FindBySalesOrderID(id))
        ' The order's first line is gone from the database as well.
        Assert.Null(New SalesOrderDetailTableAdapter().GetData().FindBySalesOrderIDLineNumber(id, 1))
    End Sub

    <Fact()> _
    Public Sub DeleteAnsweredNoKeepsTheOrder()
        Dim id As Integer = InsertOrder()
        m_form = FormDriver.Open(Of OrdersAndDetails)()
        FormDriver.Answering(DialogResult.No, Sub() Navigate("bindingNavigatorDeleteItem"))
        ' Answering No leaves the order current with both its lines, and Save then shows no
        ' message.
        Assert.Equal(id.ToString(), Text("SalesOrderIDTextBox"))
        Assert.Equal(2, GridColumn("ProductID").Length)
        Assert.Empty(Save())
        Assert.NotNull(New SalesOrderHeaderTableAdapter().GetData().FindBySalesOrderID(id))
    End Sub
End Class
