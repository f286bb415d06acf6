Imports System.ServiceProcess
Imports System.Management

Public Class frmSQLX

    Private Sub frmSQLX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strPath As String = "\root\Microsoft\SQLServer\ComputerManagement"
        Dim strQuery As String = "SqlService.ServiceName='MSSQL$SQLEXPRESS'," + _
                                 "SQLServiceType=1"
        Dim objServiceClass As Management.ManagementObject
        Dim objWMistate As Object
        Dim strMessage As String

        objServiceClass = New ManagementObject(strPath, strQuery, Nothing)
        objWMistate = objServiceClass.Item("State")

        strMessage = Nothing
        If objWMistate Is Nothing Then
            ' XP SP2 firewall bombed WMI query
            strMessage = "The .\SQLEXPRESS instance is missing or not registered with WMI."
            strMessage = strMessage + vbCrLf + vbCrLf + _
                       "Click OK to attempt to continue or change the connection string."
        ElseIf CUInt(objWMistate) = 1 Then
            ' installed but not running
            strMessage = "The .\SQLEXPRESS instance is installed but not running."
            strMessage = strMessage + vbCrLf + vbCrLf + _
                       "Click OK to attempt to start the MSSQL$SQLEXPRESS service."
        End If
        ' strMessage stays Nothing for a running instance, so no box appears.
        If Not (strMessage Is Nothing) Then MsgBox(strMessage, MsgBoxStyle.Information, "MSSQL$SQLEXPRESS Instance Problem")

        ' 1=stopped or 4=running; 2, 3, 5 and 6 are a start, stop, continue or pause under way, 7=paused
        If objWMistate IsNot Nothing AndAlso CUInt(objWMistate) <> 4 Then
            Dim objTimeSpan As New TimeSpan(0, 0, 30)
            ' Only a stopped service starts and a paused one continues: a stop or a pause under way
            ' is waited for first, and a start or a continue under way is left to end.
            If CUInt(objWMistate) = 3 Then scSQLX.WaitForStatus(ServiceControllerStatus.Stopped, objTimeSpan)
            If CUInt(objWMistate) = 6 Then scSQLX.WaitForStatus(ServiceControllerStatus.Paused, objTimeSpan)
            If CUInt(objWMistate) = 1 OrElse CUInt(objWMistate) = 3 Then scSQLX.Start()
            If CUInt(objWMistate) >= 6 Then scSQLX.Continue()
            ' WaitForStatus throws if the service is not Running within 30 seconds, so the fills
            ' below run only after a successful start.
            scSQLX.WaitForStatus(ServiceControllerStatus.Running, objTimeSpan)
        End If

        '. Order Details.
        Me.Order_DetailsTableAdapter.Fill(Me.NorthwindDataSet.Order_Details)
        '. Orders.
        Me.OrdersTableAdapter.Fill(Me.NorthwindDataSet.Orders)
        '. Customers.
        Me.CustomersTableAdapter.Fill(Me.NorthwindDataSet.Customers)
        ' Under Mono, BindingSources chained through a relation lose it in InitializeComponent and
        ' fail when the parent moves to a row without children: the orders and the lines are bound
        ' to their tables and follow the current customer and order through a filter instead. The
        ' grids' new-row placeholder goes: Mono adds a row for it whenever a grid's list is empty.
        Me.OrdersBindingSource.DataSource = Me.NorthwindDataSet.Orders
        Me.Order_DetailsBindingSource.DataSource = Me.NorthwindDataSet.Order_Details
        Me.OrdersDataGridView.AllowUserToAddRows = False
        Me.Order_DetailsDataGridView.AllowUserToAddRows = False
        Me.OrdersDataGridView.DataSource = Nothing
        Me.OrdersDataGridView.DataSource = Me.OrdersBindingSource
        Me.Order_DetailsDataGridView.DataSource = Nothing
        Me.Order_DetailsDataGridView.DataSource = Me.Order_DetailsBindingSource
        AddHandler Me.CustomersBindingSource.CurrentChanged, AddressOf Me.CustomersBindingSource_CurrentChanged
        AddHandler Me.OrdersBindingSource.CurrentChanged, AddressOf Me.OrdersBindingSource_CurrentChanged
        Me.CustomersBindingSource_CurrentChanged(Me, EventArgs.Empty)
        ' Mono's AddNew leaves the current row where it was: the navigator moves to the new customer here.
        AddHandler Me.CustomersBindingSource.ListChanged, AddressOf Me.CustomersBindingSource_ListChanged
    End Sub

    Private Sub CustomersBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        FollowParent(Me.OrdersBindingSource, Me.CustomersBindingSource, "CustomerID")
        ' Mono raises no CurrentChanged for orders that become none: the lines follow here too.
        FollowParent(Me.Order_DetailsBindingSource, Me.OrdersBindingSource, "OrderID")
    End Sub

    Private Sub OrdersBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        FollowParent(Me.Order_DetailsBindingSource, Me.OrdersBindingSource, "OrderID")
    End Sub

    Private Sub CustomersBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then Me.CustomersBindingSource.Position = e.NewIndex
    End Sub

    ' Shows the child rows whose column holds the key of the parent's current row.
    Private Shared Sub FollowParent(ByVal child As BindingSource, ByVal parent As BindingSource, ByVal column As String)
        Dim current As DataRowView = TryCast(parent.Current, DataRowView)
        Dim filter As String = column & " IS NULL"
        If current IsNot Nothing AndAlso Not current.Row.IsNull(column) Then
            filter = column & " = '" & current(column).ToString().Replace("'", "''") & "'"
        End If
        child.Filter = filter
    End Sub

    Private Sub bindingNavigatorMoveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bindingNavigatorMoveFirstItem.Click, bindingNavigatorMovePreviousItem.Click, bindingNavigatorMoveNextItem.Click, bindingNavigatorMoveLastItem.Click, bindingNavigatorAddNewItem.Click
        ' Mono's CurrencyManager changes the row without taking the text still being typed in a field
        ' (.NET's EndCurrentEdit takes it first): it goes to its row here, before the navigator moves.
        If Me.ActiveControl IsNot Nothing Then
            For Each fieldBinding As Binding In Me.ActiveControl.DataBindings
                fieldBinding.WriteValue()
            Next
        End If
    End Sub

    Private Sub bindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bindingNavigatorSaveItem.Click
        '. Save Customers Changes.
        Me.ValidateChildren()
        Me.CustomersBindingSource.EndEdit()
        ' EndEdit must come first so the edit in progress reaches the row (ValidateChildren
        ' before it, as Mono's EndEdit does not take the field being typed). Only Customers is
        ' written back; edits in the order grids are never saved.
        Me.CustomersTableAdapter.Update(Me.NorthwindDataSet.Customers)
    End Sub
End Class
