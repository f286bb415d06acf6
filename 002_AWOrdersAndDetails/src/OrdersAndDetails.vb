Public Class OrdersAndDetails

    ' Mono's DataGridView flag for a line being added from its new-row placeholder (Nothing where
    ' the grid has no such field).
    Private Shared ReadOnly m_AddingLine As Reflection.FieldInfo = GetType(DataGridView).GetField( _
        "new_row_editing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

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
            ' Deleted line items are written before their headers, the others after them (a new
            ' order's lines need their header stored).
            Me.SalesOrderDetailTableAdapter.Update(Me.AdventureWorksDataSet.SalesOrderDetail.Select("", "", DataViewRowState.Deleted))
            Me.SalesOrderHeaderTableAdapter.Update(Me.AdventureWorksDataSet.SalesOrderHeader)
            Me.SalesOrderDetailTableAdapter.Update(Me.AdventureWorksDataSet.SalesOrderDetail)
            Application.DoEvents()
            ' Reload both tables after saving so the screen shows rows as they are now stored. The
            ' lines are listed once both are in (no placeholder in the grid meanwhile, under Mono).
            RemoveHandler Me.SalesOrderHeaderBindingSource.CurrentChanged, AddressOf Me.SalesOrderHeaderBindingSource_CurrentChanged
            Me.SalesOrderDetailDataGridView.AllowUserToAddRows = False
            Me.SalesOrderHeaderTableAdapter.FillTop1000Headers(Me.AdventureWorksDataSet.SalesOrderHeader)
            Me.SalesOrderDetailTableAdapter.FillTop1000Details(Me.AdventureWorksDataSet.SalesOrderDetail)
            AddHandler Me.SalesOrderHeaderBindingSource.CurrentChanged, AddressOf Me.SalesOrderHeaderBindingSource_CurrentChanged
            Me.SalesOrderHeaderBindingSource_CurrentChanged(Me, EventArgs.Empty)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Update failed:" + vbCrLf + ex.Message, MsgBoxStyle.Exclamation, "AdventureWorks")
        End Try
    End Sub

    Private Sub OrdersAndDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SalesOrderHeaderTableAdapter.FillTop1000Headers(Me.AdventureWorksDataSet.SalesOrderHeader)
        Me.SalesOrderDetailTableAdapter.FillTop1000Details(Me.AdventureWorksDataSet.SalesOrderDetail)
        ' Under Mono a BindingSource chained through a relation loses it in InitializeComponent and
        ' keeps the old line's position when the header moves to an order with fewer lines ("list
        ' position"): the lines are bound to their table and follow the current header through a filter.
        Me.SalesOrderDetailBindingSource.DataSource = Me.AdventureWorksDataSet.SalesOrderDetail
        Me.SalesOrderDetailDataGridView.DataSource = Nothing
        Me.SalesOrderDetailDataGridView.DataSource = Me.SalesOrderDetailBindingSource
        AddHandler Me.SalesOrderHeaderBindingSource.CurrentChanged, AddressOf Me.SalesOrderHeaderBindingSource_CurrentChanged
        Me.SalesOrderHeaderBindingSource_CurrentChanged(Me, EventArgs.Empty)
        FormatCurrency()
        ' Mono's Binding parses a field's text with its column type's converter alone, which refuses
        ' an empty field and a C2 amount: validation stops there, so Save would miss the field being
        ' typed, and the user could not leave such a field. ParseField reads them as .NET does.
        For Each field As Control In Me.Controls
            For Each fieldBinding As Binding In field.DataBindings
                AddHandler fieldBinding.Parse, AddressOf ParseField
            Next
        Next
    End Sub

    Private Sub ParseField(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If e.DesiredType Is GetType(String) OrElse Not TypeOf e.Value Is String Then Return
        If CStr(e.Value) = "" Then
            e.Value = DBNull.Value
        ElseIf e.DesiredType Is GetType(Decimal) Then
            e.Value = Decimal.Parse(CStr(e.Value), Globalization.NumberStyles.Currency)
        End If
    End Sub

    ''' <summary>
    ''' Lists the current order's lines; a line added in the grid takes the order's SalesOrderID.
    ''' </summary>
    Private Sub SalesOrderHeaderBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim header As DataRowView = TryCast(Me.SalesOrderHeaderBindingSource.Current, DataRowView)
        ' The cell being typed goes to its line, and a line being added is ended under its own order,
        ' before the lines are listed anew (Mono's DataView keeps a line not ended through the filter
        ' change, under the next order, where Save would end another line and the refill drop it).
        Me.SalesOrderDetailDataGridView.EndEdit()
        Me.SalesOrderDetailBindingSource.EndEdit()
        ' Mono's grid starts a line on its new-row placeholder while its rows are listed anew: the
        ' placeholder is off until they are listed.
        Me.SalesOrderDetailDataGridView.AllowUserToAddRows = False
        If header Is Nothing Then
            Me.SalesOrderDetailBindingSource.Filter = "SalesOrderID IS NULL"
        Else
            Me.AdventureWorksDataSet.SalesOrderDetail.SalesOrderIDColumn.DefaultValue = header("SalesOrderID")
            Me.SalesOrderDetailBindingSource.Filter = "SalesOrderID = " & header("SalesOrderID").ToString()
        End If
        ' Mono's grid clears its flag for a line being added only in EndEdit or CancelEdit, each of
        ' which starts another line: it is cleared here, so that the placeholder comes back.
        If m_AddingLine IsNot Nothing Then m_AddingLine.SetValue(Me.SalesOrderDetailDataGridView, False)
        Me.SalesOrderDetailDataGridView.AllowUserToAddRows = True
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
        ' e.Row is the row the user just started (Mono raises the event before it would append the
        ' next new-row placeholder, so the row second from the end is the line above it).
        e.Row.Cells("rowguid").Value = System.Guid.NewGuid()
        e.Row.Cells("ModifiedDate").Value = Now()
        ' Mono's grid takes this line, its last row, for the placeholder: the first EndEdit would
        ' start another line and cancel this one. The placeholder is off until the lines are listed anew.
        Me.SalesOrderDetailDataGridView.AllowUserToAddRows = False
    End Sub

    Private Sub SalesOrderDetailDataGridView_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SalesOrderDetailDataGridView.RowEnter
        ' Entered from the current line, Mono's grid keeps the placeholder as its current cell while
        ' it puts the added line in its place, and then starts a second line that ends the first:
        ' without a current cell the added line becomes current.
        If m_AddingLine IsNot Nothing AndAlso e.RowIndex = Me.SalesOrderDetailBindingSource.Count Then
            Me.SalesOrderDetailDataGridView.CurrentCell = Nothing
        End If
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
