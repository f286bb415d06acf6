Namespace AdventureWorksDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class SalesOrderDetailTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private m_DeleteCommand As Global.System.Data.SqlClient.SqlCommand
        
        Private m_InsertCommand As Global.System.Data.SqlClient.SqlCommand
        
        Private m_UpdateCommand As Global.System.Data.SqlClient.SqlCommand
        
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
        
        Private ReadOnly Property UpdateCommand() As Global.System.Data.SqlClient.SqlCommand
            Get
                If (Me.m_UpdateCommand Is Nothing) Then
                    Me.InitUpdateCommand
                End If
                Return Me.m_UpdateCommand
            End Get
        End Property
        
        '''<summary>
        '''The adapter used to execute SELECT SQL commands.
        '''</summary>
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me.m_adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me.m_adapter
            End Get
        End Property
        
        '''<summary>
        '''The connection used by the DataAdapter.
        '''</summary>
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
            Me.m_DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me.m_DeleteCommand.Connection = Me.Connection
            Me.m_DeleteCommand.CommandText = "DELETE FROM [Sales].[SalesOrderDetail] WHERE (([SalesOrderID] = @Original_SalesOr"& _ 
                "derID) AND ([LineNumber] = @Original_LineNumber))"
            Me.m_DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me.m_DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SalesOrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineNumber", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitInsertCommand()
            Me.m_InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me.m_InsertCommand.Connection = Me.Connection
            Me.m_InsertCommand.CommandText = "INSERT INTO [Sales].[SalesOrderDetail] ([SalesOrderID], [LineNumber], [CarrierTra"& _ 
                "ckingNumber], [OrderQty], [ProductID], [SpecialOfferID], [UnitPrice], [UnitPrice"& _ 
                "Discount], [LineTotal], [rowguid], [ModifiedDate]) VALUES (@SalesOrderID, @LineN"& _ 
                "umber, @CarrierTrackingNumber, @OrderQty, @ProductID, @SpecialOfferID, @UnitPric"& _ 
                "e, @UnitPriceDiscount, @LineTotal, @rowguid, @ModifiedDate)"
            Me.m_InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesOrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineNumber", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarrierTrackingNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderQty", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SpecialOfferID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SpecialOfferID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPriceDiscount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPriceDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineTotal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 38, 6, "LineTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitUpdateCommand()
            Me.m_UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me.m_UpdateCommand.Connection = Me.Connection
            Me.m_UpdateCommand.CommandText = "UPDATE [Sales].[SalesOrderDetail] SET [SalesOrderID] = @SalesOrderID, [LineNumber"& _ 
                "] = @LineNumber, [CarrierTrackingNumber] = @CarrierTrackingNumber, [OrderQty] = "& _ 
                "@OrderQty, [ProductID] = @ProductID, [SpecialOfferID] = @SpecialOfferID, [UnitPr"& _ 
                "ice] = @UnitPrice, [UnitPriceDiscount] = @UnitPriceDiscount, [LineTotal] = @Line"& _ 
                "Total, [rowguid] = @rowguid, [ModifiedDate] = @ModifiedDate WHERE (([SalesOrderI"& _ 
                "D] = @Original_SalesOrderID) AND ([LineNumber] = @Original_LineNumber))"
            Me.m_UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesOrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineNumber", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarrierTrackingNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderQty", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SpecialOfferID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SpecialOfferID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPriceDiscount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPriceDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineTotal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 38, 6, "LineTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SalesOrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineNumber", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitAdapter()
            Me.m_adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "SalesOrderDetail"
            tableMapping.ColumnMappings.Add("SalesOrderID", "SalesOrderID")
            tableMapping.ColumnMappings.Add("LineNumber", "LineNumber")
            tableMapping.ColumnMappings.Add("CarrierTrackingNumber", "CarrierTrackingNumber")
            tableMapping.ColumnMappings.Add("OrderQty", "OrderQty")
            tableMapping.ColumnMappings.Add("ProductID", "ProductID")
            tableMapping.ColumnMappings.Add("SpecialOfferID", "SpecialOfferID")
            tableMapping.ColumnMappings.Add("UnitPrice", "UnitPrice")
            tableMapping.ColumnMappings.Add("UnitPriceDiscount", "UnitPriceDiscount")
            tableMapping.ColumnMappings.Add("LineTotal", "LineTotal")
            tableMapping.ColumnMappings.Add("rowguid", "rowguid")
            tableMapping.ColumnMappings.Add("ModifiedDate", "ModifiedDate")
            Me.m_adapter.TableMappings.Add(tableMapping)
            Me.m_adapter.SelectCommand = New Global.System.Data.SqlClient.SqlCommand
            Me.m_adapter.SelectCommand.Connection = Me.Connection
            Me.m_adapter.SelectCommand.CommandText = "SELECT SalesOrderID, LineNumber, CarrierTrackingNumber, OrderQty, ProductID, Spec"& _ 
                "ialOfferID, UnitPrice, UnitPriceDiscount, LineTotal, rowguid, ModifiedDate FROM "& _ 
                "Sales.SalesOrderDetail"
            Me.m_adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me.m_adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me.m_adapter.DeleteCommand.Connection = Me.Connection
            Me.m_adapter.DeleteCommand.CommandText = "DELETE FROM [Sales].[SalesOrderDetail] WHERE (([SalesOrderID] = @Original_SalesOr"& _ 
                "derID) AND ([LineNumber] = @Original_LineNumber) AND ((@IsNull_CarrierTrackingNu"& _ 
                "mber = 1 AND [CarrierTrackingNumber] IS NULL) OR ([CarrierTrackingNumber] = @Ori"& _ 
                "ginal_CarrierTrackingNumber)) AND ([OrderQty] = @Original_OrderQty) AND ([Produc"& _ 
                "tID] = @Original_ProductID) AND ([SpecialOfferID] = @Original_SpecialOfferID) AN"& _ 
                "D ([UnitPrice] = @Original_UnitPrice) AND ([UnitPriceDiscount] = @Original_UnitP"& _ 
                "riceDiscount) AND ((@IsNull_LineTotal = 1 AND [LineTotal] IS NULL) OR ([LineTota"& _ 
                "l] = @Original_LineTotal)) AND ([rowguid] = @Original_rowguid) AND ([ModifiedDate"& _ 
                "] = @Original_ModifiedDate))"
            Me.m_adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SalesOrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineNumber", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CarrierTrackingNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CarrierTrackingNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderQty", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderQty", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SpecialOfferID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SpecialOfferID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnitPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnitPriceDiscount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPriceDiscount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LineTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineTotal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 38, 6, "LineTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me.m_adapter.InsertCommand.Connection = Me.Connection
            Me.m_adapter.InsertCommand.CommandText = "INSERT INTO [Sales].[SalesOrderDetail] ([SalesOrderID], [LineNumber], [CarrierTra"& _ 
                "ckingNumber], [OrderQty], [ProductID], [SpecialOfferID], [UnitPrice], [UnitPrice"& _ 
                "Discount], [LineTotal], [rowguid], [ModifiedDate]) VALUES (@SalesOrderID, @LineNumber, @Carri"& _ 
                "erTrackingNumber, @OrderQty, @ProductID, @SpecialOfferID, @UnitPrice, @UnitPrice"& _ 
                "Discount, @LineTotal, @rowguid, @ModifiedDate)"
            Me.m_adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesOrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineNumber", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarrierTrackingNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderQty", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SpecialOfferID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SpecialOfferID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPriceDiscount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPriceDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineTotal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 38, 6, "LineTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me.m_adapter.UpdateCommand.Connection = Me.Connection
            Me.m_adapter.UpdateCommand.CommandText = "UPDATE [Sales].[SalesOrderDetail] SET [SalesOrderID] = @SalesOrderID, [LineNumber"& _ 
                "] = @LineNumber, [CarrierTrackingNumber] = @CarrierTrackingNumber, [OrderQty] = "& _ 
                "@OrderQty, [ProductID] = @ProductID, [SpecialOfferID] = @SpecialOfferID, [UnitPr"& _ 
                "ice] = @UnitPrice, [UnitPriceDiscount] = @UnitPriceDiscount, [LineTotal] = @LineTotal, [rowguid] = @rowgui"& _ 
                "d, [ModifiedDate] = @ModifiedDate WHERE (([SalesOrderID] = @Original_SalesOrderI"& _ 
                "D) AND ([LineNumber] = @Original_LineNumber) AND ((@IsNull_CarrierTrackingNumber"& _ 
                " = 1 AND [CarrierTrackingNumber] IS NULL) OR ([CarrierTrackingNumber] = @Origina"& _ 
                "l_CarrierTrackingNumber)) AND ([OrderQty] = @Original_OrderQty) AND ([ProductID]"& _ 
                " = @Original_ProductID) AND ([SpecialOfferID] = @Original_SpecialOfferID) AND (["& _ 
                "UnitPrice] = @Original_UnitPrice) AND ([UnitPriceDiscount] = @Original_UnitPrice"& _ 
                "Discount) AND ((@IsNull_LineTotal = 1 AND [LineTotal] IS NULL) OR ([LineTotal] ="& _ 
                " @Original_LineTotal)) AND ([rowguid] = @Original_rowguid) AND ([ModifiedDate] ="& _ 
                " @Original_ModifiedDate))"
            Me.m_adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesOrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineNumber", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarrierTrackingNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderQty", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SpecialOfferID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SpecialOfferID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPriceDiscount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPriceDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineTotal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 38, 6, "LineTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SalesOrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineNumber", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CarrierTrackingNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CarrierTrackingNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderQty", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderQty", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SpecialOfferID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SpecialOfferID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnitPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnitPriceDiscount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPriceDiscount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LineTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineTotal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 38, 6, "LineTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitConnection()
            Me.m_connection = New Global.System.Data.SqlClient.SqlConnection
            Me.m_connection.ConnectionString = Global.AWOrdersAndDetails.My.MySettings.Default.AdventureWorksConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me.m_commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me.m_commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me.m_commandCollection(0).Connection = Me.Connection
            Me.m_commandCollection(0).CommandText = "SELECT SalesOrderID, LineNumber, CarrierTrackingNumber, OrderQty, ProductID, Spec"& _ 
                "ialOfferID, UnitPrice, UnitPriceDiscount, LineTotal, rowguid, ModifiedDate FROM "& _ 
                "Sales.SalesOrderDetail"
            Me.m_commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me.m_commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me.m_commandCollection(1).Connection = Me.Connection
            Me.m_commandCollection(1).CommandText = "SELECT SalesOrderID, LineNumber, CarrierTrackingNumber, OrderQty, ProductID, Spec"& _ 
                "ialOfferID, UnitPrice, UnitPriceDiscount, LineTotal, rowguid, ModifiedDate FROM "& _ 
                "Sales.SalesOrderDetail WHERE Sales.SalesOrderDetail.SalesOrderID IN (SELECT TOP "& _ 
                "1000 SalesOrderID FROM Sales.SalesOrderHeader ORDER BY Sales.SalesOrderHeader.Sa"& _ 
                "lesOrderID DESC)"
            Me.m_commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AdventureWorksDataSet.SalesOrderDetailDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.m_clearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AdventureWorksDataSet.SalesOrderDetailDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AdventureWorksDataSet.SalesOrderDetailDataTable = New AdventureWorksDataSet.SalesOrderDetailDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillTop1000Details(ByVal dataTable As AdventureWorksDataSet.SalesOrderDetailDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.m_clearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As AdventureWorksDataSet.SalesOrderDetailDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataSet As AdventureWorksDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "SalesOrderDetail")
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_SalesOrderID As Integer, ByVal Original_LineNumber As Byte) As Integer
            Me.DeleteCommand.Parameters(0).Value = CType(Original_SalesOrderID,Integer)
            Me.DeleteCommand.Parameters(1).Value = CType(Original_LineNumber,Byte)
            Me.DeleteCommand.Connection.Open
            Try 
                Return Me.DeleteCommand.ExecuteNonQuery
            Finally
                Me.DeleteCommand.Connection.Close
            End Try
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal SalesOrderID As Integer, ByVal LineNumber As Byte, ByVal CarrierTrackingNumber As String, ByVal OrderQty As Short, ByVal ProductID As Integer, ByVal SpecialOfferID As Integer, ByVal UnitPrice As Decimal, ByVal UnitPriceDiscount As Decimal, ByVal LineTotal As Global.System.Nullable(Of Decimal), ByVal rowguid As System.Guid, ByVal ModifiedDate As Date) As Integer
            Me.InsertCommand.Parameters(0).Value = CType(SalesOrderID,Integer)
            Me.InsertCommand.Parameters(1).Value = CType(LineNumber,Byte)
            If (CarrierTrackingNumber Is Nothing) Then
                Me.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.InsertCommand.Parameters(2).Value = CType(CarrierTrackingNumber,String)
            End If
            Me.InsertCommand.Parameters(3).Value = CType(OrderQty,Short)
            Me.InsertCommand.Parameters(4).Value = CType(ProductID,Integer)
            Me.InsertCommand.Parameters(5).Value = CType(SpecialOfferID,Integer)
            Me.InsertCommand.Parameters(6).Value = CType(UnitPrice,Decimal)
            Me.InsertCommand.Parameters(7).Value = CType(UnitPriceDiscount,Decimal)
            If (LineTotal.HasValue = true) Then
                Me.InsertCommand.Parameters(8).Value = CType(LineTotal.Value,Decimal)
            Else
                Me.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.InsertCommand.Parameters(9).Value = CType(rowguid,System.Guid)
            Me.InsertCommand.Parameters(10).Value = CType(ModifiedDate,Date)
            Me.InsertCommand.Connection.Open
            Try 
                Return Me.InsertCommand.ExecuteNonQuery
            Finally
                Me.InsertCommand.Connection.Close
            End Try
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal SalesOrderID As Integer, ByVal LineNumber As Byte, ByVal CarrierTrackingNumber As String, ByVal OrderQty As Short, ByVal ProductID As Integer, ByVal SpecialOfferID As Integer, ByVal UnitPrice As Decimal, ByVal UnitPriceDiscount As Decimal, ByVal LineTotal As Global.System.Nullable(Of Decimal), ByVal rowguid As System.Guid, ByVal ModifiedDate As Date, ByVal Original_SalesOrderID As Integer, ByVal Original_LineNumber As Byte) As Integer
            Me.UpdateCommand.Parameters(0).Value = CType(SalesOrderID,Integer)
            Me.UpdateCommand.Parameters(1).Value = CType(LineNumber,Byte)
            If (CarrierTrackingNumber Is Nothing) Then
                Me.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.UpdateCommand.Parameters(2).Value = CType(CarrierTrackingNumber,String)
            End If
            Me.UpdateCommand.Parameters(3).Value = CType(OrderQty,Short)
            Me.UpdateCommand.Parameters(4).Value = CType(ProductID,Integer)
            Me.UpdateCommand.Parameters(5).Value = CType(SpecialOfferID,Integer)
            Me.UpdateCommand.Parameters(6).Value = CType(UnitPrice,Decimal)
            Me.UpdateCommand.Parameters(7).Value = CType(UnitPriceDiscount,Decimal)
            If (LineTotal.HasValue = true) Then
                Me.UpdateCommand.Parameters(8).Value = CType(LineTotal.Value,Decimal)
            Else
                Me.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.UpdateCommand.Parameters(9).Value = CType(rowguid,System.Guid)
            Me.UpdateCommand.Parameters(10).Value = CType(ModifiedDate,Date)
            Me.UpdateCommand.Parameters(11).Value = CType(Original_SalesOrderID,Integer)
            Me.UpdateCommand.Parameters(12).Value = CType(Original_LineNumber,Byte)
            Me.UpdateCommand.Connection.Open
            Try 
                Return Me.UpdateCommand.ExecuteNonQuery
            Finally
                Me.UpdateCommand.Connection.Close
            End Try
        End Function
    End Class
    
End Namespace
