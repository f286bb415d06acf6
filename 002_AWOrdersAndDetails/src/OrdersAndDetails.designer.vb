<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrdersAndDetails
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OrdersAndDetails))
        Dim SalesOrderIDLabel As System.Windows.Forms.Label
        Dim RevisionNumberLabel As System.Windows.Forms.Label
        Dim OrderDateLabel As System.Windows.Forms.Label
        Dim DueDateLabel As System.Windows.Forms.Label
        Dim ShipDateLabel As System.Windows.Forms.Label
        Dim OnlineOrderFlagLabel As System.Windows.Forms.Label
        Dim SalesOrderNumberLabel As System.Windows.Forms.Label
        Dim PurchaseOrderNumberLabel As System.Windows.Forms.Label
        Dim AccountNumberLabel As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim ContactIDLabel As System.Windows.Forms.Label
        Dim SalesPersonIDLabel As System.Windows.Forms.Label
        Dim TerritoryIDLabel As System.Windows.Forms.Label
        Dim BillToAddressIDLabel As System.Windows.Forms.Label
        Dim ShipToAddressIDLabel As System.Windows.Forms.Label
        Dim ShipMethodIDLabel As System.Windows.Forms.Label
        Dim CreditCardIDLabel As System.Windows.Forms.Label
        Dim CreditCardApprovalCodeLabel As System.Windows.Forms.Label
        Dim CurrencyRateIDLabel As System.Windows.Forms.Label
        Dim SubTotalLabel As System.Windows.Forms.Label
        Dim TaxAmtLabel As System.Windows.Forms.Label
        Dim FreightLabel As System.Windows.Forms.Label
        Dim TotalDueLabel As System.Windows.Forms.Label
        Dim CommentLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim StatusLabel As System.Windows.Forms.Label
        Dim ModifiedDateLabel As System.Windows.Forms.Label
        Me.AdventureWorksDataSet = New AWOrdersAndDetails.AdventureWorksDataSet
        Me.SalesOrderHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesOrderHeaderTableAdapter = New AWOrdersAndDetails.AdventureWorksDataSetTableAdapters.SalesOrderHeaderTableAdapter
        Me.SalesOrderHeaderBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.bindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.bindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.bindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.bindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.bindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.bindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.bindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.bindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.bindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.bindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.bindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.bindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.SalesOrderIDTextBox = New System.Windows.Forms.TextBox
        Me.RevisionNumberTextBox = New System.Windows.Forms.TextBox
        Me.OrderDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.DueDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.ShipDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.OnlineOrderFlagCheckBox = New System.Windows.Forms.CheckBox
        Me.SalesOrderNumberTextBox = New System.Windows.Forms.TextBox
        Me.PurchaseOrderNumberTextBox = New System.Windows.Forms.TextBox
        Me.AccountNumberTextBox = New System.Windows.Forms.TextBox
        Me.CustomerIDTextBox = New System.Windows.Forms.TextBox
        Me.ContactIDTextBox = New System.Windows.Forms.TextBox
        Me.SalesPersonIDTextBox = New System.Windows.Forms.TextBox
        Me.TerritoryIDTextBox = New System.Windows.Forms.TextBox
        Me.BillToAddressIDTextBox = New System.Windows.Forms.TextBox
        Me.ShipToAddressIDTextBox = New System.Windows.Forms.TextBox
        Me.ShipMethodIDTextBox = New System.Windows.Forms.TextBox
        Me.CreditCardIDTextBox = New System.Windows.Forms.TextBox
        Me.CreditCardApprovalCodeTextBox = New System.Windows.Forms.TextBox
        Me.CurrencyRateIDTextBox = New System.Windows.Forms.TextBox
        Me.SubTotalTextBox = New System.Windows.Forms.TextBox
        Me.TaxAmtTextBox = New System.Windows.Forms.TextBox
        Me.FreightTextBox = New System.Windows.Forms.TextBox
        Me.TotalDueTextBox = New System.Windows.Forms.TextBox
        Me.CommentTextBox = New System.Windows.Forms.TextBox
        Me.StatusTextBox = New System.Windows.Forms.TextBox
        Me.SalesOrderDetailTableAdapter = New AWOrdersAndDetails.AdventureWorksDataSetTableAdapters.SalesOrderDetailTableAdapter
        Me.SalesOrderDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesOrderDetailDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ModifiedDateTextBox = New System.Windows.Forms.TextBox
        SalesOrderIDLabel = New System.Windows.Forms.Label
        RevisionNumberLabel = New System.Windows.Forms.Label
        OrderDateLabel = New System.Windows.Forms.Label
        DueDateLabel = New System.Windows.Forms.Label
        ShipDateLabel = New System.Windows.Forms.Label
        OnlineOrderFlagLabel = New System.Windows.Forms.Label
        SalesOrderNumberLabel = New System.Windows.Forms.Label
        PurchaseOrderNumberLabel = New System.Windows.Forms.Label
        AccountNumberLabel = New System.Windows.Forms.Label
        CustomerIDLabel = New System.Windows.Forms.Label
        ContactIDLabel = New System.Windows.Forms.Label
        SalesPersonIDLabel = New System.Windows.Forms.Label
        TerritoryIDLabel = New System.Windows.Forms.Label
        BillToAddressIDLabel = New System.Windows.Forms.Label
        ShipToAddressIDLabel = New System.Windows.Forms.Label
        ShipMethodIDLabel = New System.Windows.Forms.Label
        CreditCardIDLabel = New System.Windows.Forms.Label
        CreditCardApprovalCodeLabel = New System.Windows.Forms.Label
        CurrencyRateIDLabel = New System.Windows.Forms.Label
        SubTotalLabel = New System.Windows.Forms.Label
        TaxAmtLabel = New System.Windows.Forms.Label
        FreightLabel = New System.Windows.Forms.Label
        TotalDueLabel = New System.Windows.Forms.Label
        CommentLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        ModifiedDateLabel = New System.Windows.Forms.Label
        CType(Me.AdventureWorksDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesOrderHeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesOrderHeaderBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SalesOrderHeaderBindingNavigator.SuspendLayout()
        CType(Me.SalesOrderDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesOrderDetailDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SalesOrderIDLabel
        '
        SalesOrderIDLabel.AutoSize = True
        SalesOrderIDLabel.Location = New System.Drawing.Point(33, 43)
        SalesOrderIDLabel.Name = "SalesOrderIDLabel"
        SalesOrderIDLabel.Size = New System.Drawing.Size(82, 14)
        SalesOrderIDLabel.TabIndex = 1
        SalesOrderIDLabel.Text = "Sales Order ID:"
        '
        'RevisionNumberLabel
        '
        RevisionNumberLabel.AutoSize = True
        RevisionNumberLabel.Location = New System.Drawing.Point(220, 43)
        RevisionNumberLabel.Name = "RevisionNumberLabel"
        RevisionNumberLabel.Size = New System.Drawing.Size(94, 14)
        RevisionNumberLabel.TabIndex = 3
        RevisionNumberLabel.Text = "Revision Number:"
        '
        'OrderDateLabel
        '
        OrderDateLabel.AutoSize = True
        OrderDateLabel.Location = New System.Drawing.Point(33, 179)
        OrderDateLabel.Name = "OrderDateLabel"
        OrderDateLabel.Size = New System.Drawing.Size(63, 14)
        OrderDateLabel.TabIndex = 5
        OrderDateLabel.Text = "Order Date:"
        '
        'DueDateLabel
        '
        DueDateLabel.AutoSize = True
        DueDateLabel.Location = New System.Drawing.Point(33, 206)
        DueDateLabel.Name = "DueDateLabel"
        DueDateLabel.Size = New System.Drawing.Size(55, 14)
        DueDateLabel.TabIndex = 7
        DueDateLabel.Text = "Due Date:"
        '
        'ShipDateLabel
        '
        ShipDateLabel.AutoSize = True
        ShipDateLabel.Location = New System.Drawing.Point(33, 233)
        ShipDateLabel.Name = "ShipDateLabel"
        ShipDateLabel.Size = New System.Drawing.Size(57, 14)
        ShipDateLabel.TabIndex = 9
        ShipDateLabel.Text = "Ship Date:"
        '
        'OnlineOrderFlagLabel
        '
        OnlineOrderFlagLabel.AutoSize = True
        OnlineOrderFlagLabel.Location = New System.Drawing.Point(217, 70)
        OnlineOrderFlagLabel.Name = "OnlineOrderFlagLabel"
        OnlineOrderFlagLabel.Size = New System.Drawing.Size(97, 14)
        OnlineOrderFlagLabel.TabIndex = 13
        OnlineOrderFlagLabel.Text = "Online Order Flag:"
        '
        'SalesOrderNumberLabel
        '
        SalesOrderNumberLabel.AutoSize = True
        SalesOrderNumberLabel.Location = New System.Drawing.Point(417, 43)
        SalesOrderNumberLabel.Name = "SalesOrderNumberLabel"
        SalesOrderNumberLabel.Size = New System.Drawing.Size(111, 14)
        SalesOrderNumberLabel.TabIndex = 15
        SalesOrderNumberLabel.Text = "Sales Order Number:"
        '
        'PurchaseOrderNumberLabel
        '
        PurchaseOrderNumberLabel.AutoSize = True
        PurchaseOrderNumberLabel.Location = New System.Drawing.Point(398, 70)
        PurchaseOrderNumberLabel.Name = "PurchaseOrderNumberLabel"
        PurchaseOrderNumberLabel.Size = New System.Drawing.Size(130, 14)
        PurchaseOrderNumberLabel.TabIndex = 17
        PurchaseOrderNumberLabel.Text = "Purchase Order Number:"
        '
        'AccountNumberLabel
        '
        AccountNumberLabel.AutoSize = True
        AccountNumberLabel.Location = New System.Drawing.Point(33, 98)
        AccountNumberLabel.Name = "AccountNumberLabel"
        AccountNumberLabel.Size = New System.Drawing.Size(92, 14)
        AccountNumberLabel.TabIndex = 19
        AccountNumberLabel.Text = "Account Number:"
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.Location = New System.Drawing.Point(243, 98)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(71, 14)
        CustomerIDLabel.TabIndex = 21
        CustomerIDLabel.Text = "Customer ID:"
        '
        'ContactIDLabel
        '
        ContactIDLabel.AutoSize = True
        ContactIDLabel.Location = New System.Drawing.Point(461, 101)
        ContactIDLabel.Name = "ContactIDLabel"
        ContactIDLabel.Size = New System.Drawing.Size(61, 14)
        ContactIDLabel.TabIndex = 23
        ContactIDLabel.Text = "Contact ID:"
        '
        'SalesPersonIDLabel
        '
        SalesPersonIDLabel.AutoSize = True
        SalesPersonIDLabel.Location = New System.Drawing.Point(33, 126)
        SalesPersonIDLabel.Name = "SalesPersonIDLabel"
        SalesPersonIDLabel.Size = New System.Drawing.Size(89, 14)
        SalesPersonIDLabel.TabIndex = 25
        SalesPersonIDLabel.Text = "Sales Person ID:"
        '
        'TerritoryIDLabel
        '
        TerritoryIDLabel.AutoSize = True
        TerritoryIDLabel.Location = New System.Drawing.Point(250, 126)
        TerritoryIDLabel.Name = "TerritoryIDLabel"
        TerritoryIDLabel.Size = New System.Drawing.Size(64, 14)
        TerritoryIDLabel.TabIndex = 27
        TerritoryIDLabel.Text = "Territory ID:"
        '
        'BillToAddressIDLabel
        '
        BillToAddressIDLabel.AutoSize = True
        BillToAddressIDLabel.Location = New System.Drawing.Point(33, 152)
        BillToAddressIDLabel.Name = "BillToAddressIDLabel"
        BillToAddressIDLabel.Size = New System.Drawing.Size(98, 14)
        BillToAddressIDLabel.TabIndex = 29
        BillToAddressIDLabel.Text = "Bill To Address ID:"
        '
        'ShipToAddressIDLabel
        '
        ShipToAddressIDLabel.AutoSize = True
        ShipToAddressIDLabel.Location = New System.Drawing.Point(234, 152)
        ShipToAddressIDLabel.Name = "ShipToAddressIDLabel"
        ShipToAddressIDLabel.Size = New System.Drawing.Size(105, 14)
        ShipToAddressIDLabel.TabIndex = 31
        ShipToAddressIDLabel.Text = "Ship To Address ID:"
        '
        'ShipMethodIDLabel
        '
        ShipMethodIDLabel.AutoSize = True
        ShipMethodIDLabel.Location = New System.Drawing.Point(440, 152)
        ShipMethodIDLabel.Name = "ShipMethodIDLabel"
        ShipMethodIDLabel.Size = New System.Drawing.Size(85, 14)
        ShipMethodIDLabel.TabIndex = 33
        ShipMethodIDLabel.Text = "Ship Method ID:"
        '
        'CreditCardIDLabel
        '
        CreditCardIDLabel.AutoSize = True
        CreditCardIDLabel.Location = New System.Drawing.Point(432, 181)
        CreditCardIDLabel.Name = "CreditCardIDLabel"
        CreditCardIDLabel.Size = New System.Drawing.Size(79, 14)
        CreditCardIDLabel.TabIndex = 35
        CreditCardIDLabel.Text = "Credit Card ID:"
        '
        'CreditCardApprovalCodeLabel
        '
        CreditCardApprovalCodeLabel.AutoSize = True
        CreditCardApprovalCodeLabel.Location = New System.Drawing.Point(373, 208)
        CreditCardApprovalCodeLabel.Name = "CreditCardApprovalCodeLabel"
        CreditCardApprovalCodeLabel.Size = New System.Drawing.Size(143, 14)
        CreditCardApprovalCodeLabel.TabIndex = 37
        CreditCardApprovalCodeLabel.Text = "Credit Card Approval Code:"
        '
        'CurrencyRateIDLabel
        '
        CurrencyRateIDLabel.AutoSize = True
        CurrencyRateIDLabel.Location = New System.Drawing.Point(457, 233)
        CurrencyRateIDLabel.Name = "CurrencyRateIDLabel"
        CurrencyRateIDLabel.Size = New System.Drawing.Size(95, 14)
        CurrencyRateIDLabel.TabIndex = 39
        CurrencyRateIDLabel.Text = "Currency Rate ID:"
        '
        'SubTotalLabel
        '
        SubTotalLabel.AutoSize = True
        SubTotalLabel.Location = New System.Drawing.Point(33, 260)
        SubTotalLabel.Name = "SubTotalLabel"
        SubTotalLabel.Size = New System.Drawing.Size(56, 14)
        SubTotalLabel.TabIndex = 41
        SubTotalLabel.Text = "Sub Total:"
        '
        'TaxAmtLabel
        '
        TaxAmtLabel.AutoSize = True
        TaxAmtLabel.Location = New System.Drawing.Point(199, 260)
        TaxAmtLabel.Name = "TaxAmtLabel"
        TaxAmtLabel.Size = New System.Drawing.Size(49, 14)
        TaxAmtLabel.TabIndex = 43
        TaxAmtLabel.Text = "Tax Amt:"
        '
        'FreightLabel
        '
        FreightLabel.AutoSize = True
        FreightLabel.Location = New System.Drawing.Point(347, 260)
        FreightLabel.Name = "FreightLabel"
        FreightLabel.Size = New System.Drawing.Size(43, 14)
        FreightLabel.TabIndex = 45
        FreightLabel.Text = "Freight:"
        '
        'TotalDueLabel
        '
        TotalDueLabel.AutoSize = True
        TotalDueLabel.Location = New System.Drawing.Point(478, 260)
        TotalDueLabel.Name = "TotalDueLabel"
        TotalDueLabel.Size = New System.Drawing.Size(56, 14)
        TotalDueLabel.TabIndex = 47
        TotalDueLabel.Text = "Total Due:"
        '
        'CommentLabel
        '
        CommentLabel.AutoSize = True
        CommentLabel.Location = New System.Drawing.Point(33, 287)
        CommentLabel.Name = "CommentLabel"
        CommentLabel.Size = New System.Drawing.Size(56, 14)
        CommentLabel.TabIndex = 49
        CommentLabel.Text = "Comment:"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(33, 70)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(39, 14)
        StatusLabel.TabIndex = 55
        StatusLabel.Text = "Status:"
        '
        'ModifiedDateLabel
        '
        ModifiedDateLabel.AutoSize = True
        ModifiedDateLabel.Location = New System.Drawing.Point(399, 290)
        ModifiedDateLabel.Name = "ModifiedDateLabel"
        ModifiedDateLabel.Size = New System.Drawing.Size(77, 14)
        ModifiedDateLabel.TabIndex = 56
        ModifiedDateLabel.Text = "Modified Date:"
        '
        'AdventureWorksDataSet
        '
        Me.AdventureWorksDataSet.DataSetName = "AdventureWorksDataSet"
        '
        'SalesOrderHeaderBindingSource
        '
        Me.SalesOrderHeaderBindingSource.DataMember = "SalesOrderHeader"
        Me.SalesOrderHeaderBindingSource.DataSource = Me.AdventureWorksDataSet
        '
        'SalesOrderHeaderTableAdapter
        '
        Me.SalesOrderHeaderTableAdapter.ClearBeforeFill = True
        '
        'SalesOrderHeaderBindingNavigator
        '
        Me.SalesOrderHeaderBindingNavigator.AddNewItem = Me.bindingNavigatorAddNewItem
        Me.SalesOrderHeaderBindingNavigator.BindingSource = Me.SalesOrderHeaderBindingSource
        Me.SalesOrderHeaderBindingNavigator.CountItem = Me.bindingNavigatorCountItem
        Me.SalesOrderHeaderBindingNavigator.CountItemFormat = "of {0}"
        Me.SalesOrderHeaderBindingNavigator.DeleteItem = Nothing
        Me.SalesOrderHeaderBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.bindingNavigatorMoveFirstItem, Me.bindingNavigatorMovePreviousItem, Me.bindingNavigatorSeparator, Me.bindingNavigatorPositionItem, Me.bindingNavigatorCountItem, Me.bindingNavigatorSeparator1, Me.bindingNavigatorMoveNextItem, Me.bindingNavigatorMoveLastItem, Me.bindingNavigatorSeparator2, Me.bindingNavigatorAddNewItem, Me.bindingNavigatorDeleteItem, Me.bindingNavigatorSaveItem})
        Me.SalesOrderHeaderBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SalesOrderHeaderBindingNavigator.MoveFirstItem = Me.bindingNavigatorMoveFirstItem
        Me.SalesOrderHeaderBindingNavigator.MoveLastItem = Me.bindingNavigatorMoveLastItem
        Me.SalesOrderHeaderBindingNavigator.MoveNextItem = Me.bindingNavigatorMoveNextItem
        Me.SalesOrderHeaderBindingNavigator.MovePreviousItem = Me.bindingNavigatorMovePreviousItem
        Me.SalesOrderHeaderBindingNavigator.Name = "SalesOrderHeaderBindingNavigator"
        Me.SalesOrderHeaderBindingNavigator.PositionItem = Me.bindingNavigatorPositionItem
        Me.SalesOrderHeaderBindingNavigator.TabIndex = 0
        Me.SalesOrderHeaderBindingNavigator.Text = "BindingNavigator1"
        '
        'bindingNavigatorAddNewItem
        '
        Me.bindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bindingNavigatorAddNewItem.Image = CType(resources.GetObject("bindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.bindingNavigatorAddNewItem.Name = "bindingNavigatorAddNewItem"
        Me.bindingNavigatorAddNewItem.Text = "Add new"
        '
        'bindingNavigatorCountItem
        '
        Me.bindingNavigatorCountItem.Name = "bindingNavigatorCountItem"
        Me.bindingNavigatorCountItem.Text = "of {0}"
        Me.bindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'bindingNavigatorDeleteItem
        '
        Me.bindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bindingNavigatorDeleteItem.Image = CType(resources.GetObject("bindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.bindingNavigatorDeleteItem.Name = "bindingNavigatorDeleteItem"
        Me.bindingNavigatorDeleteItem.Text = "Delete"
        '
        'bindingNavigatorMoveFirstItem
        '
        Me.bindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("bindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.bindingNavigatorMoveFirstItem.Name = "bindingNavigatorMoveFirstItem"
        Me.bindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'bindingNavigatorMovePreviousItem
        '
        Me.bindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("bindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.bindingNavigatorMovePreviousItem.Name = "bindingNavigatorMovePreviousItem"
        Me.bindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'bindingNavigatorSeparator
        '
        Me.bindingNavigatorSeparator.Name = "bindingNavigatorSeparator"
        '
        'bindingNavigatorPositionItem
        '
        Me.bindingNavigatorPositionItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
        Me.bindingNavigatorPositionItem.Name = "bindingNavigatorPositionItem"
        Me.bindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 25)
        Me.bindingNavigatorPositionItem.Text = "0"
        Me.bindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'bindingNavigatorSeparator1
        '
        Me.bindingNavigatorSeparator1.Name = "bindingNavigatorSeparator1"
        '
        'bindingNavigatorMoveNextItem
        '
        Me.bindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bindingNavigatorMoveNextItem.Image = CType(resources.GetObject("bindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.bindingNavigatorMoveNextItem.Name = "bindingNavigatorMoveNextItem"
        Me.bindingNavigatorMoveNextItem.Text = "Move next"
        '
        'bindingNavigatorMoveLastItem
        '
        Me.bindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bindingNavigatorMoveLastItem.Image = CType(resources.GetObject("bindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.bindingNavigatorMoveLastItem.Name = "bindingNavigatorMoveLastItem"
        Me.bindingNavigatorMoveLastItem.Text = "Move last"
        '
        'bindingNavigatorSeparator2
        '
        Me.bindingNavigatorSeparator2.Name = "bindingNavigatorSeparator2"
        '
        'bindingNavigatorSaveItem
        '
        Me.bindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bindingNavigatorSaveItem.Image = CType(resources.GetObject("bindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.bindingNavigatorSaveItem.Name = "bindingNavigatorSaveItem"
        Me.bindingNavigatorSaveItem.Text = "Save Data"
        '
        'SalesOrderIDTextBox
        '
        Me.SalesOrderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "SalesOrderID", True))
        Me.SalesOrderIDTextBox.Location = New System.Drawing.Point(130, 40)
        Me.SalesOrderIDTextBox.Name = "SalesOrderIDTextBox"
        Me.SalesOrderIDTextBox.Size = New System.Drawing.Size(71, 20)
        Me.SalesOrderIDTextBox.TabIndex = 2
        '
        'RevisionNumberTextBox
        '
        Me.RevisionNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "RevisionNumber", True))
        Me.RevisionNumberTextBox.Location = New System.Drawing.Point(312, 40)
        Me.RevisionNumberTextBox.Name = "RevisionNumberTextBox"
        Me.RevisionNumberTextBox.ReadOnly = True
        Me.RevisionNumberTextBox.Size = New System.Drawing.Size(60, 20)
        Me.RevisionNumberTextBox.TabIndex = 4
        '
        'OrderDateDateTimePicker
        '
        Me.OrderDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SalesOrderHeaderBindingSource, "OrderDate", True))
        Me.OrderDateDateTimePicker.Location = New System.Drawing.Point(131, 175)
        Me.OrderDateDateTimePicker.Name = "OrderDateDateTimePicker"
        Me.OrderDateDateTimePicker.TabIndex = 6
        '
        'DueDateDateTimePicker
        '
        Me.DueDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SalesOrderHeaderBindingSource, "DueDate", True))
        Me.DueDateDateTimePicker.Location = New System.Drawing.Point(131, 202)
        Me.DueDateDateTimePicker.Name = "DueDateDateTimePicker"
        Me.DueDateDateTimePicker.TabIndex = 8
        '
        'ShipDateDateTimePicker
        '
        Me.ShipDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SalesOrderHeaderBindingSource, "ShipDate", True))
        Me.ShipDateDateTimePicker.Location = New System.Drawing.Point(131, 229)
        Me.ShipDateDateTimePicker.Name = "ShipDateDateTimePicker"
        Me.ShipDateDateTimePicker.TabIndex = 10
        '
        'OnlineOrderFlagCheckBox
        '
        Me.OnlineOrderFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.SalesOrderHeaderBindingSource, "OnlineOrderFlag", True))
        Me.OnlineOrderFlagCheckBox.Location = New System.Drawing.Point(312, 66)
        Me.OnlineOrderFlagCheckBox.Name = "OnlineOrderFlagCheckBox"
        Me.OnlineOrderFlagCheckBox.Size = New System.Drawing.Size(15, 20)
        Me.OnlineOrderFlagCheckBox.TabIndex = 14
        '
        'SalesOrderNumberTextBox
        '
        Me.SalesOrderNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "SalesOrderNumber", True))
        Me.SalesOrderNumberTextBox.Location = New System.Drawing.Point(528, 40)
        Me.SalesOrderNumberTextBox.Name = "SalesOrderNumberTextBox"
        Me.SalesOrderNumberTextBox.ReadOnly = True
        Me.SalesOrderNumberTextBox.Size = New System.Drawing.Size(71, 20)
        Me.SalesOrderNumberTextBox.TabIndex = 16
        '
        'PurchaseOrderNumberTextBox
        '
        Me.PurchaseOrderNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "PurchaseOrderNumber", True))
        Me.PurchaseOrderNumberTextBox.Location = New System.Drawing.Point(528, 66)
        Me.PurchaseOrderNumberTextBox.Name = "PurchaseOrderNumberTextBox"
        Me.PurchaseOrderNumberTextBox.Size = New System.Drawing.Size(71, 20)
        Me.PurchaseOrderNumberTextBox.TabIndex = 18
        '
        'AccountNumberTextBox
        '
        Me.AccountNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "AccountNumber", True))
        Me.AccountNumberTextBox.Location = New System.Drawing.Point(131, 95)
        Me.AccountNumberTextBox.Name = "AccountNumberTextBox"
        Me.AccountNumberTextBox.ReadOnly = True
        Me.AccountNumberTextBox.Size = New System.Drawing.Size(71, 20)
        Me.AccountNumberTextBox.TabIndex = 20
        '
        'CustomerIDTextBox
        '
        Me.CustomerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "CustomerID", True))
        Me.CustomerIDTextBox.Location = New System.Drawing.Point(312, 95)
        Me.CustomerIDTextBox.Name = "CustomerIDTextBox"
        Me.CustomerIDTextBox.Size = New System.Drawing.Size(60, 20)
        Me.CustomerIDTextBox.TabIndex = 22
        '
        'ContactIDTextBox
        '
        Me.ContactIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "ContactID", True))
        Me.ContactIDTextBox.Location = New System.Drawing.Point(528, 98)
        Me.ContactIDTextBox.Name = "ContactIDTextBox"
        Me.ContactIDTextBox.Size = New System.Drawing.Size(71, 20)
        Me.ContactIDTextBox.TabIndex = 24
        '
        'SalesPersonIDTextBox
        '
        Me.SalesPersonIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "SalesPersonID", True))
        Me.SalesPersonIDTextBox.Location = New System.Drawing.Point(131, 123)
        Me.SalesPersonIDTextBox.Name = "SalesPersonIDTextBox"
        Me.SalesPersonIDTextBox.Size = New System.Drawing.Size(71, 20)
        Me.SalesPersonIDTextBox.TabIndex = 26
        '
        'TerritoryIDTextBox
        '
        Me.TerritoryIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "TerritoryID", True))
        Me.TerritoryIDTextBox.Location = New System.Drawing.Point(312, 123)
        Me.TerritoryIDTextBox.Name = "TerritoryIDTextBox"
        Me.TerritoryIDTextBox.Size = New System.Drawing.Size(60, 20)
        Me.TerritoryIDTextBox.TabIndex = 28
        '
        'BillToAddressIDTextBox
        '
        Me.BillToAddressIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "BillToAddressID", True))
        Me.BillToAddressIDTextBox.Location = New System.Drawing.Point(130, 149)
        Me.BillToAddressIDTextBox.Name = "BillToAddressIDTextBox"
        Me.BillToAddressIDTextBox.Size = New System.Drawing.Size(71, 20)
        Me.BillToAddressIDTextBox.TabIndex = 30
        '
        'ShipToAddressIDTextBox
        '
        Me.ShipToAddressIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "ShipToAddressID", True))
        Me.ShipToAddressIDTextBox.Location = New System.Drawing.Point(336, 149)
        Me.ShipToAddressIDTextBox.Name = "ShipToAddressIDTextBox"
        Me.ShipToAddressIDTextBox.Size = New System.Drawing.Size(74, 20)
        Me.ShipToAddressIDTextBox.TabIndex = 32
        '
        'ShipMethodIDTextBox
        '
        Me.ShipMethodIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "ShipMethodID", True))
        Me.ShipMethodIDTextBox.Location = New System.Drawing.Point(528, 149)
        Me.ShipMethodIDTextBox.Name = "ShipMethodIDTextBox"
        Me.ShipMethodIDTextBox.Size = New System.Drawing.Size(71, 20)
        Me.ShipMethodIDTextBox.TabIndex = 34
        '
        'CreditCardIDTextBox
        '
        Me.CreditCardIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "CreditCardID", True))
        Me.CreditCardIDTextBox.Location = New System.Drawing.Point(509, 178)
        Me.CreditCardIDTextBox.Name = "CreditCardIDTextBox"
        Me.CreditCardIDTextBox.Size = New System.Drawing.Size(90, 20)
        Me.CreditCardIDTextBox.TabIndex = 36
        '
        'CreditCardApprovalCodeTextBox
        '
        Me.CreditCardApprovalCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "CreditCardApprovalCode", True))
        Me.CreditCardApprovalCodeTextBox.Location = New System.Drawing.Point(509, 204)
        Me.CreditCardApprovalCodeTextBox.Name = "CreditCardApprovalCodeTextBox"
        Me.CreditCardApprovalCodeTextBox.Size = New System.Drawing.Size(90, 20)
        Me.CreditCardApprovalCodeTextBox.TabIndex = 38
        '
        'CurrencyRateIDTextBox
        '
        Me.CurrencyRateIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "CurrencyRateID", True))
        Me.CurrencyRateIDTextBox.Location = New System.Drawing.Point(558, 230)
        Me.CurrencyRateIDTextBox.Name = "CurrencyRateIDTextBox"
        Me.CurrencyRateIDTextBox.Size = New System.Drawing.Size(41, 20)
        Me.CurrencyRateIDTextBox.TabIndex = 40
        '
        'SubTotalTextBox
        '
        Me.SubTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "SubTotal", True))
        Me.SubTotalTextBox.Location = New System.Drawing.Point(96, 257)
        Me.SubTotalTextBox.Name = "SubTotalTextBox"
        Me.SubTotalTextBox.ReadOnly = True
        Me.SubTotalTextBox.Size = New System.Drawing.Size(76, 20)
        Me.SubTotalTextBox.TabIndex = 42
        '
        'TaxAmtTextBox
        '
        Me.TaxAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "TaxAmt", True))
        Me.TaxAmtTextBox.Location = New System.Drawing.Point(254, 257)
        Me.TaxAmtTextBox.Name = "TaxAmtTextBox"
        Me.TaxAmtTextBox.Size = New System.Drawing.Size(77, 20)
        Me.TaxAmtTextBox.TabIndex = 44
        '
        'FreightTextBox
        '
        Me.FreightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "Freight", True))
        Me.FreightTextBox.Location = New System.Drawing.Point(396, 257)
        Me.FreightTextBox.Name = "FreightTextBox"
        Me.FreightTextBox.Size = New System.Drawing.Size(65, 20)
        Me.FreightTextBox.TabIndex = 46
        '
        'TotalDueTextBox
        '
        Me.TotalDueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "TotalDue", True))
        Me.TotalDueTextBox.Location = New System.Drawing.Point(540, 257)
        Me.TotalDueTextBox.Name = "TotalDueTextBox"
        Me.TotalDueTextBox.ReadOnly = True
        Me.TotalDueTextBox.Size = New System.Drawing.Size(60, 20)
        Me.TotalDueTextBox.TabIndex = 48
        '
        'CommentTextBox
        '
        Me.CommentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "Comment", True))
        Me.CommentTextBox.Location = New System.Drawing.Point(95, 284)
        Me.CommentTextBox.Name = "CommentTextBox"
        Me.CommentTextBox.Size = New System.Drawing.Size(236, 20)
        Me.CommentTextBox.TabIndex = 50
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "Status", True))
        Me.StatusTextBox.Location = New System.Drawing.Point(130, 67)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(71, 20)
        Me.StatusTextBox.TabIndex = 56
        '
        'SalesOrderDetailTableAdapter
        '
        Me.SalesOrderDetailTableAdapter.ClearBeforeFill = True
        '
        'SalesOrderDetailBindingSource
        '
        Me.SalesOrderDetailBindingSource.DataMember = "FK_SalesOrderDetail_SalesOrderHeader_SalesOrderID"
        Me.SalesOrderDetailBindingSource.DataSource = Me.SalesOrderHeaderBindingSource
        '
        'SalesOrderDetailDataGridView
        '
        Me.SalesOrderDetailDataGridView.AutoGenerateColumns = False
        Me.SalesOrderDetailDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.SalesOrderDetailDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.SalesOrderDetailDataGridView.DataSource = Me.SalesOrderDetailBindingSource
        Me.SalesOrderDetailDataGridView.Location = New System.Drawing.Point(34, 323)
        Me.SalesOrderDetailDataGridView.Name = "SalesOrderDetailDataGridView"
        Me.SalesOrderDetailDataGridView.RowHeadersWidth = 30
        Me.SalesOrderDetailDataGridView.Size = New System.Drawing.Size(567, 134)
        Me.SalesOrderDetailDataGridView.TabIndex = 56
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SalesOrderID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Sales Order ID"
        Me.DataGridViewTextBoxColumn1.Name = "SalesOrderID"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 77
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LineNumber"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Line Number"
        Me.DataGridViewTextBoxColumn2.Name = "LineNumber"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 68
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "OrderQty"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Order Qty"
        Me.DataGridViewTextBoxColumn3.Name = "OrderQty"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 53
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ProductID"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Product ID"
        Me.DataGridViewTextBoxColumn4.Name = "ProductID"
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 59
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SpecialOfferID"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Special Offer ID"
        Me.DataGridViewTextBoxColumn5.Name = "SpecialOfferID"
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 83
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle1.Format = "C2"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn6.HeaderText = "Unit Price"
        Me.DataGridViewTextBoxColumn6.Name = "UnitPrice"
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 54
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "UnitPriceDiscount"
        DataGridViewCellStyle2.Format = "P1"
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn7.HeaderText = "Unit Price Discount"
        Me.DataGridViewTextBoxColumn7.Name = "UnitPriceDiscount"
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 99
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LineTotal"
        DataGridViewCellStyle3.Format = "C2"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn8.HeaderText = "Line Total"
        Me.DataGridViewTextBoxColumn8.Name = "LineTotal"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 55
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "rowguid"
        Me.DataGridViewTextBoxColumn9.HeaderText = "rowguid"
        Me.DataGridViewTextBoxColumn9.Name = "rowguid"
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 63
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CarrierTrackingNumber"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Carrier Tracking Number"
        Me.DataGridViewTextBoxColumn10.Name = "CarrierTrackingNumber"
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Width = 123
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ModifiedDate"
        DataGridViewCellStyle4.Format = "d"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn11.HeaderText = "Modified Date"
        Me.DataGridViewTextBoxColumn11.Name = "ModifiedDate"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Width = 74
        '
        'ModifiedDateTextBox
        '
        Me.ModifiedDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesOrderHeaderBindingSource, "ModifiedDate", True))
        Me.ModifiedDateTextBox.Location = New System.Drawing.Point(476, 287)
        Me.ModifiedDateTextBox.Name = "ModifiedDateTextBox"
        Me.ModifiedDateTextBox.ReadOnly = True
        Me.ModifiedDateTextBox.Size = New System.Drawing.Size(123, 20)
        Me.ModifiedDateTextBox.TabIndex = 57
        '
        'OrdersAndDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(632, 477)
        Me.Controls.Add(ModifiedDateLabel)
        Me.Controls.Add(Me.ModifiedDateTextBox)
        Me.Controls.Add(Me.SalesOrderDetailDataGridView)
        Me.Controls.Add(StatusLabel)
        Me.Controls.Add(Me.StatusTextBox)
        Me.Controls.Add(SalesOrderIDLabel)
        Me.Controls.Add(Me.SalesOrderIDTextBox)
        Me.Controls.Add(Me.RevisionNumberTextBox)
        Me.Controls.Add(OrderDateLabel)
        Me.Controls.Add(Me.OrderDateDateTimePicker)
        Me.Controls.Add(DueDateLabel)
        Me.Controls.Add(Me.DueDateDateTimePicker)
        Me.Controls.Add(ShipDateLabel)
        Me.Controls.Add(Me.ShipDateDateTimePicker)
        Me.Controls.Add(Me.OnlineOrderFlagCheckBox)
        Me.Controls.Add(Me.SalesOrderNumberTextBox)
        Me.Controls.Add(Me.PurchaseOrderNumberTextBox)
        Me.Controls.Add(AccountNumberLabel)
        Me.Controls.Add(Me.AccountNumberTextBox)
        Me.Controls.Add(Me.CustomerIDTextBox)
        Me.Controls.Add(ContactIDLabel)
        Me.Controls.Add(Me.ContactIDTextBox)
        Me.Controls.Add(SalesPersonIDLabel)
        Me.Controls.Add(Me.SalesPersonIDTextBox)
        Me.Controls.Add(Me.TerritoryIDTextBox)
        Me.Controls.Add(Me.BillToAddressIDTextBox)
        Me.Controls.Add(Me.ShipToAddressIDTextBox)
        Me.Controls.Add(ShipMethodIDLabel)
        Me.Controls.Add(Me.ShipMethodIDTextBox)
        Me.Controls.Add(Me.CreditCardIDTextBox)
        Me.Controls.Add(Me.CreditCardApprovalCodeTextBox)
        Me.Controls.Add(Me.CurrencyRateIDTextBox)
        Me.Controls.Add(SubTotalLabel)
        Me.Controls.Add(Me.SubTotalTextBox)
        Me.Controls.Add(TaxAmtLabel)
        Me.Controls.Add(Me.TaxAmtTextBox)
        Me.Controls.Add(FreightLabel)
        Me.Controls.Add(Me.FreightTextBox)
        Me.Controls.Add(TotalDueLabel)
        Me.Controls.Add(Me.TotalDueTextBox)
        Me.Controls.Add(CommentLabel)
        Me.Controls.Add(Me.CommentTextBox)
        Me.Controls.Add(Me.SalesOrderHeaderBindingNavigator)
        Me.Controls.Add(CreditCardIDLabel)
        Me.Controls.Add(CreditCardApprovalCodeLabel)
        Me.Controls.Add(CurrencyRateIDLabel)
        Me.Controls.Add(PurchaseOrderNumberLabel)
        Me.Controls.Add(SalesOrderNumberLabel)
        Me.Controls.Add(BillToAddressIDLabel)
        Me.Controls.Add(RevisionNumberLabel)
        Me.Controls.Add(CustomerIDLabel)
        Me.Controls.Add(TerritoryIDLabel)
        Me.Controls.Add(OnlineOrderFlagLabel)
        Me.Controls.Add(ShipToAddressIDLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OrdersAndDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AdventureWorks OLTP 2005 - TOP 1000 SalesOrderHeaders and Their Line Items"
        CType(Me.AdventureWorksDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesOrderHeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesOrderHeaderBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SalesOrderHeaderBindingNavigator.ResumeLayout(False)
        Me.SalesOrderHeaderBindingNavigator.PerformLayout()
        CType(Me.SalesOrderDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesOrderDetailDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AdventureWorksDataSet As AWOrdersAndDetails.AdventureWorksDataSet
    Friend WithEvents SalesOrderHeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesOrderHeaderTableAdapter As AWOrdersAndDetails.AdventureWorksDataSetTableAdapters.SalesOrderHeaderTableAdapter
    Friend WithEvents SalesOrderHeaderBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents bindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents bindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents bindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents bindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents bindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents bindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents bindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents bindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents bindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents SalesOrderIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RevisionNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrderDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DueDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ShipDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents OnlineOrderFlagCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SalesOrderNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PurchaseOrderNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SalesPersonIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TerritoryIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BillToAddressIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipToAddressIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipMethodIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CreditCardIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CreditCardApprovalCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrencyRateIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubTotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxAmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FreightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalDueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SalesOrderDetailTableAdapter As AWOrdersAndDetails.AdventureWorksDataSetTableAdapters.SalesOrderDetailTableAdapter
    Friend WithEvents SalesOrderDetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesOrderDetailDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ModifiedDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
