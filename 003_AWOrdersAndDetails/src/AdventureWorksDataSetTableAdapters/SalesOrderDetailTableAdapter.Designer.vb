Option Strict Off
Option Explicit On

Namespace AdventureWorksDataSetTableAdapters
    
    <System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class SalesOrderDetailTableAdapter
        Inherits System.ComponentModel.Component
        
        Private m_DeleteCommand As System.Data.SqlClient.SqlCommand
        
        Private m_InsertCommand As System.Data.SqlClient.SqlCommand
        
        Private m_UpdateCommand As System.Data.SqlClient.SqlCommand
        
        Private WithEvents m_adapter As System.Data.SqlClient.SqlDataAdapter
        
        Private m_connection As System.Data.SqlClient.SqlConnection
        
        Private m_commandCollection() As System.Data.SqlClient.SqlCommand
        
        Private m_clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.m_clearBeforeFill = true
        End Sub
        
        Private ReadOnly Property DeleteCommand() As System.Data.SqlClient.SqlCommand
            Get
                If (Me.m_DeleteCommand Is Nothing) Then
                    Me.InitDeleteCommand
                End If
                Return Me.m_DeleteCommand
            End Get
        End Property
        
        Private ReadOnly Property InsertCommand() As System.Data.SqlClient.SqlCommand
            Get
                If (Me.m_InsertCommand Is Nothing) Then
                    Me.InitInsertCommand
                End If
                Return Me.m_InsertCommand
            End Get
        End Property
        
        Private ReadOnly Property UpdateCommand() As System.Data.SqlClient.SqlCommand
            Get
                If (Me.m_UpdateCommand Is Nothing) Then
                    Me.InitUpdateCommand
                End If
                Return Me.m_UpdateCommand
            End Get
        End Property
        
        Private ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me.m_adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me.m_adapter
            End Get
        End Property
        
        Protected ReadOnly Property Connection() As System.Data.SqlClient.SqlConnection
            Get
                If (Me.m_connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me.m_connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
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
            Me.m_DeleteCommand = New System.Data.SqlClient.SqlCommand
            Me.m_DeleteCommand.Connection = Me.Connection
            Me.m_DeleteCommand.CommandText = "DELETE FROM [Sales].[SalesOrderDetail] WHERE (([SalesOrderID] = @Original_SalesO"& _ 
                "rderID) AND ([LineNumber] = @Original_LineNumber))"
            Me.m_DeleteCommand.CommandType = System.Data.CommandType.Text
            Me.m_DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SalesOrderID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LineNumber", System.Data.SqlDbType.TinyInt, 0, System.Data.ParameterDirection.Input, 0, 0, "LineNumber", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitInsertCommand()
            Me.m_InsertCommand = New System.Data.SqlClient.SqlCommand
            Me.m_InsertCommand.Connection = Me.Connection
            Me.m_InsertCommand.CommandText = "INSERT INTO [Sales].[SalesOrderDetail] ([SalesOrderID], [LineNumber], [CarrierTr"& _ 
                "ackingNumber], [OrderQty], [ProductID], [SpecialOfferID], [UnitPrice], [UnitPric"& _ 
                "eDiscount], [LineTotal], [rowguid], [ModifiedDate]) VALUES (@SalesOrderID, @Line"& _ 
                "Number, @CarrierTrackingNumber, @OrderQty, @ProductID, @SpecialOfferID, @UnitPri"& _ 
                "ce, @UnitPriceDiscount, @LineTotal, @rowguid, @ModifiedDate)"
            Me.m_InsertCommand.CommandType = System.Data.CommandType.Text
            Me.m_InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SalesOrderID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LineNumber", System.Data.SqlDbType.TinyInt, 0, System.Data.ParameterDirection.Input, 0, 0, "LineNumber", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CarrierTrackingNumber", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OrderQty", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "OrderQty", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProductID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ProductID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SpecialOfferID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SpecialOfferID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UnitPrice", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UnitPriceDiscount", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "UnitPriceDiscount", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LineTotal", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 38, 6, "LineTotal", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@rowguid", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "rowguid", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ModifiedDate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitUpdateCommand()
            Me.m_UpdateCommand = New System.Data.SqlClient.SqlCommand
            Me.m_UpdateCommand.Connection = Me.Connection
            Me.m_UpdateCommand.CommandText = "UPDATE [Sales].[SalesOrderDetail] SET [SalesOrderID] = @SalesOrderID, [LineNumbe"& _ 
                "r] = @LineNumber, [CarrierTrackingNumber] = @CarrierTrackingNumber, [OrderQty] ="& _ 
                " @OrderQty, [ProductID] = @ProductID, [SpecialOfferID] = @SpecialOfferID, [UnitPr"& _ 
                "ice] = @UnitPrice, [UnitPriceDiscount] = @UnitPriceDiscount, [LineTotal] = @Line"& _ 
                "Total, [rowguid] = @rowguid, [ModifiedDate] = @ModifiedDate WHERE (([SalesOrderI"& _ 
                "D] = @Original_SalesOrderID) AND ([LineNumber] = @Original_LineNumber))"
            Me.m_UpdateCommand.CommandType = System.Data.CommandType.Text
            Me.m_UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SalesOrderID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LineNumber", System.Data.SqlDbType.TinyInt, 0, System.Data.ParameterDirection.Input, 0, 0, "LineNumber", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CarrierTrackingNumber", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OrderQty", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "OrderQty", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProductID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ProductID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SpecialOfferID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SpecialOfferID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UnitPrice", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UnitPriceDiscount", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "UnitPriceDiscount", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LineTotal", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 38, 6, "LineTotal", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@rowguid", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "rowguid", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ModifiedDate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SalesOrderID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LineNumber", System.Data.SqlDbType.TinyInt, 0, System.Data.ParameterDirection.Input, 0, 0, "LineNumber", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitAdapter()
            Me.m_adapter = New System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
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
            Me.m_adapter.SelectCommand = New System.Data.SqlClient.SqlCommand
            Me.m_adapter.SelectCommand.Connection = Me.Connection
            Me.m_adapter.SelectCommand.CommandText = "SELECT SalesOrderID, LineNumber, CarrierTrackingNumber, OrderQty, ProductID, Spec"& _ 
                "ialOfferID, UnitPrice, UnitPriceDiscount, LineTotal, rowguid, ModifiedDate FROM "& _ 
                "Sales.SalesOrderDetail"
            Me.m_adapter.SelectCommand.CommandType = System.Data.CommandType.Text
            Me.m_adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand
            Me.m_adapter.DeleteCommand.Connection = Me.Connection
            Me.m_adapter.DeleteCommand.CommandText = "DELETE FROM [Sales].[SalesOrderDetail] WHERE (([SalesOrderID] = @Original_SalesO"& _ 
                "rderID) AND ([LineNumber] = @Original_LineNumber) AND ((@IsNull_CarrierTrackingN"& _ 
                "umber = 1 AND [CarrierTrackingNumber] IS NULL) OR ([CarrierTrackingNumber] = @Or"& _ 
                "iginal_CarrierTrackingNumber)) AND ([OrderQty] = @Original_OrderQty) AND ([Produ"& _ 
                "ctID] = @Original_ProductID) AND ([SpecialOfferID] = @Original_SpecialOfferID) A"& _ 
                "ND ([UnitPrice] = @Original_UnitPrice) AND ([UnitPriceDiscount] = @Original_Unit"& _ 
                "PriceDiscount) AND ((@IsNull_LineTotal = 1 AND [LineTotal] IS NULL) OR ([LineTota"& _ 
                "l] = @Original_LineTotal)) AND ([rowguid] = @Original_rowguid) AND ([ModifiedDate"& _ 
                "] = @Original_ModifiedDate))"
            Me.m_adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SalesOrderID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LineNumber", System.Data.SqlDbType.TinyInt, 0, System.Data.ParameterDirection.Input, 0, 0, "LineNumber", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_CarrierTrackingNumber", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CarrierTrackingNumber", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_OrderQty", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "OrderQty", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ProductID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ProductID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SpecialOfferID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SpecialOfferID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_UnitPrice", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_UnitPriceDiscount", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "UnitPriceDiscount", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LineTotal", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LineTotal", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LineTotal", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 38, 6, "LineTotal", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_rowguid", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "rowguid", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ModifiedDate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand = New System.Data.SqlClient.SqlCommand
            Me.m_adapter.InsertCommand.Connection = Me.Connection
            Me.m_adapter.InsertCommand.CommandText = "INSERT INTO [Sales].[SalesOrderDetail] ([SalesOrderID], [LineNumber], [CarrierTr"& _ 
                "ackingNumber], [OrderQty], [ProductID], [SpecialOfferID], [UnitPrice], [UnitPric"& _ 
                "eDiscount], [LineTotal], [rowguid], [ModifiedDate]) VALUES (@SalesOrderID, @LineNumber, @Carr"& _ 
                "ierTrackingNumber, @OrderQty, @ProductID, @SpecialOfferID, @UnitPrice, @UnitPric"& _ 
                "eDiscount, @LineTotal, @rowguid, @ModifiedDate)"
            Me.m_adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me.m_adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SalesOrderID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LineNumber", System.Data.SqlDbType.TinyInt, 0, System.Data.ParameterDirection.Input, 0, 0, "LineNumber", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CarrierTrackingNumber", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OrderQty", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "OrderQty", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProductID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ProductID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SpecialOfferID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SpecialOfferID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UnitPrice", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UnitPriceDiscount", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "UnitPriceDiscount", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LineTotal", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 38, 6, "LineTotal", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@rowguid", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "rowguid", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ModifiedDate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand
            Me.m_adapter.UpdateCommand.Connection = Me.Connection
            Me.m_adapter.UpdateCommand.CommandText = "UPDATE [Sales].[SalesOrderDetail] SET [SalesOrderID] = @SalesOrderID, [LineNumbe"& _ 
                "r] = @LineNumber, [CarrierTrackingNumber] = @CarrierTrackingNumber, [OrderQty] ="& _ 
                " @OrderQty, [ProductID] = @ProductID, [SpecialOfferID] = @SpecialOfferID, [UnitPr"& _ 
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
            Me.m_adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SalesOrderID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LineNumber", System.Data.SqlDbType.TinyInt, 0, System.Data.ParameterDirection.Input, 0, 0, "LineNumber", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CarrierTrackingNumber", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@OrderQty", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "OrderQty", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProductID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ProductID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SpecialOfferID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SpecialOfferID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UnitPrice", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UnitPriceDiscount", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "UnitPriceDiscount", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LineTotal", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 38, 6, "LineTotal", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@rowguid", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "rowguid", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ModifiedDate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SalesOrderID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LineNumber", System.Data.SqlDbType.TinyInt, 0, System.Data.ParameterDirection.Input, 0, 0, "LineNumber", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_CarrierTrackingNumber", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CarrierTrackingNumber", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CarrierTrackingNumber", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_OrderQty", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "OrderQty", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ProductID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ProductID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SpecialOfferID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SpecialOfferID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_UnitPrice", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_UnitPriceDiscount", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "UnitPriceDiscount", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_LineTotal", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "LineTotal", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LineTotal", System.Data.SqlDbType.Decimal, 0, System.Data.ParameterDirection.Input, 38, 6, "LineTotal", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_rowguid", System.Data.SqlDbType.UniqueIdentifier, 0, System.Data.ParameterDirection.Input, 0, 0, "rowguid", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ModifiedDate", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitConnection()
            Me.m_connection = New System.Data.SqlClient.SqlConnection
            Me.m_connection.ConnectionString = Global.AWOrdersAndDetails.My.MySettings.Default.AdventureWorksConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me.m_commandCollection = New System.Data.SqlClient.SqlCommand(1) {}
            Me.m_commandCollection(0) = New System.Data.SqlClient.SqlCommand
            Me.m_commandCollection(0).Connection = Me.Connection
            Me.m_commandCollection(0).CommandText = "SELECT SalesOrderID, LineNumber, CarrierTrackingNumber, OrderQty, ProductID, Spe"& _ 
                "cialOfferID, UnitPrice, UnitPriceDiscount, LineTotal, rowguid, ModifiedDate FROM"& _ 
                " Sales.SalesOrderDetail"
            Me.m_commandCollection(0).CommandType = System.Data.CommandType.Text
            Me.m_commandCollection(1) = New System.Data.SqlClient.SqlCommand
            Me.m_commandCollection(1).Connection = Me.Connection
            Me.m_commandCollection(1).CommandText = "SELECT SalesOrderID, LineNumber, CarrierTrackingNumber, OrderQty, ProductID, Spe"& _ 
                "cialOfferID, UnitPrice, UnitPriceDiscount, LineTotal, rowguid, ModifiedDate FROM"& _ 
                " Sales.SalesOrderDetail WHERE Sales.SalesOrderDetail.SalesOrderID IN (SELECT TOP"& _ 
                " 1000 SalesOrderID FROM Sales.SalesOrderHeader ORDER BY Sales.SalesOrderHeader.S"& _ 
                "alesOrderID DESC)"
            Me.m_commandCollection(1).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AdventureWorksDataSet.SalesOrderDetailDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.m_clearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AdventureWorksDataSet.SalesOrderDetailDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AdventureWorksDataSet.SalesOrderDetailDataTable = New AdventureWorksDataSet.SalesOrderDetailDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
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
        
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_SalesOrderID As Integer, ByVal Original_LineNumber As Byte) As Integer
            Me.DeleteCommand.Parameters(0).Value = CType(Original_SalesOrderID,Integer)
            Me.DeleteCommand.Parameters(1).Value = CType(Original_LineNumber,Byte)
            Me.DeleteCommand.Connection.Open
            Try 
                Dim returnValue As Integer = Me.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                Me.DeleteCommand.Connection.Close
            End Try
        End Function
        
        <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal SalesOrderID As Integer, ByVal LineNumber As Byte, ByVal CarrierTrackingNumber As String, ByVal OrderQty As Short, ByVal ProductID As Integer, ByVal SpecialOfferID As Integer, ByVal UnitPrice As Decimal, ByVal UnitPriceDiscount As Decimal, ByVal LineTotal As Global.System.Nullable(Of Decimal), ByVal rowguid As System.Guid, ByVal ModifiedDate As Date) As Integer
            Me.InsertCommand.Parameters(0).Value = CType(SalesOrderID,Integer)
            Me.InsertCommand.Parameters(1).Value = CType(LineNumber,Byte)
            If (CarrierTrackingNumber Is Nothing) Then
                Me.InsertCommand.Parameters(2).Value = System.DBNull.Value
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
                Me.InsertCommand.Parameters(8).Value = System.DBNull.Value
            End If
            Me.InsertCommand.Parameters(9).Value = CType(rowguid,System.Guid)
            Me.InsertCommand.Parameters(10).Value = CType(ModifiedDate,Date)
            Me.InsertCommand.Connection.Open
            Try 
                Dim returnValue As Integer = Me.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                Me.InsertCommand.Connection.Close
            End Try
        End Function
        
        <System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal SalesOrderID As Integer, ByVal LineNumber As Byte, ByVal CarrierTrackingNumber As String, ByVal OrderQty As Short, ByVal ProductID As Integer, ByVal SpecialOfferID As Integer, ByVal UnitPrice As Decimal, ByVal UnitPriceDiscount As Decimal, ByVal LineTotal As Global.System.Nullable(Of Decimal), ByVal rowguid As System.Guid, ByVal ModifiedDate As Date, ByVal Original_SalesOrderID As Integer, ByVal Original_LineNumber As Byte) As Integer
            Me.UpdateCommand.Parameters(0).Value = CType(SalesOrderID,Integer)
            Me.UpdateCommand.Parameters(1).Value = CType(LineNumber,Byte)
            If (CarrierTrackingNumber Is Nothing) Then
                Me.UpdateCommand.Parameters(2).Value = System.DBNull.Value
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
                Me.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            End If
            Me.UpdateCommand.Parameters(9).Value = CType(rowguid,System.Guid)
            Me.UpdateCommand.Parameters(10).Value = CType(ModifiedDate,Date)
            Me.UpdateCommand.Parameters(11).Value = CType(Original_SalesOrderID,Integer)
            Me.UpdateCommand.Parameters(12).Value = CType(Original_LineNumber,Byte)
            Me.UpdateCommand.Connection.Open
            Try 
                Dim returnValue As Integer = Me.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                Me.UpdateCommand.Connection.Close
            End Try
        End Function
    End Class
    
End Namespace
