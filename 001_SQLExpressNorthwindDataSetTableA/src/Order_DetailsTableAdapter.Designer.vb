Option Strict Off
Option Explicit On


'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")>  _
Public Class Order_DetailsTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    Private m_DeleteCommand As Global.System.Data.SqlClient.SqlCommand
    
    Private m_InsertCommand As Global.System.Data.SqlClient.SqlCommand
    
    Private WithEvents m_adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    Private m_connection As Global.System.Data.SqlClient.SqlConnection
    
    Private m_commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    Private m_clearBeforeFill As Boolean
    
    Public Sub New()
        MyBase.New
        Me.m_clearBeforeFill = true
    End Sub
    
    Private ReadOnly Property DeleteCommand() As Global.System.Data.SqlClient.SqlCommand
        Get
            If (Me.m_DeleteCommand Is Nothing) Then
                Me.InitDeleteCommand
            End If
            Return Me.m_DeleteCommand
        End Get
    End Property
    
    Private ReadOnly Property InsertCommand() As Global.System.Data.SqlClient.SqlCommand
        Get
            If (Me.m_InsertCommand Is Nothing) Then
                Me.InitInsertCommand
            End If
            Return Me.m_InsertCommand
        End Get
    End Property
    
    Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            If (Me.m_adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me.m_adapter
        End Get
    End Property
    
    Protected ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            If (Me.m_connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me.m_connection
        End Get
    End Property
    
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (Me.m_commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me.m_commandCollection
        End Get
    End Property
    
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me.m_clearBeforeFill
        End Get
        Set
            Me.m_clearBeforeFill = value
        End Set
    End Property
    
    Private Sub InitDeleteCommand()
        Me.m_DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me.m_DeleteCommand.Connection = Me.Connection
        Me.m_DeleteCommand.CommandText = "DELETE FROM [dbo].[Order Details] WHERE (([OrderID] = @Original_OrderID) AND (["& _ 
            "ProductID] = @Original_ProductID))"
        Me.m_DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me.m_DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me.m_DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
    End Sub
    
    Private Sub InitInsertCommand()
        Me.m_InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me.m_InsertCommand.Connection = Me.Connection
        Me.m_InsertCommand.CommandText = "INSERT INTO [dbo].[Order Details] ([OrderID], [ProductID], [UnitPrice], [Quantit"& _ 
            "y], [Discount]) VALUES (@OrderID, @ProductID, @UnitPrice, @Quantity, @Discount)"& _ 
            ""
        Me.m_InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Quantity", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Quantity", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Discount", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Discount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    Private Sub InitAdapter()
        Me.m_adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "Order Details"
        tableMapping.ColumnMappings.Add("OrderID", "OrderID")
        tableMapping.ColumnMappings.Add("ProductID", "ProductID")
        tableMapping.ColumnMappings.Add("UnitPrice", "UnitPrice")
        tableMapping.ColumnMappings.Add("Quantity", "Quantity")
        tableMapping.ColumnMappings.Add("Discount", "Discount")
        Me.m_adapter.TableMappings.Add(tableMapping)
        Me.m_adapter.SelectCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me.m_adapter.SelectCommand.Connection = Me.Connection
        Me.m_adapter.SelectCommand.CommandText = "SELECT OrderID, ProductID, UnitPrice, Quantity, Discount FROM dbo.[Order Details"& _ 
            "]"
        Me.m_adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
        Me.m_adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me.m_adapter.DeleteCommand.Connection = Me.Connection
        Me.m_adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Order Details] WHERE (([OrderID] = @Original_OrderID) AND (["& _ 
            "ProductID] = @Original_ProductID) AND ([UnitPrice] = @Original_UnitPrice) AND (["& _ 
            "Quantity] = @Original_Quantity) AND ([Discount] = @Original_Discount))"
        Me.m_adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnitPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Quantity", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Quantity", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Discount", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Discount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me.m_adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me.m_adapter.InsertCommand.Connection = Me.Connection
        Me.m_adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Order Details] ([OrderID], [ProductID], [UnitPrice], [Quantit"& _ 
            "y], [Discount]) VALUES (@OrderID, @ProductID, @UnitPrice, @Quantity, @Discount)"& _ 
            ""
        Me.m_adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Quantity", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Quantity", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Discount", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Discount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    Private Sub InitConnection()
        Me.m_connection = New Global.System.Data.SqlClient.SqlConnection()
        Me.m_connection.ConnectionString = My.MySettings.Default.northwndConnectionString
    End Sub
    
    Private Sub InitCommandCollection()
        Me.m_commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me.m_commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me.m_commandCollection(0).Connection = Me.Connection
        Me.m_commandCollection(0).CommandText = "SELECT OrderID, ProductID, UnitPrice, Quantity, Discount FROM dbo.[Order Details"& _ 
            "]"
        Me.m_commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As NorthwindDataSet.Order_DetailsDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.m_clearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Overridable Function GetData() As NorthwindDataSet.Order_DetailsDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As NorthwindDataSet.Order_DetailsDataTable = New NorthwindDataSet.Order_DetailsDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    Public Overloads Overridable Function Update(ByVal dataTable As NorthwindDataSet.Order_DetailsDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    Public Overloads Overridable Function Update(ByVal dataSet As NorthwindDataSet) As Integer
        Return Me.Adapter.Update(dataSet, "Order Details")
    End Function
    
    Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Overridable Function Delete(ByVal Original_OrderID As Integer, ByVal Original_ProductID As Integer) As Integer
        Me.DeleteCommand.Parameters(0).Value = CType(Original_OrderID,Integer)
        Me.DeleteCommand.Parameters(1).Value = CType(Original_ProductID,Integer)
        Me.DeleteCommand.Connection.Open
        Try 
            Dim returnValue As Integer = Me.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            Me.DeleteCommand.Connection.Close
        End Try
    End Function
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Overridable Function Insert(ByVal OrderID As Integer, ByVal ProductID As Integer, ByVal UnitPrice As Decimal, ByVal Quantity As Short, ByVal Discount As Single) As Integer
        Me.InsertCommand.Parameters(0).Value = CType(OrderID,Integer)
        Me.InsertCommand.Parameters(1).Value = CType(ProductID,Integer)
        Me.InsertCommand.Parameters(2).Value = CType(UnitPrice,Decimal)
        Me.InsertCommand.Parameters(3).Value = CType(Quantity,Short)
        Me.InsertCommand.Parameters(4).Value = CType(Discount,Single)
        Me.InsertCommand.Connection.Open
        Try 
            Dim returnValue As Integer = Me.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            Me.InsertCommand.Connection.Close
        End Try
    End Function
End Class
