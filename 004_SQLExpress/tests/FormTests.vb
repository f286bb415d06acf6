Imports SQLExpress.NorthwindDataSetTableAdapters

''' <summary>The start-up service check, loading, browsing and saving customers through frmSQLX,
''' against the SQL Server stand-in on port 1433 and the stand-ins for WMI and the service control
''' manager, pointed at a registration of the test's own.</summary>
Public Class FormTests
    Implements IDisposable

    Private m_form As frmSQLX
    ''' <summary>
    ''' Each test gets its own registration file, named through SERVICE_REGISTRY, which the form's
    ''' start-up service check reads.
    ''' </summary>
    Private ReadOnly m_registry As String = IO.Path.GetTempFileName()

    Public Sub New()
        Environment.SetEnvironmentVariable("SERVICE_REGISTRY", m_registry)
        ' The default line gives the service name, its address and its start script, so every test
        ' starts with the instance registered and listening on 1433.
        Register("MSSQL$SQLEXPRESS 127.0.0.1:1433 stubs/sqlexpress.sh")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If m_form IsNot Nothing Then m_form.Close()
        ' Clearing the variable and deleting the file keeps this registration out of later tests.
        Environment.SetEnvironmentVariable("SERVICE_REGISTRY", Nothing)
        IO.File.Delete(m_registry)
    End Sub

    Private Sub Register(ByVal line As String)
        ' WriteAllText replaces the file, so each Register overrides the constructor's line and
        ' does not add to it.
        IO.File.WriteAllText(m_registry, line & vbLf)
    End Sub

    ' Opens the form as the program does; returns the texts of the message boxes that it shows.
    Private Function Open() As List(Of String)
        ' Opening runs the form's service check, which may show message boxes; each is answered OK
        ' and its text is returned.
        Return FormDriver.Answering(DialogResult.OK, Sub() m_form = FormDriver.Open(Of frmSQLX)())
    End Function

    Private Function Text(ByVal name As String) As String
        Return FormDriver.Find(Of Control)(m_form, name).Text
    End Function

    Private Function Column(ByVal grid As String, ByVal name As String) As String()
        ' FormattedValue is read and not Value, so the grid's currency and percent formatting is
        ' what gets compared.
        Return (From r As DataGridViewRow In FormDriver.Find(Of DataGridView)(m_form, grid).Rows _
                Where Not r.IsNewRow Select Convert.ToString(r.Cells(name).FormattedValue)).ToArray()
    End Function

    Private Sub Navigate(ByVal item As String)
        FormDriver.Click(m_form, "CustomersBindingNavigator", item)
    End Sub

    Private Sub GoToCustomer(ByVal id As String)
        ' Steps forward from the first customer, so the ID must be among the loaded customers.
        Navigate("bindingNavigatorMoveFirstItem")
        Do Until Text("CustomerIDTextBox") = id
            Navigate("bindingNavigatorMoveNextItem")
        Loop
    End Sub


    <Fact()> _
    Public Sub ARunningServiceGivesNoMessage()
        ' With the service registered and listening, the check shows nothing.
        Assert.Empty(Open())
        Assert.Equal("ALFKI", Text("CustomerIDTextBox"))
    End Sub

    <Fact()> _
    Public Sub AStoppedServiceIsReportedThenStartedAndTheFormFills()
        ' The start script, named from the repository root beside the test assembly's folder.
        Dim script As String = IO.Path.GetFullPath(IO.Path.Combine(IO.Path.GetDirectoryName(Me.GetType().Assembly.Location), "../../../../stubs/sqlexpress.sh"))
        ' Registers a port where nothing listens yet, and tells the start script to use that port
        ' and a fresh data path, so the form finds the instance stopped.
        Register("MSSQL$SQLEXPRESS 127.0.0.1:14339 " & script & " --port 14339 --data " & IO.Path.GetTempFileName() & ".d")
        Try
            Dim messages As List(Of String) = Open()
            Assert.StartsWith("The .\SQLEXPRESS instance is installed but not running.", messages.Single())
            ' The connection succeeds only if the form's start brought a server up on 14339;
            ' TcpClient throws otherwise.
            Using started As New Net.Sockets.TcpClient("127.0.0.1", 14339)
            End Using
            Assert.Equal("ALFKI", Text("CustomerIDTextBox"))
        Finally
            ' Stops the server this test started, matched by its command line, even when an
            ' assertion failed.
            Process.Start("pkill", "-f ""port 14339""").WaitForExit()
        End Try
    End Sub

    <Fact()> _
    Public Sub AServiceThatIsNotRegisteredIsReportedAndNotStarted()
        ' An empty registration leaves the instance unregistered.
        Register("")
        Dim messages As List(Of String) = Open()
        Assert.StartsWith("The .\SQLEXPRESS instance is missing or not registered with WMI.", messages.Single())
        ' The form still loads customers, so the message does not stop the start-up.
        Assert.Equal("ALFKI", Text("CustomerIDTextBox"))
    End Sub

    <Fact()> _
    Public Sub LoadShowsTheFirstCustomerItsOrdersAndTheLinesOfTheCurrentOrder()
        Open()
        Assert.Equal("Alfreds Futterkiste", Text("CompanyNameTextBox"))
        Assert.Equal("Berlin", Text("CityTextBox"))
        Assert.Equal(New String() {"10643", "10692"}, Column("OrdersDataGridView", "OrderID"))
        Assert.Equal("$29.46", Column("OrdersDataGridView", "Freight")(0))
        ' Only the lines of the current order, 10643, are shown.
        Assert.Equal(New String() {"28", "39", "46"}, Column("Order_DetailsDataGridView", "ProductID"))
        Assert.Equal("$45.60", Column("Order_DetailsDataGridView", "UnitPrice")(0))
        ' The discount text is built with P1 in the current culture, the same way the grid formats
        ' it, and is not written out.
        Assert.Equal((0.25).ToString("P1"), Column("Order_DetailsDataGridView", "Discount")(0))
    End Sub

    <Fact()> _
    Public Sub TheNavigatorMovesToAnotherCustomerWithItsOrdersAndLines()
        Open()
        Navigate("bindingNavigatorMoveNextItem")
        Assert.Equal("ANATR", Text("CustomerIDTextBox"))
        ' Moving to another customer refilters both grids: ANATR's single order and that order's
        ' two lines.
        Assert.Equal(New String() {"10308"}, Column("OrdersDataGridView", "OrderID"))
        Assert.Equal(New String() {"69", "70"}, Column("Order_DetailsDataGridView", "ProductID"))
        GoToCustomer("BERGS")
        ' BERGS has no orders, so both grids empty out and do not keep the previous customer's
        ' rows.
        Assert.Empty(Column("OrdersDataGridView", "OrderID"))
        Assert.Empty(Column("Order_DetailsDataGridView", "ProductID"))
        Navigate("bindingNavigatorMoveFirstItem")
        Assert.Equal(New String() {"10643", "10692"}, Column("OrdersDataGridView", "OrderID"))
    End Sub

    <Fact()> _
    Public Sub SaveWritesAnEditedAnAddedAndADeletedCustomer()
        ' A random four-character suffix after T keeps the added customer's ID unique across runs.
        Dim added As String = "T" & Guid.NewGuid().ToString("N").Substring(0, 4).ToUpperInvariant()
        Open()
        GoToCustomer("AROUT")
        ' The delete exists only in the form until Save.
        Navigate("bindingNavigatorDeleteItem")
        GoToCustomer("ANTON")
        ' Add new clicked right after typing, with the field not left.
        FormDriver.TypeInField(m_form, "CompanyNameTextBox", "Antonio Moreno e Hijos", False)
        ' The company-name edit is still in the text box here and must still reach ANTON's row,
        ' which the reload checks.
        Navigate("bindingNavigatorAddNewItem")
        FormDriver.TypeInField(m_form, "CustomerIDTextBox", added)
        FormDriver.TypeInField(m_form, "CompanyNameTextBox", "Test Company")
        Navigate("bindingNavigatorSaveItem")

        ' A fresh data set read straight from the database checks all three changes.
        Dim stored As New NorthwindDataSet()
        Call New CustomersTableAdapter().Fill(stored.Customers)
        Assert.Equal("Antonio Moreno e Hijos", stored.Customers.Rows.Find("ANTON")("CompanyName"))
        Assert.Equal("Test Company", stored.Customers.Rows.Find(added)("CompanyName"))
        ' Find returns Nothing because AROUT was deleted.
        Assert.Null(stored.Customers.Rows.Find("AROUT"))
    End Sub
End Class
