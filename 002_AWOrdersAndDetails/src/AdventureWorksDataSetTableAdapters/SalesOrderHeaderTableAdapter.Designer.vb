Namespace AdventureWorksDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")>  _
    Public Class SalesOrderHeaderTableAdapter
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
            Me.m_DeleteCommand.CommandText = "DELETE FROM [Sales].[SalesOrderHeader] WHERE (([SalesOrderID] = @Original_SalesO"& _ 
                "rderID))"
            Me.m_DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me.m_DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SalesOrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitInsertCommand()
            Me.m_InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me.m_InsertCommand.Connection = Me.Connection
            Me.m_InsertCommand.CommandText = "INSERT INTO [Sales].[SalesOrderHeader] ([RevisionNumber], [OrderDate], [DueDate],"& _ 
                " [ShipDate], [Status], [OnlineOrderFlag], [SalesOrderNumber], [PurchaseOrderNumb"& _ 
                "er], [AccountNumber], [CustomerID], [ContactID], [SalesPersonID], [TerritoryID],"& _ 
                " [BillToAddressID], [ShipToAddressID], [ShipMethodID], [CreditCardID], [CreditCa"& _ 
                "rdApprovalCode], [CurrencyRateID], [SubTotal], [TaxAmt], [Freight], [TotalDue], "& _ 
                "[Comment], [rowguid], [ModifiedDate]) VALUES (@RevisionNumber, @OrderDate, @DueD"& _ 
                "ate, @ShipDate, @Status, @OnlineOrderFlag, @SalesOrderNumber, @PurchaseOrderNumb"& _ 
                "er, @AccountNumber, @CustomerID, @ContactID, @SalesPersonID, @TerritoryID, @Bill"& _ 
                "ToAddressID, @ShipToAddressID, @ShipMethodID, @CreditCardID, @CreditCardApproval"& _ 
                "Code, @CurrencyRateID, @SubTotal, @TaxAmt, @Freight, @TotalDue, @Comment, @rowgu"& _ 
                "id, @ModifiedDate)"
            Me.m_InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RevisionNumber", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RevisionNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DueDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OnlineOrderFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OnlineOrderFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesOrderNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PurchaseOrderNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseOrderNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesPersonID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesPersonID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TerritoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TerritoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillToAddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillToAddressID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipToAddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipToAddressID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipMethodID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipMethodID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreditCardID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreditCardApprovalCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardApprovalCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CurrencyRateID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrencyRateID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Freight", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Freight", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalDue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalDue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitUpdateCommand()
            Me.m_UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me.m_UpdateCommand.Connection = Me.Connection
            Me.m_UpdateCommand.CommandText = "UPDATE [Sales].[SalesOrderHeader] SET [RevisionNumber] = @RevisionNumber, [Order"& _ 
                "Date] = @OrderDate, [DueDate] = @DueDate, [ShipDate] = @ShipDate, [Status] = @St"& _ 
                "atus, [OnlineOrderFlag] = @OnlineOrderFlag, [SalesOrderNumber] = @SalesOrderNumb"& _ 
                "er, [PurchaseOrderNumber] = @PurchaseOrderNumber, [AccountNumber] = @AccountNumb"& _ 
                "er, [CustomerID] = @CustomerID, [ContactID] = @ContactID, [SalesPersonID] = @Sal"& _ 
                "esPersonID, [TerritoryID] = @TerritoryID, [BillToAddressID] = @BillToAddressID, ["& _ 
                "ShipToAddressID] = @ShipToAddressID, [ShipMethodID] = @ShipMethodID, [CreditCard"& _ 
                "ID] = @CreditCardID, [CreditCardApprovalCode] = @CreditCardApprovalCode, [Currenc"& _ 
                "yRateID] = @CurrencyRateID, [SubTotal] = @SubTotal, [TaxAmt] = @TaxAmt, [Freight"& _ 
                "] = @Freight, [TotalDue] = @TotalDue, [Comment] = @Comment, [rowguid] = @rowguid"& _ 
                ", [ModifiedDate] = @ModifiedDate WHERE (([SalesOrderID] = @Original_SalesOrderID"& _ 
                "))"
            Me.m_UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RevisionNumber", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RevisionNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DueDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OnlineOrderFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OnlineOrderFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesOrderNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PurchaseOrderNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseOrderNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesPersonID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesPersonID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TerritoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TerritoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillToAddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillToAddressID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipToAddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipToAddressID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipMethodID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipMethodID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreditCardID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreditCardApprovalCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardApprovalCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CurrencyRateID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrencyRateID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Freight", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Freight", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalDue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalDue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SalesOrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitAdapter()
            Me.m_adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "SalesOrderHeader"
            tableMapping.ColumnMappings.Add("SalesOrderID", "SalesOrderID")
            tableMapping.ColumnMappings.Add("RevisionNumber", "RevisionNumber")
            tableMapping.ColumnMappings.Add("OrderDate", "OrderDate")
            tableMapping.ColumnMappings.Add("DueDate", "DueDate")
            tableMapping.ColumnMappings.Add("ShipDate", "ShipDate")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("OnlineOrderFlag", "OnlineOrderFlag")
            tableMapping.ColumnMappings.Add("SalesOrderNumber", "SalesOrderNumber")
            tableMapping.ColumnMappings.Add("PurchaseOrderNumber", "PurchaseOrderNumber")
            tableMapping.ColumnMappings.Add("AccountNumber", "AccountNumber")
            tableMapping.ColumnMappings.Add("CustomerID", "CustomerID")
            tableMapping.ColumnMappings.Add("ContactID", "ContactID")
            tableMapping.ColumnMappings.Add("SalesPersonID", "SalesPersonID")
            tableMapping.ColumnMappings.Add("TerritoryID", "TerritoryID")
            tableMapping.ColumnMappings.Add("BillToAddressID", "BillToAddressID")
            tableMapping.ColumnMappings.Add("ShipToAddressID", "ShipToAddressID")
            tableMapping.ColumnMappings.Add("ShipMethodID", "ShipMethodID")
            tableMapping.ColumnMappings.Add("CreditCardID", "CreditCardID")
            tableMapping.ColumnMappings.Add("CreditCardApprovalCode", "CreditCardApprovalCode")
            tableMapping.ColumnMappings.Add("CurrencyRateID", "CurrencyRateID")
            tableMapping.ColumnMappings.Add("SubTotal", "SubTotal")
            tableMapping.ColumnMappings.Add("TaxAmt", "TaxAmt")
            tableMapping.ColumnMappings.Add("Freight", "Freight")
            tableMapping.ColumnMappings.Add("TotalDue", "TotalDue")
            tableMapping.ColumnMappings.Add("Comment", "Comment")
            tableMapping.ColumnMappings.Add("rowguid", "rowguid")
            tableMapping.ColumnMappings.Add("ModifiedDate", "ModifiedDate")
            Me.m_adapter.TableMappings.Add(tableMapping)
            Me.m_adapter.SelectCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me.m_adapter.SelectCommand.Connection = Me.Connection
            Me.m_adapter.SelectCommand.CommandText = "SELECT SalesOrderID, RevisionNumber, OrderDate, DueDate, ShipDate, Status, Online"& _ 
                "OrderFlag, SalesOrderNumber, PurchaseOrderNumber, AccountNumber, CustomerID, Con"& _ 
                "tactID, SalesPersonID, TerritoryID, BillToAddressID, ShipToAddressID, ShipMethodI"& _ 
                "D, CreditCardID, CreditCardApprovalCode, CurrencyRateID, SubTotal, TaxAmt, Freig"& _ 
                "ht, TotalDue, Comment, rowguid, ModifiedDate FROM Sales.SalesOrderHeader"
            Me.m_adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            '
            'm_adapter.DeleteCommand
            '
            Me.m_adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me.m_adapter.DeleteCommand.Connection = Me.Connection
            Me.m_adapter.DeleteCommand.CommandText = "DELETE FROM [Sales].[SalesOrderHeader] WHERE (([SalesOrderID] = @Original_SalesO"& _ 
                "rderID) AND ([RevisionNumber] = @Original_RevisionNumber) AND ([OrderDate] = @O"& _ 
                "riginal_OrderDate) AND ([DueDate] = @Original_DueDate) AND ((@IsNull_ShipDate = "& _ 
                "1 AND [ShipDate] IS NULL) OR ([ShipDate] = @Original_ShipDate)) AND ([Status] = "& _ 
                "@Original_Status) AND ([OnlineOrderFlag] = @Original_OnlineOrderFlag) AND ((@IsN"& _ 
                "ull_SalesOrderNumber = 1 AND [SalesOrderNumber] IS NULL) OR ([SalesOrderNumber] "& _ 
                "= @Original_SalesOrderNumber)) AND ((@IsNull_PurchaseOrderNumber = 1 AND [Purcha"& _ 
                "seOrderNumber] IS NULL) OR ([PurchaseOrderNumber] = @Original_PurchaseOrderNumber"& _ 
                ")) AND ((@IsNull_AccountNumber = 1 AND [AccountNumber] IS NULL) OR ([AccountNumb"& _ 
                "er] = @Original_AccountNumber)) AND ([CustomerID] = @Original_CustomerID) AND (["& _ 
                "ContactID] = @Original_ContactID) AND ((@IsNull_SalesPersonID = 1 AND [SalesPers"& _ 
                "onID] IS NULL) OR ([SalesPersonID] = @Original_SalesPersonID)) AND ((@IsNull_Terr"& _ 
                "itoryID = 1 AND [TerritoryID] IS NULL) OR ([TerritoryID] = @Original_TerritoryID"& _ 
                ")) AND ([BillToAddressID] = @Original_BillToAddressID) AND ([ShipToAddressID] = @"& _ 
                "Original_ShipToAddressID) AND ([ShipMethodID] = @Original_ShipMethodID) AND ((@I"& _ 
                "sNull_CreditCardID = 1 AND [CreditCardID] IS NULL) OR ([CreditCardID] = @Origina"& _ 
                "l_CreditCardID)) AND ((@IsNull_CreditCardApprovalCode = 1 AND [CreditCardApproval"& _ 
                "Code] IS NULL) OR ([CreditCardApprovalCode] = @Original_CreditCardApprovalCode))"& _ 
                " AND ((@IsNull_CurrencyRateID = 1 AND [CurrencyRateID] IS NULL) OR ([CurrencyRat"& _ 
                "eID] = @Original_CurrencyRateID)) AND ([SubTotal] = @Original_SubTotal) AND ([Tax"& _ 
                "Amt] = @Original_TaxAmt) AND ([Freight] = @Original_Freight) AND ((@IsNull_TotalD"& _ 
                "ue = 1 AND [TotalDue] IS NULL) OR ([TotalDue] = @Original_TotalDue)) AND ((@IsNu"& _ 
                "ll_Comment = 1 AND [Comment] IS NULL) OR ([Comment] = @Original_Comment)) AND (["& _ 
                "rowguid] = @Original_rowguid) AND ([ModifiedDate] = @Original_ModifiedDate))"
            Me.m_adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SalesOrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RevisionNumber", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RevisionNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DueDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ShipDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ShipDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Status", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OnlineOrderFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OnlineOrderFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SalesOrderNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderNumber", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SalesOrderNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PurchaseOrderNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseOrderNumber", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PurchaseOrderNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseOrderNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AccountNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountNumber", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomerID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SalesPersonID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesPersonID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SalesPersonID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesPersonID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TerritoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TerritoryID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TerritoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TerritoryID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BillToAddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillToAddressID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ShipToAddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipToAddressID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ShipMethodID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipMethodID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CreditCardID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreditCardID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CreditCardApprovalCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardApprovalCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreditCardApprovalCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardApprovalCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CurrencyRateID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrencyRateID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CurrencyRateID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrencyRateID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TaxAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxAmt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Freight", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Freight", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TotalDue", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalDue", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalDue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalDue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Comment", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comment", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            '
            'm_adapter.InsertCommand
            '
            Me.m_adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me.m_adapter.InsertCommand.Connection = Me.Connection
            Me.m_adapter.InsertCommand.CommandText = "INSERT INTO [Sales].[SalesOrderHeader] ([RevisionNumber], [OrderDate], [DueDate],"& _ 
                " [ShipDate], [Status], [OnlineOrderFlag], [SalesOrderNumber], [PurchaseOrderNumb"& _ 
                "er], [AccountNumber], [CustomerID], [ContactID], [SalesPersonID], [TerritoryID],"& _ 
                " [BillToAddressID], [ShipToAddressID], [ShipMethodID], [CreditCardID], [CreditCa"& _ 
                "rdApprovalCode], [CurrencyRateID], [SubTotal], [TaxAmt], [Freight], [TotalDue], "& _ 
                "[Comment], [rowguid], [ModifiedDate]) VALUES (@RevisionNumber, @OrderDate, @DueD"& _ 
                "ate, @ShipDate, @Status, @OnlineOrderFlag, @SalesOrderNumber, @PurchaseOrderNumb"& _ 
                "er, @AccountNumber, @CustomerID, @ContactID, @SalesPersonID, @TerritoryID, @Bill"& _ 
                "ToAddressID, @ShipToAddressID, @ShipMethodID, @CreditCardID, @CreditCardApproval"& _ 
                "Code, @CurrencyRateID, @SubTotal, @TaxAmt, @Freight, @TotalDue, @Comment, @rowgu"& _ 
                "id, @ModifiedDate)"
            Me.m_adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RevisionNumber", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RevisionNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DueDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OnlineOrderFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OnlineOrderFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesOrderNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PurchaseOrderNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseOrderNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesPersonID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesPersonID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TerritoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TerritoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillToAddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillToAddressID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipToAddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipToAddressID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipMethodID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipMethodID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreditCardID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreditCardApprovalCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardApprovalCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CurrencyRateID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrencyRateID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Freight", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Freight", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalDue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalDue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            '
            'm_adapter.UpdateCommand
            '
            Me.m_adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me.m_adapter.UpdateCommand.Connection = Me.Connection
            Me.m_adapter.UpdateCommand.CommandText = "UPDATE [Sales].[SalesOrderHeader] SET [RevisionNumber] = @RevisionNumber, [Order"& _ 
                "Date] = @OrderDate, [DueDate] = @DueDate, [ShipDate] = @ShipDate, [Status] = @St"& _ 
                "atus, [OnlineOrderFlag] = @OnlineOrderFlag, [SalesOrderNumber] = @SalesOrderNumber, [PurchaseOrderNumber] = @PurchaseOrd"& _ 
                "erNumber, [AccountNumber] = @AccountNumber, [CustomerID] = @CustomerID, [Contact"& _ 
                "ID] = @ContactID, [SalesPersonID] = @SalesPersonID, [TerritoryID] = @TerritoryID"& _ 
                ", [BillToAddressID] = @BillToAddressID, [ShipToAddressID] = @ShipToAddressID, [Sh"& _ 
                "ipMethodID] = @ShipMethodID, [CreditCardID] = @CreditCardID, [CreditCardApprovalC"& _ 
                "ode] = @CreditCardApprovalCode, [CurrencyRateID] = @CurrencyRateID, [SubTotal] = "& _ 
                "@SubTotal, [TaxAmt] = @TaxAmt, [Freight] = @Freight, [TotalDue] = @TotalDue, [Comment] = @Comment, [rowgu"& _ 
                "id] = @rowguid, [ModifiedDate] = @ModifiedDate WHERE (([SalesOrderID] = @Origina"& _ 
                "l_SalesOrderID) AND ([RevisionNumber] = @Original_RevisionNumber) AND ([OrderDate"& _ 
                "] = @Original_OrderDate) AND ([DueDate] = @Original_DueDate) AND ((@IsNull_ShipDa"& _ 
                "te = 1 AND [ShipDate] IS NULL) OR ([ShipDate] = @Original_ShipDate)) AND ([Statu"& _ 
                "s] = @Original_Status) AND ([OnlineOrderFlag] = @Original_OnlineOrderFlag) AND (("& _ 
                "@IsNull_SalesOrderNumber = 1 AND [SalesOrderNumber] IS NULL) OR ([SalesOrderNumb"& _ 
                "er] = @Original_SalesOrderNumber)) AND ((@IsNull_PurchaseOrderNumber = 1 AND [Pur"& _ 
                "chaseOrderNumber] IS NULL) OR ([PurchaseOrderNumber] = @Original_PurchaseOrderNum"& _ 
                "ber)) AND ((@IsNull_AccountNumber = 1 AND [AccountNumber] IS NULL) OR ([AccountN"& _ 
                "umber] = @Original_AccountNumber)) AND ([CustomerID] = @Original_CustomerID) AND "& _ 
                "([ContactID] = @Original_ContactID) AND ((@IsNull_SalesPersonID = 1 AND [SalesPe"& _ 
                "rsonID] IS NULL) OR ([SalesPersonID] = @Original_SalesPersonID)) AND ((@IsNull_Te"& _ 
                "rritoryID = 1 AND [TerritoryID] IS NULL) OR ([TerritoryID] = @Original_TerritoryI"& _ 
                "D)) AND ([BillToAddressID] = @Original_BillToAddressID) AND ([ShipToAddressID] = "& _ 
                "@Original_ShipToAddressID) AND ([ShipMethodID] = @Original_ShipMethodID) AND ((@I"& _ 
                "sNull_CreditCardID = 1 AND [CreditCardID] IS NULL) OR ([CreditCardID] = @Origina"& _ 
                "l_CreditCardID)) AND ((@IsNull_CreditCardApprovalCode = 1 AND [CreditCardApproval"& _ 
                "Code] IS NULL) OR ([CreditCardApprovalCode] = @Original_CreditCardApprovalCode))"& _ 
                " AND ((@IsNull_CurrencyRateID = 1 AND [CurrencyRateID] IS NULL) OR ([CurrencyRat"& _ 
                "eID] = @Original_CurrencyRateID)) AND ([SubTotal] = @Original_SubTotal) AND ([Tax"& _ 
                "Amt] = @Original_TaxAmt) AND ([Freight] = @Original_Freight) AND ((@IsNull_Total"& _ 
                "Due = 1 AND [TotalDue] IS NULL) OR ([TotalDue] = @Original_TotalDue)) AND ((@IsNu"& _ 
                "ll_Comment = 1 AND [Comment] IS NULL) OR ([Comment] = @Original_Comment)) AND (["& _ 
                "rowguid] = @Original_rowguid) AND ([ModifiedDate] = @Original_ModifiedDate))"
            Me.m_adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RevisionNumber", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RevisionNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DueDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OnlineOrderFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OnlineOrderFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesOrderNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PurchaseOrderNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseOrderNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccountNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesPersonID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesPersonID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TerritoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TerritoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BillToAddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillToAddressID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipToAddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipToAddressID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipMethodID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipMethodID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreditCardID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreditCardApprovalCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardApprovalCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CurrencyRateID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrencyRateID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Freight", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Freight", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalDue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalDue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SalesOrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RevisionNumber", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RevisionNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DueDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DueDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ShipDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ShipDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Status", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OnlineOrderFlag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OnlineOrderFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SalesOrderNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderNumber", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SalesOrderNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesOrderNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PurchaseOrderNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseOrderNumber", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PurchaseOrderNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PurchaseOrderNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AccountNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountNumber", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccountNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccountNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomerID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SalesPersonID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesPersonID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SalesPersonID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesPersonID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TerritoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TerritoryID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TerritoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TerritoryID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BillToAddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BillToAddressID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ShipToAddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipToAddressID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ShipMethodID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipMethodID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CreditCardID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreditCardID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CreditCardApprovalCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardApprovalCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreditCardApprovalCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditCardApprovalCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CurrencyRateID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrencyRateID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CurrencyRateID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CurrencyRateID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TaxAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxAmt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Freight", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Freight", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TotalDue", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalDue", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalDue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalDue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Comment", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comment", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rowguid", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rowguid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me.m_adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModifiedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifiedDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        Private Sub InitConnection()
            Me.m_connection = New Global.System.Data.SqlClient.SqlConnection()
            Me.m_connection.ConnectionString = My.MySettings.Default.AdventureWorksConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me.m_commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me.m_commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me.m_commandCollection(0).Connection = Me.Connection
            Me.m_commandCollection(0).CommandText = "SELECT SalesOrderID, RevisionNumber, OrderDate, DueDate, ShipDate, Status, Online"& _ 
                "OrderFlag, SalesOrderNumber, PurchaseOrderNumber, AccountNumber, CustomerID, Con"& _ 
                "tactID, SalesPersonID, TerritoryID, BillToAddressID, ShipToAddressID, ShipMethodI"& _ 
                "D, CreditCardID, CreditCardApprovalCode, CurrencyRateID, SubTotal, TaxAmt, Freig"& _ 
                "ht, TotalDue, Comment, rowguid, ModifiedDate FROM Sales.SalesOrderHeader"
            Me.m_commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me.m_commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me.m_commandCollection(1).Connection = Me.Connection
            Me.m_commandCollection(1).CommandText = "SELECT TOP 1000 SalesOrderID, RevisionNumber, OrderDate, DueDate, ShipDate, Stat"& _ 
                "us, OnlineOrderFlag, SalesOrderNumber, PurchaseOrderNumber, AccountNumber, Custo"& _ 
                "merID, ContactID, SalesPersonID, TerritoryID, BillToAddressID, ShipToAddressID, "& _ 
                "ShipMethodID, CreditCardID, CreditCardApprovalCode, CurrencyRateID, SubTotal, Ta"& _ 
                "xAmt, Freight, TotalDue, Comment, rowguid, ModifiedDate FROM Sales.SalesOrderHea"& _ 
                "der ORDER BY SalesOrderID DESC"
            Me.m_commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AdventureWorksDataSet.SalesOrderHeaderDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.m_clearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AdventureWorksDataSet.SalesOrderHeaderDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AdventureWorksDataSet.SalesOrderHeaderDataTable = New AdventureWorksDataSet.SalesOrderHeaderDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillTop1000Headers(ByVal dataTable As AdventureWorksDataSet.SalesOrderHeaderDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.m_clearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As AdventureWorksDataSet.SalesOrderHeaderDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataSet As AdventureWorksDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "SalesOrderHeader")
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_SalesOrderID As Integer) As Integer
            Me.DeleteCommand.Parameters(0).Value = CType(Original_SalesOrderID,Integer)
            Me.DeleteCommand.Connection.Open
            Try 
                Dim returnValue As Integer = Me.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                Me.DeleteCommand.Connection.Close
            End Try
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal RevisionNumber As Byte, ByVal OrderDate As Date, ByVal DueDate As Date, ByVal ShipDate As Global.System.Nullable(Of Date), ByVal Status As Byte, ByVal OnlineOrderFlag As Boolean, ByVal SalesOrderNumber As String, ByVal PurchaseOrderNumber As String, ByVal AccountNumber As String, ByVal CustomerID As Integer, ByVal ContactID As Integer, ByVal SalesPersonID As Global.System.Nullable(Of Integer), ByVal TerritoryID As Global.System.Nullable(Of Integer), ByVal BillToAddressID As Integer, ByVal ShipToAddressID As Integer, ByVal ShipMethodID As Integer, ByVal CreditCardID As Global.System.Nullable(Of Integer), ByVal CreditCardApprovalCode As String, ByVal CurrencyRateID As Global.System.Nullable(Of Integer), ByVal SubTotal As Decimal, ByVal TaxAmt As Decimal, ByVal Freight As Decimal, ByVal TotalDue As Global.System.Nullable(Of Decimal), ByVal Comment As String, ByVal rowguid As System.Guid, ByVal ModifiedDate As Date) As Integer
            Me.InsertCommand.Parameters(0).Value = CType(RevisionNumber,Byte)
            Me.InsertCommand.Parameters(1).Value = CType(OrderDate,Date)
            Me.InsertCommand.Parameters(2).Value = CType(DueDate,Date)
            If (ShipDate.HasValue = true) Then
                Me.InsertCommand.Parameters(3).Value = CType(ShipDate.Value,Date)
            Else
                Me.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Me.InsertCommand.Parameters(4).Value = CType(Status,Byte)
            Me.InsertCommand.Parameters(5).Value = CType(OnlineOrderFlag,Boolean)
            If (SalesOrderNumber Is Nothing) Then
                Me.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.InsertCommand.Parameters(6).Value = CType(SalesOrderNumber,String)
            End If
            If (PurchaseOrderNumber Is Nothing) Then
                Me.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.InsertCommand.Parameters(7).Value = CType(PurchaseOrderNumber,String)
            End If
            If (AccountNumber Is Nothing) Then
                Me.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.InsertCommand.Parameters(8).Value = CType(AccountNumber,String)
            End If
            Me.InsertCommand.Parameters(9).Value = CType(CustomerID,Integer)
            Me.InsertCommand.Parameters(10).Value = CType(ContactID,Integer)
            If (SalesPersonID.HasValue = true) Then
                Me.InsertCommand.Parameters(11).Value = CType(SalesPersonID.Value,Integer)
            Else
                Me.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (TerritoryID.HasValue = true) Then
                Me.InsertCommand.Parameters(12).Value = CType(TerritoryID.Value,Integer)
            Else
                Me.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.InsertCommand.Parameters(13).Value = CType(BillToAddressID,Integer)
            Me.InsertCommand.Parameters(14).Value = CType(ShipToAddressID,Integer)
            Me.InsertCommand.Parameters(15).Value = CType(ShipMethodID,Integer)
            If (CreditCardID.HasValue = true) Then
                Me.InsertCommand.Parameters(16).Value = CType(CreditCardID.Value,Integer)
            Else
                Me.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (CreditCardApprovalCode Is Nothing) Then
                Me.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.InsertCommand.Parameters(17).Value = CType(CreditCardApprovalCode,String)
            End If
            If (CurrencyRateID.HasValue = true) Then
                Me.InsertCommand.Parameters(18).Value = CType(CurrencyRateID.Value,Integer)
            Else
                Me.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Me.InsertCommand.Parameters(19).Value = CType(SubTotal,Decimal)
            Me.InsertCommand.Parameters(20).Value = CType(TaxAmt,Decimal)
            Me.InsertCommand.Parameters(21).Value = CType(Freight,Decimal)
            If (TotalDue.HasValue = true) Then
                Me.InsertCommand.Parameters(22).Value = CType(TotalDue.Value,Decimal)
            Else
                Me.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Comment Is Nothing) Then
                Me.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.InsertCommand.Parameters(23).Value = CType(Comment,String)
            End If
            Me.InsertCommand.Parameters(24).Value = CType(rowguid,System.Guid)
            Me.InsertCommand.Parameters(25).Value = CType(ModifiedDate,Date)
            Me.InsertCommand.Connection.Open
            Try 
                Dim returnValue As Integer = Me.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                Me.InsertCommand.Connection.Close
            End Try
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal RevisionNumber As Byte, ByVal OrderDate As Date, ByVal DueDate As Date, ByVal ShipDate As Global.System.Nullable(Of Date), ByVal Status As Byte, ByVal OnlineOrderFlag As Boolean, ByVal SalesOrderNumber As String, ByVal PurchaseOrderNumber As String, ByVal AccountNumber As String, ByVal CustomerID As Integer, ByVal ContactID As Integer, ByVal SalesPersonID As Global.System.Nullable(Of Integer), ByVal TerritoryID As Global.System.Nullable(Of Integer), ByVal BillToAddressID As Integer, ByVal ShipToAddressID As Integer, ByVal ShipMethodID As Integer, ByVal CreditCardID As Global.System.Nullable(Of Integer), ByVal CreditCardApprovalCode As String, ByVal CurrencyRateID As Global.System.Nullable(Of Integer), ByVal SubTotal As Decimal, ByVal TaxAmt As Decimal, ByVal Freight As Decimal, ByVal TotalDue As Global.System.Nullable(Of Decimal), ByVal Comment As String, ByVal rowguid As System.Guid, ByVal ModifiedDate As Date, ByVal Original_SalesOrderID As Integer) As Integer
            Me.UpdateCommand.Parameters(0).Value = CType(RevisionNumber,Byte)
            Me.UpdateCommand.Parameters(1).Value = CType(OrderDate,Date)
            Me.UpdateCommand.Parameters(2).Value = CType(DueDate,Date)
            If (ShipDate.HasValue = true) Then
                Me.UpdateCommand.Parameters(3).Value = CType(ShipDate.Value,Date)
            Else
                Me.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Me.UpdateCommand.Parameters(4).Value = CType(Status,Byte)
            Me.UpdateCommand.Parameters(5).Value = CType(OnlineOrderFlag,Boolean)
            If (SalesOrderNumber Is Nothing) Then
                Me.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.UpdateCommand.Parameters(6).Value = CType(SalesOrderNumber,String)
            End If
            If (PurchaseOrderNumber Is Nothing) Then
                Me.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.UpdateCommand.Parameters(7).Value = CType(PurchaseOrderNumber,String)
            End If
            If (AccountNumber Is Nothing) Then
                Me.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.UpdateCommand.Parameters(8).Value = CType(AccountNumber,String)
            End If
            Me.UpdateCommand.Parameters(9).Value = CType(CustomerID,Integer)
            Me.UpdateCommand.Parameters(10).Value = CType(ContactID,Integer)
            If (SalesPersonID.HasValue = true) Then
                Me.UpdateCommand.Parameters(11).Value = CType(SalesPersonID.Value,Integer)
            Else
                Me.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (TerritoryID.HasValue = true) Then
                Me.UpdateCommand.Parameters(12).Value = CType(TerritoryID.Value,Integer)
            Else
                Me.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.UpdateCommand.Parameters(13).Value = CType(BillToAddressID,Integer)
            Me.UpdateCommand.Parameters(14).Value = CType(ShipToAddressID,Integer)
            Me.UpdateCommand.Parameters(15).Value = CType(ShipMethodID,Integer)
            If (CreditCardID.HasValue = true) Then
                Me.UpdateCommand.Parameters(16).Value = CType(CreditCardID.Value,Integer)
            Else
                Me.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (CreditCardApprovalCode Is Nothing) Then
                Me.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.UpdateCommand.Parameters(17).Value = CType(CreditCardApprovalCode,String)
            End If
            If (CurrencyRateID.HasValue = true) Then
                Me.UpdateCommand.Parameters(18).Value = CType(CurrencyRateID.Value,Integer)
            Else
                Me.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Me.UpdateCommand.Parameters(19).Value = CType(SubTotal,Decimal)
            Me.UpdateCommand.Parameters(20).Value = CType(TaxAmt,Decimal)
            Me.UpdateCommand.Parameters(21).Value = CType(Freight,Decimal)
            If (TotalDue.HasValue = true) Then
                Me.UpdateCommand.Parameters(22).Value = CType(TotalDue.Value,Decimal)
            Else
                Me.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Comment Is Nothing) Then
                Me.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.UpdateCommand.Parameters(23).Value = CType(Comment,String)
            End If
            Me.UpdateCommand.Parameters(24).Value = CType(rowguid,System.Guid)
            Me.UpdateCommand.Parameters(25).Value = CType(ModifiedDate,Date)
            Me.UpdateCommand.Parameters(26).Value = CType(Original_SalesOrderID,Integer)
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
