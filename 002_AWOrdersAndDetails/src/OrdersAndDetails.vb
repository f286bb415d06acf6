Public Class OrdersAndDetails

    Private Sub bindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bindingNavigatorSaveItem.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Application.DoEvents()
            ' Commit pending edits in the bound fields and the grid so that Update sees the value
            ' still being typed.
            Me.SalesOrderDetailBindingSource.EndEdit()
            Me.SalesOrderHeaderBindingSource.EndEdit()
            Me.SalesOrderDetailDataGridView.EndEdit()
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
        With Me.SalesOrderDetailDataGridView
            ' After UserAddedRow the grid appends a fresh new-row placeholder as the last row, so
            ' the row the user just started is second from the end.
            .Rows(.RowCount - 2).Cells("rowguid").Value = System.Guid.NewGuid()
            .Rows(.RowCount - 2).Cells("ModifiedDate").Value = Now()
        End With
    End Sub

    Private Sub bindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bindingNavigatorDeleteItem.Click
        Dim intResult As MsgBoxResult
        intResult = MsgBox("Are you sure you want to delete this order?", _
                        MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Delete OrderHeader and Details")
        If intResult = MsgBoxResult.Yes Then
        End If
    End Sub

End Class
