Imports System.ServiceProcess
Imports System.Management

Public Class frmSQLX

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strPath As String = "\root\Microsoft\SQLServer\ComputerManagement"
        Dim strQuery As String = "SqlService.ServiceName='MSSQL$SQLEXPRESS'," + _
                                 "SQLServiceType=1"
        Dim objServiceClass As Management.ManagementObject
        Dim objWMistate As Object
        Dim MyString As String

        objServiceClass = New ManagementObject(strPath, strQuery, Nothing)
        objWMistate = objServiceClass.Item("State")

        MyString = Nothing
        If objWMistate Is Nothing Then
            ' XP SP2 firewall bombed WMI query
            MyString = "The .\SQLEXPRESS instance is missing or not registered with WMI."
            MyString = MyString + vbCrLf + vbCrLf + _
                       "Click OK to attempt to continue or change the connection string."
        ElseIf CUInt(objWMistate) = 1 Then
            ' installed but not running
            MyString = "The .\SQLEXPRESS instance is installed but not running."
            MyString = MyString + vbCrLf + vbCrLf + _
                       "Click OK to attempt to start the MSSQL$SQLEXPRESS service."
        End If
        ' MyString stays Nothing for a running instance, so no box appears.
        If Not (MyString Is Nothing) Then MsgBox(MyString, MsgBoxStyle.Information, "MSSQL$SQLEXPRESS Instance Problem")

        ' 1=stopped or 4=running
        If objWMistate IsNot Nothing AndAlso CUInt(objWMistate) <> 4 Then
            ' Runs for every state except 4, including states that showed no message above.
            scSQLX.Start()
            Dim objTimeSpan As New TimeSpan(0, 0, 30)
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
    End Sub

    Private Sub bindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bindingNavigatorSaveItem.Click
        '. Save Customers Changes.
        Me.CustomersBindingSource.EndEdit()
        ' EndEdit must come first so the edit in progress reaches the row. Only Customers is
        ' written back; edits in the order grids are never saved.
        Me.CustomersTableAdapter.Update(Me.NorthwindDataSet.Customers)
    End Sub
End Class
