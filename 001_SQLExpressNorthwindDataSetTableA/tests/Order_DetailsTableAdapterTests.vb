''' <summary>Fill, GetData, Update and the direct Insert and Delete of the library's own
''' Order_DetailsTableAdapter, against the SQL Server stand-in. Each test works on lines of its own
''' (products 90 and up).</summary>
Public Class Order_DetailsTableAdapterTests

    ''' <summary>
    ''' xUnit builds a new class instance for each test, so each test gets its own adapter.
    ''' </summary>
    Private ReadOnly m_adapter As Object = New SQLExpress.NorthwindDataSetTableAdapters.Order_DetailsTableAdapter()

    Private Function Line(ByVal orderID As Integer, ByVal productID As Integer) As DataRow
        Dim lines As DataTable = m_adapter.GetData()
        ' Reads the table afresh and looks up the composite primary key, order then product; Find
        ' gives Nothing for a missing line, which the Assert.Null checks rely on.
        Return lines.Rows.Find(New Object() {orderID, productID})
    End Function

    <Fact()> _
    Public Sub FillAndGetDataReadTheLinesTyped()
        Dim table As DataTable = m_adapter.GetData()
        ' Filling a table that already holds these rows merges them by key, so the returned count
        ' equals Rows.Count only if no duplicates were added.
        Dim count As Integer = m_adapter.Fill(table)
        Assert.Equal(count, table.Rows.Count)
        Dim seeded As DataRow = table.Rows.Find(New Object() {10643, 28})
        Assert.Equal(45.6D, CDec(seeded("UnitPrice")))
        Assert.Equal(CShort(15), CShort(seeded("Quantity")))
        Assert.Equal(0.25F, CSng(seeded("Discount")))
        Assert.Equal("Order Details", table.TableName)
    End Sub

    <Fact()> _
    Public Sub UpdateOfTheTableWritesAnAddedAndADeletedLine()
        m_adapter.Insert(10692, 90, 10D, CShort(1), 0.1F)
        Dim table As DataTable = m_adapter.GetData()
        table.Rows.Add(10692, 91, 12.5D, CShort(4), 0.05F)
        table.Rows.Find(New Object() {10692, 90}).Delete()
        Assert.Equal(2, m_adapter.Update(table))
        Assert.Null(Line(10692, 90))
        Assert.Equal(0.05F, CSng(Line(10692, 91)("Discount")))
        m_adapter.Delete(10692, 91)
    End Sub

    <Fact()> _
    Public Sub UpdateOfTheDataSetWritesItsOrderDetailsTable()
        ' The data set is created by name from the SQLExpress assembly; Update(ds) writes its
        ' Order Details table, here one added line.
        Dim ds As DataSet = Reflection.Assembly.Load("SQLExpress").CreateInstance("SQLExpress.NorthwindDataSet")
        m_adapter.Fill(ds.Tables("Order Details"))
        ds.Tables("Order Details").Rows.Add(10308, 92, 3D, CShort(2), 0F)
        Assert.Equal(1, m_adapter.Update(ds))
        Assert.Equal(3D, CDec(Line(10308, 92)("UnitPrice")))
        m_adapter.Delete(10308, 92)
    End Sub

    <Fact()> _
    Public Sub DeletingALineChangedSinceItWasFilledFails()
        m_adapter.Insert(10365, 93, 1D, CShort(1), 0F)
        Dim table As DataTable = m_adapter.GetData()
        ' The line is deleted in the database after the table was read, so the later DELETE
        ' affects no row and Update throws; the line is already gone, so nothing is left to clean
        ' up.
        m_adapter.Delete(10365, 93)
        table.Rows.Find(New Object() {10365, 93}).Delete()
        Assert.Throws(Of DBConcurrencyException)(Function() m_adapter.Update(table))
    End Sub

    <Fact()> _
    Public Sub DirectInsertAndDeleteWriteOneLine()
        Assert.Equal(1, m_adapter.Insert(10643, 94, 7.25D, CShort(6), 0.15F))
        Assert.Equal(0.15F, CSng(Line(10643, 94)("Discount")))
        Assert.Equal(1, m_adapter.Delete(10643, 94))
        ' A second Delete of the same key affects no row and returns 0 without throwing.
        Assert.Equal(0, m_adapter.Delete(10643, 94))
        Assert.Null(Line(10643, 94))
    End Sub
End Class
