'''<summary>
'''Represents a strongly typed in-memory cache of data: the Northwind customers, their orders
'''and the orders' lines, as frmSQLX binds them and the TableAdapters fill and save them.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class NorthwindDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCustomers As CustomersDataTable
    
    Private tableOrders As OrdersDataTable
    
    Private tableOrder_Details As Order_DetailsDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property Customers() As CustomersDataTable
        Get
            Return Me.tableCustomers
        End Get
    End Property
    
    Public ReadOnly Property Orders() As OrdersDataTable
        Get
            Return Me.tableOrders
        End Get
    End Property
    
    Public ReadOnly Property Order_Details() As Order_DetailsDataTable
        Get
            Return Me.tableOrder_Details
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "NorthwindDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/NorthwindDataSet.xsd"
        Me.EnforceConstraints = true
        Me.tableCustomers = New CustomersDataTable
        MyBase.Tables.Add(Me.tableCustomers)
        Me.tableOrders = New OrdersDataTable
        MyBase.Tables.Add(Me.tableOrders)
        Me.tableOrder_Details = New Order_DetailsDataTable
        MyBase.Tables.Add(Me.tableOrder_Details)
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_Orders_Customers", New Global.System.Data.DataColumn() {Me.tableCustomers.Columns("CustomerID")}, New Global.System.Data.DataColumn() {Me.tableOrders.Columns("CustomerID")}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_Order_Details_Orders", New Global.System.Data.DataColumn() {Me.tableOrders.Columns("OrderID")}, New Global.System.Data.DataColumn() {Me.tableOrder_Details.Columns("OrderID")}, false))
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class CustomersDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Customers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Private Sub InitClass()
            Dim columnCustomerID As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("CustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnCustomerID)
            Dim columnCompanyName As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnCompanyName)
            Dim columnContactName As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("ContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnContactName)
            Dim columnContactTitle As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("ContactTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnContactTitle)
            Dim columnAddress As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnAddress)
            Dim columnCity As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnCity)
            Dim columnRegion As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("Region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnRegion)
            Dim columnPostalCode As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("PostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnPostalCode)
            Dim columnCountry As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnCountry)
            Dim columnPhone As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnPhone)
            Dim columnFax As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnFax)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnCustomerID}, true))
            columnCustomerID.AllowDBNull = false
            columnCustomerID.MaxLength = 5
            columnCompanyName.AllowDBNull = false
            columnCompanyName.MaxLength = 40
            columnContactName.MaxLength = 30
            columnContactTitle.MaxLength = 30
            columnAddress.MaxLength = 60
            columnCity.MaxLength = 15
            columnRegion.MaxLength = 15
            columnPostalCode.MaxLength = 10
            columnCountry.MaxLength = 15
            columnPhone.MaxLength = 24
            columnFax.MaxLength = 24
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class OrdersDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Orders"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Private Sub InitClass()
            Dim columnOrderID As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("OrderID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnOrderID)
            Dim columnCustomerID As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("CustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnCustomerID)
            Dim columnEmployeeID As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("EmployeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnEmployeeID)
            Dim columnOrderDate As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("OrderDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnOrderDate)
            Dim columnRequiredDate As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("RequiredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnRequiredDate)
            Dim columnShippedDate As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("ShippedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnShippedDate)
            Dim columnShipVia As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("ShipVia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnShipVia)
            Dim columnFreight As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("Freight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnFreight)
            Dim columnShipName As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("ShipName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnShipName)
            Dim columnShipAddress As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("ShipAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnShipAddress)
            Dim columnShipCity As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("ShipCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnShipCity)
            Dim columnShipRegion As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("ShipRegion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnShipRegion)
            Dim columnShipPostalCode As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("ShipPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnShipPostalCode)
            Dim columnShipCountry As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("ShipCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnShipCountry)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnOrderID}, true))
            columnOrderID.AutoIncrement = true
            columnOrderID.AllowDBNull = false
            columnCustomerID.MaxLength = 5
            columnShipName.MaxLength = 40
            columnShipAddress.MaxLength = 60
            columnShipCity.MaxLength = 15
            columnShipRegion.MaxLength = 15
            columnShipPostalCode.MaxLength = 10
            columnShipCountry.MaxLength = 15
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class Order_DetailsDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Order Details"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Private Sub InitClass()
            Dim columnOrderID As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("OrderID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnOrderID)
            Dim columnProductID As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnProductID)
            Dim columnUnitPrice As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("UnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnUnitPrice)
            Dim columnQuantity As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("Quantity", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnQuantity)
            Dim columnDiscount As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("Discount", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnDiscount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnOrderID, columnProductID}, true))
            columnOrderID.AllowDBNull = false
            columnProductID.AllowDBNull = false
            columnUnitPrice.AllowDBNull = false
            columnQuantity.AllowDBNull = false
            columnDiscount.AllowDBNull = false
        End Sub
    End Class
End Class
