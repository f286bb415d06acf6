Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AdventureWorksDataSet")>  _
Public Class AdventureWorksDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableSalesOrderDetail As SalesOrderDetailDataTable
    
    Private tableSalesOrderHeader As SalesOrderHeaderDataTable
    
    Private relationFK_SalesOrderDetail_SalesOrderHeader_SalesOrderID As Global.System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("SalesOrderDetail")) Is Nothing) Then
                MyBase.Tables.Add(New SalesOrderDetailDataTable(ds.Tables("SalesOrderDetail")))
            End If
            If (Not (ds.Tables("SalesOrderHeader")) Is Nothing) Then
                MyBase.Tables.Add(New SalesOrderHeaderDataTable(ds.Tables("SalesOrderHeader")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalesOrderDetail() As SalesOrderDetailDataTable
        Get
            Return Me.tableSalesOrderDetail
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalesOrderHeader() As SalesOrderHeaderDataTable
        Get
            Return Me.tableSalesOrderHeader
        End Get
    End Property
    
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Overloads ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Overloads ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.ComponentModel.DefaultValueAttribute(true)>  _
    Public Overloads Property EnforceConstraints() As Boolean
        Get
            Return MyBase.EnforceConstraints
        End Get
        Set
            MyBase.EnforceConstraints = value
        End Set
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AdventureWorksDataSet = CType(MyBase.Clone,AdventureWorksDataSet)
        cln.InitVars
        Return cln
    End Function
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        Me.Reset
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
        ds.ReadXml(reader)
        If (Not (ds.Tables("SalesOrderDetail")) Is Nothing) Then
            MyBase.Tables.Add(New SalesOrderDetailDataTable(ds.Tables("SalesOrderDetail")))
        End If
        If (Not (ds.Tables("SalesOrderHeader")) Is Nothing) Then
            MyBase.Tables.Add(New SalesOrderHeaderDataTable(ds.Tables("SalesOrderHeader")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars
    End Sub
    
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSalesOrderDetail = CType(MyBase.Tables("SalesOrderDetail"),SalesOrderDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesOrderDetail) Is Nothing) Then
                Me.tableSalesOrderDetail.InitVars
            End If
        End If
        Me.tableSalesOrderHeader = CType(MyBase.Tables("SalesOrderHeader"),SalesOrderHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesOrderHeader) Is Nothing) Then
                Me.tableSalesOrderHeader.InitVars
            End If
        End If
        Me.relationFK_SalesOrderDetail_SalesOrderHeader_SalesOrderID = Me.Relations("FK_SalesOrderDetail_SalesOrderHeader_SalesOrderID")
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "AdventureWorksDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AdventureWorksDataSet.xsd"
        Me.EnforceConstraints = true
        Me.tableSalesOrderDetail = New SalesOrderDetailDataTable
        MyBase.Tables.Add(Me.tableSalesOrderDetail)
        Me.tableSalesOrderHeader = New SalesOrderHeaderDataTable
        MyBase.Tables.Add(Me.tableSalesOrderHeader)
        Me.relationFK_SalesOrderDetail_SalesOrderHeader_SalesOrderID = New Global.System.Data.DataRelation("FK_SalesOrderDetail_SalesOrderHeader_SalesOrderID", New Global.System.Data.DataColumn() {Me.tableSalesOrderHeader.SalesOrderIDColumn}, New Global.System.Data.DataColumn() {Me.tableSalesOrderDetail.SalesOrderIDColumn}, false)
        Me.Relations.Add(Me.relationFK_SalesOrderDetail_SalesOrderHeader_SalesOrderID)
    End Sub
    
    Private Function ShouldSerializeSalesOrderDetail() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializeSalesOrderHeader() As Boolean
        Return false
    End Function
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AdventureWorksDataSet = New AdventureWorksDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub SalesOrderDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As SalesOrderDetailRowChangeEvent)
    
    Public Delegate Sub SalesOrderHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As SalesOrderHeaderRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SalesOrderDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSalesOrderID As Global.System.Data.DataColumn
        
        Private columnLineNumber As Global.System.Data.DataColumn
        
        Private columnCarrierTrackingNumber As Global.System.Data.DataColumn
        
        Private columnOrderQty As Global.System.Data.DataColumn
        
        Private columnProductID As Global.System.Data.DataColumn
        
        Private columnSpecialOfferID As Global.System.Data.DataColumn
        
        Private columnUnitPrice As Global.System.Data.DataColumn
        
        Private columnUnitPriceDiscount As Global.System.Data.DataColumn
        
        Private columnLineTotal As Global.System.Data.DataColumn
        
        Private columnrowguid As Global.System.Data.DataColumn
        
        Private columnModifiedDate As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "SalesOrderDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property SalesOrderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesOrderID
            End Get
        End Property
        
        Public ReadOnly Property LineNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineNumber
            End Get
        End Property
        
        Public ReadOnly Property CarrierTrackingNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarrierTrackingNumber
            End Get
        End Property
        
        Public ReadOnly Property OrderQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderQty
            End Get
        End Property
        
        Public ReadOnly Property ProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductID
            End Get
        End Property
        
        Public ReadOnly Property SpecialOfferIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialOfferID
            End Get
        End Property
        
        Public ReadOnly Property UnitPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitPrice
            End Get
        End Property
        
        Public ReadOnly Property UnitPriceDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitPriceDiscount
            End Get
        End Property
        
        Public ReadOnly Property LineTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineTotal
            End Get
        End Property
        
        Public ReadOnly Property rowguidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrowguid
            End Get
        End Property
        
        Public ReadOnly Property ModifiedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedDate
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As SalesOrderDetailRow
            Get
                Return CType(Me.Rows(index),SalesOrderDetailRow)
            End Get
        End Property
        
        Public Event SalesOrderDetailRowChanged As SalesOrderDetailRowChangeEventHandler
        
        Public Event SalesOrderDetailRowChanging As SalesOrderDetailRowChangeEventHandler
        
        Public Event SalesOrderDetailRowDeleted As SalesOrderDetailRowChangeEventHandler
        
        Public Event SalesOrderDetailRowDeleting As SalesOrderDetailRowChangeEventHandler
        
        Public Overloads Sub AddSalesOrderDetailRow(ByVal row As SalesOrderDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddSalesOrderDetailRow(ByVal parentSalesOrderHeaderRowByFK_SalesOrderDetail_SalesOrderHeader_SalesOrderID As SalesOrderHeaderRow, ByVal LineNumber As Byte, ByVal CarrierTrackingNumber As String, ByVal OrderQty As Short, ByVal ProductID As Integer, ByVal SpecialOfferID As Integer, ByVal UnitPrice As Decimal, ByVal UnitPriceDiscount As Decimal, ByVal LineTotal As Decimal, ByVal rowguid As System.Guid, ByVal ModifiedDate As Date) As SalesOrderDetailRow
            Dim rowSalesOrderDetailRow As SalesOrderDetailRow = CType(Me.NewRow,SalesOrderDetailRow)
            Dim columnValuesArray() As Object = New Object() {parentSalesOrderHeaderRowByFK_SalesOrderDetail_SalesOrderHeader_SalesOrderID(0), LineNumber, CarrierTrackingNumber, OrderQty, ProductID, SpecialOfferID, UnitPrice, UnitPriceDiscount, LineTotal, rowguid, ModifiedDate}
            rowSalesOrderDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSalesOrderDetailRow)
            Return rowSalesOrderDetailRow
        End Function
        
        Public Function FindBySalesOrderIDLineNumber(ByVal SalesOrderID As Integer, ByVal LineNumber As Byte) As SalesOrderDetailRow
            Return CType(Me.Rows.Find(New Object() {SalesOrderID, LineNumber}),SalesOrderDetailRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SalesOrderDetailDataTable = CType(MyBase.Clone,SalesOrderDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SalesOrderDetailDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnSalesOrderID = MyBase.Columns("SalesOrderID")
            Me.columnLineNumber = MyBase.Columns("LineNumber")
            Me.columnCarrierTrackingNumber = MyBase.Columns("CarrierTrackingNumber")
            Me.columnOrderQty = MyBase.Columns("OrderQty")
            Me.columnProductID = MyBase.Columns("ProductID")
            Me.columnSpecialOfferID = MyBase.Columns("SpecialOfferID")
            Me.columnUnitPrice = MyBase.Columns("UnitPrice")
            Me.columnUnitPriceDiscount = MyBase.Columns("UnitPriceDiscount")
            Me.columnLineTotal = MyBase.Columns("LineTotal")
            Me.columnrowguid = MyBase.Columns("rowguid")
            Me.columnModifiedDate = MyBase.Columns("ModifiedDate")
        End Sub
        
        Private Sub InitClass()
            Me.columnSalesOrderID = New Global.System.Data.DataColumn("SalesOrderID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesOrderID)
            Me.columnLineNumber = New Global.System.Data.DataColumn("LineNumber", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineNumber)
            Me.columnCarrierTrackingNumber = New Global.System.Data.DataColumn("CarrierTrackingNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrierTrackingNumber)
            Me.columnOrderQty = New Global.System.Data.DataColumn("OrderQty", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderQty)
            Me.columnProductID = New Global.System.Data.DataColumn("ProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductID)
            Me.columnSpecialOfferID = New Global.System.Data.DataColumn("SpecialOfferID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialOfferID)
            Me.columnUnitPrice = New Global.System.Data.DataColumn("UnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice)
            Me.columnUnitPriceDiscount = New Global.System.Data.DataColumn("UnitPriceDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPriceDiscount)
            Me.columnLineTotal = New Global.System.Data.DataColumn("LineTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineTotal)
            Me.columnrowguid = New Global.System.Data.DataColumn("rowguid", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrowguid)
            Me.columnModifiedDate = New Global.System.Data.DataColumn("ModifiedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSalesOrderID, Me.columnLineNumber}, true))
            Me.columnSalesOrderID.AllowDBNull = false
            Me.columnLineNumber.AllowDBNull = false
            Me.columnCarrierTrackingNumber.MaxLength = 25
            Me.columnOrderQty.AllowDBNull = false
            Me.columnProductID.AllowDBNull = false
            Me.columnSpecialOfferID.AllowDBNull = false
            Me.columnUnitPrice.AllowDBNull = false
            Me.columnUnitPriceDiscount.AllowDBNull = false
            Me.columnLineTotal.ReadOnly = true
            Me.columnrowguid.AllowDBNull = false
            Me.columnModifiedDate.AllowDBNull = false
        End Sub
        
        Public Function NewSalesOrderDetailRow() As SalesOrderDetailRow
            Return CType(Me.NewRow,SalesOrderDetailRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SalesOrderDetailRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AdventureWorksDataSet.SalesOrderDetailRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SalesOrderDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent SalesOrderDetailRowChanged(Me, New SalesOrderDetailRowChangeEvent(CType(e.Row,SalesOrderDetailRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SalesOrderDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent SalesOrderDetailRowChanging(Me, New SalesOrderDetailRowChangeEvent(CType(e.Row,SalesOrderDetailRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SalesOrderDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent SalesOrderDetailRowDeleted(Me, New SalesOrderDetailRowChangeEvent(CType(e.Row,SalesOrderDetailRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SalesOrderDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent SalesOrderDetailRowDeleting(Me, New SalesOrderDetailRowChangeEvent(CType(e.Row,SalesOrderDetailRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveSalesOrderDetailRow(ByVal row As SalesOrderDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As AdventureWorksDataSet = New AdventureWorksDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SalesOrderDetailDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SalesOrderHeaderDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSalesOrderID As Global.System.Data.DataColumn
        
        Private columnRevisionNumber As Global.System.Data.DataColumn
        
        Private columnOrderDate As Global.System.Data.DataColumn
        
        Private columnDueDate As Global.System.Data.DataColumn
        
        Private columnShipDate As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnOnlineOrderFlag As Global.System.Data.DataColumn
        
        Private columnSalesOrderNumber As Global.System.Data.DataColumn
        
        Private columnPurchaseOrderNumber As Global.System.Data.DataColumn
        
        Private columnAccountNumber As Global.System.Data.DataColumn
        
        Private columnCustomerID As Global.System.Data.DataColumn
        
        Private columnContactID As Global.System.Data.DataColumn
        
        Private columnSalesPersonID As Global.System.Data.DataColumn
        
        Private columnTerritoryID As Global.System.Data.DataColumn
        
        Private columnBillToAddressID As Global.System.Data.DataColumn
        
        Private columnShipToAddressID As Global.System.Data.DataColumn
        
        Private columnShipMethodID As Global.System.Data.DataColumn
        
        Private columnCreditCardID As Global.System.Data.DataColumn
        
        Private columnCreditCardApprovalCode As Global.System.Data.DataColumn
        
        Private columnCurrencyRateID As Global.System.Data.DataColumn
        
        Private columnSubTotal As Global.System.Data.DataColumn
        
        Private columnTaxAmt As Global.System.Data.DataColumn
        
        Private columnFreight As Global.System.Data.DataColumn
        
        Private columnTotalDue As Global.System.Data.DataColumn
        
        Private columnComment As Global.System.Data.DataColumn
        
        Private columnrowguid As Global.System.Data.DataColumn
        
        Private columnModifiedDate As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "SalesOrderHeader"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property SalesOrderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesOrderID
            End Get
        End Property
        
        Public ReadOnly Property RevisionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevisionNumber
            End Get
        End Property
        
        Public ReadOnly Property OrderDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderDate
            End Get
        End Property
        
        Public ReadOnly Property DueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDueDate
            End Get
        End Property
        
        Public ReadOnly Property ShipDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipDate
            End Get
        End Property
        
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        Public ReadOnly Property OnlineOrderFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnlineOrderFlag
            End Get
        End Property
        
        Public ReadOnly Property SalesOrderNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesOrderNumber
            End Get
        End Property
        
        Public ReadOnly Property PurchaseOrderNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseOrderNumber
            End Get
        End Property
        
        Public ReadOnly Property AccountNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNumber
            End Get
        End Property
        
        Public ReadOnly Property CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerID
            End Get
        End Property
        
        Public ReadOnly Property ContactIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactID
            End Get
        End Property
        
        Public ReadOnly Property SalesPersonIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesPersonID
            End Get
        End Property
        
        Public ReadOnly Property TerritoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerritoryID
            End Get
        End Property
        
        Public ReadOnly Property BillToAddressIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillToAddressID
            End Get
        End Property
        
        Public ReadOnly Property ShipToAddressIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToAddressID
            End Get
        End Property
        
        Public ReadOnly Property ShipMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipMethodID
            End Get
        End Property
        
        Public ReadOnly Property CreditCardIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditCardID
            End Get
        End Property
        
        Public ReadOnly Property CreditCardApprovalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditCardApprovalCode
            End Get
        End Property
        
        Public ReadOnly Property CurrencyRateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyRateID
            End Get
        End Property
        
        Public ReadOnly Property SubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotal
            End Get
        End Property
        
        Public ReadOnly Property TaxAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAmt
            End Get
        End Property
        
        Public ReadOnly Property FreightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreight
            End Get
        End Property
        
        Public ReadOnly Property TotalDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDue
            End Get
        End Property
        
        Public ReadOnly Property CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment
            End Get
        End Property
        
        Public ReadOnly Property rowguidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrowguid
            End Get
        End Property
        
        Public ReadOnly Property ModifiedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedDate
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As SalesOrderHeaderRow
            Get
                Return CType(Me.Rows(index),SalesOrderHeaderRow)
            End Get
        End Property
        
        Public Event SalesOrderHeaderRowChanged As SalesOrderHeaderRowChangeEventHandler
        
        Public Event SalesOrderHeaderRowChanging As SalesOrderHeaderRowChangeEventHandler
        
        Public Event SalesOrderHeaderRowDeleted As SalesOrderHeaderRowChangeEventHandler
        
        Public Event SalesOrderHeaderRowDeleting As SalesOrderHeaderRowChangeEventHandler
        
        Public Overloads Sub AddSalesOrderHeaderRow(ByVal row As SalesOrderHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddSalesOrderHeaderRow(ByVal RevisionNumber As Byte, ByVal OrderDate As Date, ByVal DueDate As Date, ByVal ShipDate As Date, ByVal Status As Byte, ByVal OnlineOrderFlag As Boolean, ByVal SalesOrderNumber As String, ByVal PurchaseOrderNumber As String, ByVal AccountNumber As String, ByVal CustomerID As Integer, ByVal ContactID As Integer, ByVal SalesPersonID As Integer, ByVal TerritoryID As Integer, ByVal BillToAddressID As Integer, ByVal ShipToAddressID As Integer, ByVal ShipMethodID As Integer, ByVal CreditCardID As Integer, ByVal CreditCardApprovalCode As String, ByVal CurrencyRateID As Integer, ByVal SubTotal As Decimal, ByVal TaxAmt As Decimal, ByVal Freight As Decimal, ByVal TotalDue As Decimal, ByVal Comment As String, ByVal rowguid As System.Guid, ByVal ModifiedDate As Date) As SalesOrderHeaderRow
            Dim rowSalesOrderHeaderRow As SalesOrderHeaderRow = CType(Me.NewRow,SalesOrderHeaderRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RevisionNumber, OrderDate, DueDate, ShipDate, Status, OnlineOrderFlag, SalesOrderNumber, PurchaseOrderNumber, AccountNumber, CustomerID, ContactID, SalesPersonID, TerritoryID, BillToAddressID, ShipToAddressID, ShipMethodID, CreditCardID, CreditCardApprovalCode, CurrencyRateID, SubTotal, TaxAmt, Freight, TotalDue, Comment, rowguid, ModifiedDate}
            rowSalesOrderHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSalesOrderHeaderRow)
            Return rowSalesOrderHeaderRow
        End Function
        
        Public Function FindBySalesOrderID(ByVal SalesOrderID As Integer) As SalesOrderHeaderRow
            Return CType(Me.Rows.Find(New Object() {SalesOrderID}),SalesOrderHeaderRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SalesOrderHeaderDataTable = CType(MyBase.Clone,SalesOrderHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SalesOrderHeaderDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnSalesOrderID = MyBase.Columns("SalesOrderID")
            Me.columnRevisionNumber = MyBase.Columns("RevisionNumber")
            Me.columnOrderDate = MyBase.Columns("OrderDate")
            Me.columnDueDate = MyBase.Columns("DueDate")
            Me.columnShipDate = MyBase.Columns("ShipDate")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnOnlineOrderFlag = MyBase.Columns("OnlineOrderFlag")
            Me.columnSalesOrderNumber = MyBase.Columns("SalesOrderNumber")
            Me.columnPurchaseOrderNumber = MyBase.Columns("PurchaseOrderNumber")
            Me.columnAccountNumber = MyBase.Columns("AccountNumber")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnContactID = MyBase.Columns("ContactID")
            Me.columnSalesPersonID = MyBase.Columns("SalesPersonID")
            Me.columnTerritoryID = MyBase.Columns("TerritoryID")
            Me.columnBillToAddressID = MyBase.Columns("BillToAddressID")
            Me.columnShipToAddressID = MyBase.Columns("ShipToAddressID")
            Me.columnShipMethodID = MyBase.Columns("ShipMethodID")
            Me.columnCreditCardID = MyBase.Columns("CreditCardID")
            Me.columnCreditCardApprovalCode = MyBase.Columns("CreditCardApprovalCode")
            Me.columnCurrencyRateID = MyBase.Columns("CurrencyRateID")
            Me.columnSubTotal = MyBase.Columns("SubTotal")
            Me.columnTaxAmt = MyBase.Columns("TaxAmt")
            Me.columnFreight = MyBase.Columns("Freight")
            Me.columnTotalDue = MyBase.Columns("TotalDue")
            Me.columnComment = MyBase.Columns("Comment")
            Me.columnrowguid = MyBase.Columns("rowguid")
            Me.columnModifiedDate = MyBase.Columns("ModifiedDate")
        End Sub
        
        Private Sub InitClass()
            Me.columnSalesOrderID = New Global.System.Data.DataColumn("SalesOrderID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesOrderID)
            Me.columnRevisionNumber = New Global.System.Data.DataColumn("RevisionNumber", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevisionNumber)
            Me.columnOrderDate = New Global.System.Data.DataColumn("OrderDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderDate)
            Me.columnDueDate = New Global.System.Data.DataColumn("DueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDueDate)
            Me.columnShipDate = New Global.System.Data.DataColumn("ShipDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipDate)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnOnlineOrderFlag = New Global.System.Data.DataColumn("OnlineOrderFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnlineOrderFlag)
            Me.columnSalesOrderNumber = New Global.System.Data.DataColumn("SalesOrderNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesOrderNumber)
            Me.columnPurchaseOrderNumber = New Global.System.Data.DataColumn("PurchaseOrderNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseOrderNumber)
            Me.columnAccountNumber = New Global.System.Data.DataColumn("AccountNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNumber)
            Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
            Me.columnContactID = New Global.System.Data.DataColumn("ContactID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactID)
            Me.columnSalesPersonID = New Global.System.Data.DataColumn("SalesPersonID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesPersonID)
            Me.columnTerritoryID = New Global.System.Data.DataColumn("TerritoryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerritoryID)
            Me.columnBillToAddressID = New Global.System.Data.DataColumn("BillToAddressID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillToAddressID)
            Me.columnShipToAddressID = New Global.System.Data.DataColumn("ShipToAddressID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddressID)
            Me.columnShipMethodID = New Global.System.Data.DataColumn("ShipMethodID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipMethodID)
            Me.columnCreditCardID = New Global.System.Data.DataColumn("CreditCardID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditCardID)
            Me.columnCreditCardApprovalCode = New Global.System.Data.DataColumn("CreditCardApprovalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditCardApprovalCode)
            Me.columnCurrencyRateID = New Global.System.Data.DataColumn("CurrencyRateID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRateID)
            Me.columnSubTotal = New Global.System.Data.DataColumn("SubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotal)
            Me.columnTaxAmt = New Global.System.Data.DataColumn("TaxAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmt)
            Me.columnFreight = New Global.System.Data.DataColumn("Freight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreight)
            Me.columnTotalDue = New Global.System.Data.DataColumn("TotalDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDue)
            Me.columnComment = New Global.System.Data.DataColumn("Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment)
            Me.columnrowguid = New Global.System.Data.DataColumn("rowguid", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrowguid)
            Me.columnModifiedDate = New Global.System.Data.DataColumn("ModifiedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSalesOrderID}, true))
            Me.columnSalesOrderID.AutoIncrement = true
            Me.columnSalesOrderID.AllowDBNull = false
            Me.columnSalesOrderID.ReadOnly = true
            Me.columnSalesOrderID.Unique = true
            Me.columnRevisionNumber.AllowDBNull = false
            Me.columnOrderDate.AllowDBNull = false
            Me.columnDueDate.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            Me.columnOnlineOrderFlag.AllowDBNull = false
            Me.columnSalesOrderNumber.ReadOnly = true
            Me.columnSalesOrderNumber.MaxLength = 25
            Me.columnPurchaseOrderNumber.MaxLength = 25
            Me.columnAccountNumber.MaxLength = 15
            Me.columnCustomerID.AllowDBNull = false
            Me.columnContactID.AllowDBNull = false
            Me.columnBillToAddressID.AllowDBNull = false
            Me.columnShipToAddressID.AllowDBNull = false
            Me.columnShipMethodID.AllowDBNull = false
            Me.columnCreditCardApprovalCode.MaxLength = 15
            Me.columnSubTotal.AllowDBNull = false
            Me.columnTaxAmt.AllowDBNull = false
            Me.columnFreight.AllowDBNull = false
            Me.columnTotalDue.ReadOnly = true
            Me.columnComment.MaxLength = 128
            Me.columnrowguid.AllowDBNull = false
            Me.columnModifiedDate.AllowDBNull = false
        End Sub
        
        Public Function NewSalesOrderHeaderRow() As SalesOrderHeaderRow
            Return CType(Me.NewRow,SalesOrderHeaderRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SalesOrderHeaderRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AdventureWorksDataSet.SalesOrderHeaderRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SalesOrderHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent SalesOrderHeaderRowChanged(Me, New SalesOrderHeaderRowChangeEvent(CType(e.Row,SalesOrderHeaderRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SalesOrderHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent SalesOrderHeaderRowChanging(Me, New SalesOrderHeaderRowChangeEvent(CType(e.Row,SalesOrderHeaderRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SalesOrderHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent SalesOrderHeaderRowDeleted(Me, New SalesOrderHeaderRowChangeEvent(CType(e.Row,SalesOrderHeaderRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SalesOrderHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent SalesOrderHeaderRowDeleting(Me, New SalesOrderHeaderRowChangeEvent(CType(e.Row,SalesOrderHeaderRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveSalesOrderHeaderRow(ByVal row As SalesOrderHeaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As AdventureWorksDataSet = New AdventureWorksDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SalesOrderHeaderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SalesOrderDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableSalesOrderDetail As SalesOrderDetailDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSalesOrderDetail = CType(Me.Table,SalesOrderDetailDataTable)
        End Sub
        
        Public Property SalesOrderID() As Integer
            Get
                Return CType(Me(Me.tableSalesOrderDetail.SalesOrderIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSalesOrderDetail.SalesOrderIDColumn) = value
            End Set
        End Property
        
        Public Property LineNumber() As Byte
            Get
                Return CType(Me(Me.tableSalesOrderDetail.LineNumberColumn),Byte)
            End Get
            Set
                Me(Me.tableSalesOrderDetail.LineNumberColumn) = value
            End Set
        End Property
        
        Public Property CarrierTrackingNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesOrderDetail.CarrierTrackingNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("StrongTyping_CannotAccessDBNull for column CarrierTrackingNumber", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesOrderDetail.CarrierTrackingNumberColumn) = value
            End Set
        End Property
        
        Public Property OrderQty() As Short
            Get
                Return CType(Me(Me.tableSalesOrderDetail.OrderQtyColumn),Short)
            End Get
            Set
                Me(Me.tableSalesOrderDetail.OrderQtyColumn) = value
            End Set
        End Property
        
        Public Property ProductID() As Integer
            Get
                Return CType(Me(Me.tableSalesOrderDetail.ProductIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSalesOrderDetail.ProductIDColumn) = value
            End Set
        End Property
        
        Public Property SpecialOfferID() As Integer
            Get
                Return CType(Me(Me.tableSalesOrderDetail.SpecialOfferIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSalesOrderDetail.SpecialOfferIDColumn) = value
            End Set
        End Property
        
        Public Property UnitPrice() As Decimal
            Get
                Return CType(Me(Me.tableSalesOrderDetail.UnitPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableSalesOrderDetail.UnitPriceColumn) = value
            End Set
        End Property
        
        Public Property UnitPriceDiscount() As Decimal
            Get
                Return CType(Me(Me.tableSalesOrderDetail.UnitPriceDiscountColumn),Decimal)
            End Get
            Set
                Me(Me.tableSalesOrderDetail.UnitPriceDiscountColumn) = value
            End Set
        End Property
        
        Public Property LineTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesOrderDetail.LineTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("StrongTyping_CannotAccessDBNull for column LineTotal", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesOrderDetail.LineTotalColumn) = value
            End Set
        End Property
        
        Public Property rowguid() As System.Guid
            Get
                Return CType(Me(Me.tableSalesOrderDetail.rowguidColumn),System.Guid)
            End Get
            Set
                Me(Me.tableSalesOrderDetail.rowguidColumn) = value
            End Set
        End Property
        
        Public Property ModifiedDate() As Date
            Get
                Return CType(Me(Me.tableSalesOrderDetail.ModifiedDateColumn),Date)
            End Get
            Set
                Me(Me.tableSalesOrderDetail.ModifiedDateColumn) = value
            End Set
        End Property
        
        Public Property SalesOrderHeaderRow() As SalesOrderHeaderRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SalesOrderDetail_SalesOrderHeader_SalesOrderID")),SalesOrderHeaderRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SalesOrderDetail_SalesOrderHeader_SalesOrderID"))
            End Set
        End Property
        
        Public Function IsCarrierTrackingNumberNull() As Boolean
            Return Me.IsNull(Me.tableSalesOrderDetail.CarrierTrackingNumberColumn)
        End Function
        
        Public Sub SetCarrierTrackingNumberNull()
            Me(Me.tableSalesOrderDetail.CarrierTrackingNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLineTotalNull() As Boolean
            Return Me.IsNull(Me.tableSalesOrderDetail.LineTotalColumn)
        End Function
        
        Public Sub SetLineTotalNull()
            Me(Me.tableSalesOrderDetail.LineTotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SalesOrderHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableSalesOrderHeader As SalesOrderHeaderDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSalesOrderHeader = CType(Me.Table,SalesOrderHeaderDataTable)
        End Sub
        
        Public Property SalesOrderID() As Integer
            Get
                Return CType(Me(Me.tableSalesOrderHeader.SalesOrderIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.SalesOrderIDColumn) = value
            End Set
        End Property
        
        Public Property RevisionNumber() As Byte
            Get
                Return CType(Me(Me.tableSalesOrderHeader.RevisionNumberColumn),Byte)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.RevisionNumberColumn) = value
            End Set
        End Property
        
        Public Property OrderDate() As Date
            Get
                Return CType(Me(Me.tableSalesOrderHeader.OrderDateColumn),Date)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.OrderDateColumn) = value
            End Set
        End Property
        
        Public Property DueDate() As Date
            Get
                Return CType(Me(Me.tableSalesOrderHeader.DueDateColumn),Date)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.DueDateColumn) = value
            End Set
        End Property
        
        Public Property ShipDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalesOrderHeader.ShipDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("StrongTyping_CannotAccessDBNull for column ShipDate", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesOrderHeader.ShipDateColumn) = value
            End Set
        End Property
        
        Public Property Status() As Byte
            Get
                Return CType(Me(Me.tableSalesOrderHeader.StatusColumn),Byte)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.StatusColumn) = value
            End Set
        End Property
        
        Public Property OnlineOrderFlag() As Boolean
            Get
                Return CType(Me(Me.tableSalesOrderHeader.OnlineOrderFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.OnlineOrderFlagColumn) = value
            End Set
        End Property
        
        Public Property SalesOrderNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesOrderHeader.SalesOrderNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("StrongTyping_CannotAccessDBNull for column SalesOrderNumber", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesOrderHeader.SalesOrderNumberColumn) = value
            End Set
        End Property
        
        Public Property PurchaseOrderNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesOrderHeader.PurchaseOrderNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("StrongTyping_CannotAccessDBNull for column PurchaseOrderNumber", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesOrderHeader.PurchaseOrderNumberColumn) = value
            End Set
        End Property
        
        Public Property AccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesOrderHeader.AccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("StrongTyping_CannotAccessDBNull for column AccountNumber", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesOrderHeader.AccountNumberColumn) = value
            End Set
        End Property
        
        Public Property CustomerID() As Integer
            Get
                Return CType(Me(Me.tableSalesOrderHeader.CustomerIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.CustomerIDColumn) = value
            End Set
        End Property
        
        Public Property ContactID() As Integer
            Get
                Return CType(Me(Me.tableSalesOrderHeader.ContactIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.ContactIDColumn) = value
            End Set
        End Property
        
        Public Property SalesPersonID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesOrderHeader.SalesPersonIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("StrongTyping_CannotAccessDBNull for column SalesPersonID", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesOrderHeader.SalesPersonIDColumn) = value
            End Set
        End Property
        
        Public Property TerritoryID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesOrderHeader.TerritoryIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("StrongTyping_CannotAccessDBNull for column TerritoryID", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesOrderHeader.TerritoryIDColumn) = value
            End Set
        End Property
        
        Public Property BillToAddressID() As Integer
            Get
                Return CType(Me(Me.tableSalesOrderHeader.BillToAddressIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.BillToAddressIDColumn) = value
            End Set
        End Property
        
        Public Property ShipToAddressID() As Integer
            Get
                Return CType(Me(Me.tableSalesOrderHeader.ShipToAddressIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.ShipToAddressIDColumn) = value
            End Set
        End Property
        
        Public Property ShipMethodID() As Integer
            Get
                Return CType(Me(Me.tableSalesOrderHeader.ShipMethodIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.ShipMethodIDColumn) = value
            End Set
        End Property
        
        Public Property CreditCardID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesOrderHeader.CreditCardIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("StrongTyping_CannotAccessDBNull for column CreditCardID", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesOrderHeader.CreditCardIDColumn) = value
            End Set
        End Property
        
        Public Property CreditCardApprovalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesOrderHeader.CreditCardApprovalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("StrongTyping_CannotAccessDBNull for column CreditCardApprovalCode", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesOrderHeader.CreditCardApprovalCodeColumn) = value
            End Set
        End Property
        
        Public Property CurrencyRateID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesOrderHeader.CurrencyRateIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("StrongTyping_CannotAccessDBNull for column CurrencyRateID", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesOrderHeader.CurrencyRateIDColumn) = value
            End Set
        End Property
        
        Public Property SubTotal() As Decimal
            Get
                Return CType(Me(Me.tableSalesOrderHeader.SubTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.SubTotalColumn) = value
            End Set
        End Property
        
        Public Property TaxAmt() As Decimal
            Get
                Return CType(Me(Me.tableSalesOrderHeader.TaxAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.TaxAmtColumn) = value
            End Set
        End Property
        
        Public Property Freight() As Decimal
            Get
                Return CType(Me(Me.tableSalesOrderHeader.FreightColumn),Decimal)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.FreightColumn) = value
            End Set
        End Property
        
        Public Property TotalDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesOrderHeader.TotalDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("StrongTyping_CannotAccessDBNull for column TotalDue", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesOrderHeader.TotalDueColumn) = value
            End Set
        End Property
        
        Public Property Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesOrderHeader.CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("StrongTyping_CannotAccessDBNull for column Comment", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesOrderHeader.CommentColumn) = value
            End Set
        End Property
        
        Public Property rowguid() As System.Guid
            Get
                Return CType(Me(Me.tableSalesOrderHeader.rowguidColumn),System.Guid)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.rowguidColumn) = value
            End Set
        End Property
        
        Public Property ModifiedDate() As Date
            Get
                Return CType(Me(Me.tableSalesOrderHeader.ModifiedDateColumn),Date)
            End Get
            Set
                Me(Me.tableSalesOrderHeader.ModifiedDateColumn) = value
            End Set
        End Property
        
        Public Function IsShipDateNull() As Boolean
            Return Me.IsNull(Me.tableSalesOrderHeader.ShipDateColumn)
        End Function
        
        Public Sub SetShipDateNull()
            Me(Me.tableSalesOrderHeader.ShipDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSalesOrderNumberNull() As Boolean
            Return Me.IsNull(Me.tableSalesOrderHeader.SalesOrderNumberColumn)
        End Function
        
        Public Sub SetSalesOrderNumberNull()
            Me(Me.tableSalesOrderHeader.SalesOrderNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPurchaseOrderNumberNull() As Boolean
            Return Me.IsNull(Me.tableSalesOrderHeader.PurchaseOrderNumberColumn)
        End Function
        
        Public Sub SetPurchaseOrderNumberNull()
            Me(Me.tableSalesOrderHeader.PurchaseOrderNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAccountNumberNull() As Boolean
            Return Me.IsNull(Me.tableSalesOrderHeader.AccountNumberColumn)
        End Function
        
        Public Sub SetAccountNumberNull()
            Me(Me.tableSalesOrderHeader.AccountNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSalesPersonIDNull() As Boolean
            Return Me.IsNull(Me.tableSalesOrderHeader.SalesPersonIDColumn)
        End Function
        
        Public Sub SetSalesPersonIDNull()
            Me(Me.tableSalesOrderHeader.SalesPersonIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTerritoryIDNull() As Boolean
            Return Me.IsNull(Me.tableSalesOrderHeader.TerritoryIDColumn)
        End Function
        
        Public Sub SetTerritoryIDNull()
            Me(Me.tableSalesOrderHeader.TerritoryIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCreditCardIDNull() As Boolean
            Return Me.IsNull(Me.tableSalesOrderHeader.CreditCardIDColumn)
        End Function
        
        Public Sub SetCreditCardIDNull()
            Me(Me.tableSalesOrderHeader.CreditCardIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCreditCardApprovalCodeNull() As Boolean
            Return Me.IsNull(Me.tableSalesOrderHeader.CreditCardApprovalCodeColumn)
        End Function
        
        Public Sub SetCreditCardApprovalCodeNull()
            Me(Me.tableSalesOrderHeader.CreditCardApprovalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCurrencyRateIDNull() As Boolean
            Return Me.IsNull(Me.tableSalesOrderHeader.CurrencyRateIDColumn)
        End Function
        
        Public Sub SetCurrencyRateIDNull()
            Me(Me.tableSalesOrderHeader.CurrencyRateIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTotalDueNull() As Boolean
            Return Me.IsNull(Me.tableSalesOrderHeader.TotalDueColumn)
        End Function
        
        Public Sub SetTotalDueNull()
            Me(Me.tableSalesOrderHeader.TotalDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsCommentNull() As Boolean
            Return Me.IsNull(Me.tableSalesOrderHeader.CommentColumn)
        End Function
        
        Public Sub SetCommentNull()
            Me(Me.tableSalesOrderHeader.CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function GetSalesOrderDetailRows() As SalesOrderDetailRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_SalesOrderDetail_SalesOrderHeader_SalesOrderID")),SalesOrderDetailRow())
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class SalesOrderDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SalesOrderDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As SalesOrderDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As SalesOrderDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class SalesOrderHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SalesOrderHeaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As SalesOrderHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As SalesOrderHeaderRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
