Public Class OrdersAndDetails

    Private Sub bindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bindingNavigatorSaveItem.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Application.DoEvents()
            ' Commit pending edits in the bound fields and the grid so that Update sees the value
            ' still being typed (ValidateChildren hands a field's text to its binding, as Mono's
            ' EndEdit does not); the grid first, so that its cell is in the row before the row ends.
            Me.ValidateChildren()
            Me.SalesOrderDetailDataGridView.EndEdit()
            Me.SalesOrderDetailBindingSource.EndEdit()
            Me.SalesOrderHeaderBindingSource.EndEdit()
            ' Line items are written before their headers.
            Me.SalesOrderDetailTableAdapter.Update(Me.AdventureWorksDataSet.SalesOrderDetail)
            Me.SalesOrderHeaderTableAdapter.Update(Me.AdventureWorksDataSet.SalesOrderHeader)
            Application.DoEvents()
            ' Reload both tables after saving so the screen shows rows as they are now stored.
            Me.SalesOrderHeaderTableAdapter.FillTop1000Headers(Me.AdventureWorksDataSet.SalesOrderHeader)
            Me.SalesOrderDetailTableAdapter.FillTop1000Details(Me.AdventureWorksDataSet.SalesOrderDetail)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Update failed:" + vbCrLf + ex.Message, MsgBoxStyle.Exclamation, "AdventureWorks")
        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SalesOrderHeaderTableAdapter.FillTop1000Headers(Me.AdventureWorksDataSet.SalesOrderHeader)
        Me.SalesOrderDetailTableAdapter.FillTop1000Details(Me.AdventureWorksDataSet.SalesOrderDetail)
        ' Under Mono the lines' relation member, set in InitializeComponent while the header
        ' BindingSource is still initializing, is dropped: set it again and rebind the grid to it.
        Me.SalesOrderDetailBindingSource.DataMember = "FK_SalesOrderDetail_SalesOrderHeader_SalesOrderID"
        Me.SalesOrderDetailDataGridView.DataSource = Nothing
        Me.SalesOrderDetailDataGridView.DataSource = Me.SalesOrderDetailBindingSource
        FormatCurrency()
    End Sub

    ''' <summary>
    ''' The four header money fields show as currency with two decimals, e.g. 1234.5 as $1,234.50
    ''' under en-US.
    ''' </summary>
    Private Sub FormatCurrency()
        Me.SubTotalTextBox.DataBindings("Text").FormattingEnabled = True
        Me.SubTotalTextBox.DataBindings("Text").FormatString = "C2"
        Me.TaxAmtTextBox.DataBindings("Text").FormattingEnabled = True
        Me.TaxAmtTextBox.DataBindings("Text").FormatString = "C2"
        Me.FreightTextBox.DataBindings("Text").FormattingEnabled = True
        Me.FreightTextBox.DataBindings("Text").FormatString = "C2"
        Me.TotalDueTextBox.DataBindings("Text").FormattingEnabled = True
        Me.TotalDueTextBox.DataBindings("Text").FormatString = "C2"
    End Sub

    Private Sub SalesOrderDetailDataGridView_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles SalesOrderDetailDataGridView.UserAddedRow
        ' e.Row is the row the user just started (Mono raises the event before it appends the
        ' next new-row placeholder, so the row second from the end is the line above it).
        e.Row.Cells("rowguid").Value = System.Guid.NewGuid()
        e.Row.Cells("ModifiedDate").Value = Now()
    End Sub

    Private Sub bindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bindingNavigatorDeleteItem.Click
        Dim intResult As MsgBoxResult
        intResult = MsgBox("Are you sure you want to delete this order?", _
                        MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Delete OrderHeader and Details")
        If intResult = MsgBoxResult.Yes Then
            ' The data set's relation does not cascade: the order's line items go with it here.
            Dim header As AdventureWorksDataSet.SalesOrderHeaderRow = _
                CType(CType(Me.SalesOrderHeaderBindingSource.Current, DataRowView).Row, AdventureWorksDataSet.SalesOrderHeaderRow)
            For Each line As AdventureWorksDataSet.SalesOrderDetailRow In header.GetSalesOrderDetailRows()
                line.Delete()
            Next
            Me.SalesOrderHeaderBindingSource.RemoveCurrent()
        End If
    End Sub

End Class
