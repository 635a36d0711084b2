<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalesForm_GoRound2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Stor_idLabel As System.Windows.Forms.Label
        Dim Ord_numLabel As System.Windows.Forms.Label
        Dim Ord_dateLabel As System.Windows.Forms.Label
        Dim QtyLabel As System.Windows.Forms.Label
        Dim PaytermsLabel As System.Windows.Forms.Label
        Dim Title_idLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SalesForm_GoRound2))
        Me.PubsDataSet = New pubsDataSet
        Me.SalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesTableAdapter = New pubsDataSetTableAdapters.salesTableAdapter
        Me.SalesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.SalesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.Stor_idComboBox = New System.Windows.Forms.ComboBox
        Me.StoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ord_numTextBox = New System.Windows.Forms.TextBox
        Me.Ord_dateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.QtyTextBox = New System.Windows.Forms.TextBox
        Me.PaytermsTextBox = New System.Windows.Forms.TextBox
        Me.StoresTableAdapter = New pubsDataSetTableAdapters.storesTableAdapter
        Me.Title_idComboBox = New System.Windows.Forms.ComboBox
        Me.TitlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TitlesTableAdapter = New pubsDataSetTableAdapters.titlesTableAdapter
        Stor_idLabel = New System.Windows.Forms.Label
        Ord_numLabel = New System.Windows.Forms.Label
        Ord_dateLabel = New System.Windows.Forms.Label
        QtyLabel = New System.Windows.Forms.Label
        PaytermsLabel = New System.Windows.Forms.Label
        Title_idLabel = New System.Windows.Forms.Label
        CType(Me.PubsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SalesBindingNavigator.SuspendLayout()
        CType(Me.StoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Stor_idLabel
        '
        Stor_idLabel.AutoSize = True
        Stor_idLabel.Location = New System.Drawing.Point(65, 98)
        Stor_idLabel.Name = "Stor_idLabel"
        Stor_idLabel.Size = New System.Drawing.Size(49, 13)
        Stor_idLabel.TabIndex = 1
        Stor_idLabel.Text = "Store ID:"
        '
        'Ord_numLabel
        '
        Ord_numLabel.AutoSize = True
        Ord_numLabel.Location = New System.Drawing.Point(65, 124)
        Ord_numLabel.Name = "Ord_numLabel"
        Ord_numLabel.Size = New System.Drawing.Size(76, 13)
        Ord_numLabel.TabIndex = 3
        Ord_numLabel.Text = "Order Number:"
        '
        'Ord_dateLabel
        '
        Ord_dateLabel.AutoSize = True
        Ord_dateLabel.Location = New System.Drawing.Point(65, 151)
        Ord_dateLabel.Name = "Ord_dateLabel"
        Ord_dateLabel.Size = New System.Drawing.Size(62, 13)
        Ord_dateLabel.TabIndex = 5
        Ord_dateLabel.Text = "Order Date:"
        '
        'QtyLabel
        '
        QtyLabel.AutoSize = True
        QtyLabel.Location = New System.Drawing.Point(65, 176)
        QtyLabel.Name = "QtyLabel"
        QtyLabel.Size = New System.Drawing.Size(49, 13)
        QtyLabel.TabIndex = 7
        QtyLabel.Text = "Quantity:"
        '
        'PaytermsLabel
        '
        PaytermsLabel.AutoSize = True
        PaytermsLabel.Location = New System.Drawing.Point(65, 202)
        PaytermsLabel.Name = "PaytermsLabel"
        PaytermsLabel.Size = New System.Drawing.Size(83, 13)
        PaytermsLabel.TabIndex = 9
        PaytermsLabel.Text = "Payment Terms:"
        '
        'Title_idLabel
        '
        Title_idLabel.AutoSize = True
        Title_idLabel.Location = New System.Drawing.Point(65, 233)
        Title_idLabel.Name = "Title_idLabel"
        Title_idLabel.Size = New System.Drawing.Size(44, 13)
        Title_idLabel.TabIndex = 11
        Title_idLabel.Text = "Title ID:"
        '
        'PubsDataSet
        '
        Me.PubsDataSet.DataSetName = "pubsDataSet"
        Me.PubsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SalesBindingSource
        '
        Me.SalesBindingSource.DataMember = "sales"
        Me.SalesBindingSource.DataSource = Me.PubsDataSet
        '
        'SalesTableAdapter
        '
        Me.SalesTableAdapter.ClearBeforeFill = True
        '
        'SalesBindingNavigator
        '
        Me.SalesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.SalesBindingNavigator.BindingSource = Me.SalesBindingSource
        Me.SalesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SalesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SalesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SalesBindingNavigatorSaveItem})
        Me.SalesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SalesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SalesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SalesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SalesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SalesBindingNavigator.Name = "SalesBindingNavigator"
        Me.SalesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SalesBindingNavigator.Size = New System.Drawing.Size(393, 25)
        Me.SalesBindingNavigator.TabIndex = 0
        Me.SalesBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'SalesBindingNavigatorSaveItem
        '
        Me.SalesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SalesBindingNavigatorSaveItem.Enabled = False
        Me.SalesBindingNavigatorSaveItem.Image = CType(resources.GetObject("SalesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SalesBindingNavigatorSaveItem.Name = "SalesBindingNavigatorSaveItem"
        Me.SalesBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.SalesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Stor_idComboBox
        '
        Me.Stor_idComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.SalesBindingSource, "stor_id", True))
        Me.Stor_idComboBox.DataSource = Me.StoresBindingSource
        Me.Stor_idComboBox.DisplayMember = "stor_name"
        Me.Stor_idComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Stor_idComboBox.FormattingEnabled = True
        Me.Stor_idComboBox.Location = New System.Drawing.Point(154, 95)
        Me.Stor_idComboBox.Name = "Stor_idComboBox"
        Me.Stor_idComboBox.Size = New System.Drawing.Size(200, 20)
        Me.Stor_idComboBox.TabIndex = 2
        Me.Stor_idComboBox.ValueMember = "stor_id"
        '
        'StoresBindingSource
        '
        Me.StoresBindingSource.DataMember = "stores"
        Me.StoresBindingSource.DataSource = Me.PubsDataSet
        '
        'Ord_numTextBox
        '
        Me.Ord_numTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesBindingSource, "ord_num", True))
        Me.Ord_numTextBox.Location = New System.Drawing.Point(154, 121)
        Me.Ord_numTextBox.Name = "Ord_numTextBox"
        Me.Ord_numTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Ord_numTextBox.TabIndex = 4
        '
        'Ord_dateDateTimePicker
        '
        Me.Ord_dateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SalesBindingSource, "ord_date", True))
        Me.Ord_dateDateTimePicker.Location = New System.Drawing.Point(154, 147)
        Me.Ord_dateDateTimePicker.Name = "Ord_dateDateTimePicker"
        Me.Ord_dateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Ord_dateDateTimePicker.TabIndex = 6
        '
        'QtyTextBox
        '
        Me.QtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesBindingSource, "qty", True))
        Me.QtyTextBox.Location = New System.Drawing.Point(154, 173)
        Me.QtyTextBox.Name = "QtyTextBox"
        Me.QtyTextBox.Size = New System.Drawing.Size(200, 20)
        Me.QtyTextBox.TabIndex = 8
        '
        'PaytermsTextBox
        '
        Me.PaytermsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesBindingSource, "payterms", True))
        Me.PaytermsTextBox.Location = New System.Drawing.Point(154, 199)
        Me.PaytermsTextBox.Name = "PaytermsTextBox"
        Me.PaytermsTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PaytermsTextBox.TabIndex = 10
        '
        'StoresTableAdapter
        '
        Me.StoresTableAdapter.ClearBeforeFill = True
        '
        'Title_idComboBox
        '
        Me.Title_idComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.SalesBindingSource, "title_id", True))
        Me.Title_idComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TitlesBindingSource, "title", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.Title_idComboBox.DataSource = Me.TitlesBindingSource
        Me.Title_idComboBox.DisplayMember = "title"
        Me.Title_idComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Title_idComboBox.FormattingEnabled = True
        Me.Title_idComboBox.Location = New System.Drawing.Point(154, 230)
        Me.Title_idComboBox.Name = "Title_idComboBox"
        Me.Title_idComboBox.Size = New System.Drawing.Size(200, 20)
        Me.Title_idComboBox.TabIndex = 12
        Me.Title_idComboBox.ValueMember = "title_id"
        '
        'TitlesBindingSource
        '
        Me.TitlesBindingSource.DataMember = "titles"
        Me.TitlesBindingSource.DataSource = Me.PubsDataSet
        '
        'TitlesTableAdapter
        '
        Me.TitlesTableAdapter.ClearBeforeFill = True
        '
        'SalesForm_GoRound2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(393, 436)
        Me.Controls.Add(Title_idLabel)
        Me.Controls.Add(Me.Title_idComboBox)
        Me.Controls.Add(Stor_idLabel)
        Me.Controls.Add(Me.Stor_idComboBox)
        Me.Controls.Add(Ord_numLabel)
        Me.Controls.Add(Me.Ord_numTextBox)
        Me.Controls.Add(Ord_dateLabel)
        Me.Controls.Add(Me.Ord_dateDateTimePicker)
        Me.Controls.Add(QtyLabel)
        Me.Controls.Add(Me.QtyTextBox)
        Me.Controls.Add(PaytermsLabel)
        Me.Controls.Add(Me.PaytermsTextBox)
        Me.Controls.Add(Me.SalesBindingNavigator)
        Me.Name = "SalesForm_GoRound2"
        Me.Text = "SalesForm_GoRound2"
        CType(Me.PubsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SalesBindingNavigator.ResumeLayout(False)
        Me.SalesBindingNavigator.PerformLayout()
        CType(Me.StoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PubsDataSet As Chapter4TheirWay.pubsDataSet
    Friend WithEvents SalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesTableAdapter As Chapter4TheirWay.pubsDataSetTableAdapters.salesTableAdapter
    Friend WithEvents SalesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SalesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Stor_idComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Ord_numTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ord_dateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents QtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PaytermsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StoresTableAdapter As Chapter4TheirWay.pubsDataSetTableAdapters.storesTableAdapter
    Friend WithEvents Title_idComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TitlesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TitlesTableAdapter As Chapter4TheirWay.pubsDataSetTableAdapters.titlesTableAdapter
End Class
