<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StoreSaleForm_GoRound1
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
        Me.components = New System.ComponentModel.Container()
        Dim Stor_idLabel As System.Windows.Forms.Label
        Dim Stor_nameLabel As System.Windows.Forms.Label
        Dim Stor_addressLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim ZipLabel As System.Windows.Forms.Label
        Me.Stor_idTextBox = New System.Windows.Forms.TextBox()
        Me.StoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PubsDataSet = New Chapter4TheirWay.pubsDataSet()
        Me.Stor_nameComboBox = New System.Windows.Forms.ComboBox()
        Me.Stor_addressTextBox = New System.Windows.Forms.TextBox()
        Me.CityTextBox = New System.Windows.Forms.TextBox()
        Me.StateTextBox = New System.Windows.Forms.TextBox()
        Me.ZipTextBox = New System.Windows.Forms.TextBox()
        Me.StoresTableAdapter = New Chapter4TheirWay.pubsDataSetTableAdapters.storesTableAdapter()
        Me.SalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesTableAdapter = New Chapter4TheirWay.pubsDataSetTableAdapters.salesTableAdapter()
        Me.SalesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Stor_idLabel = New System.Windows.Forms.Label()
        Stor_nameLabel = New System.Windows.Forms.Label()
        Stor_addressLabel = New System.Windows.Forms.Label()
        CityLabel = New System.Windows.Forms.Label()
        StateLabel = New System.Windows.Forms.Label()
        ZipLabel = New System.Windows.Forms.Label()
        CType(Me.StoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PubsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Stor_idLabel
        '
        Stor_idLabel.AutoSize = True
        Stor_idLabel.Location = New System.Drawing.Point(183, 42)
        Stor_idLabel.Name = "Stor_idLabel"
        Stor_idLabel.Size = New System.Drawing.Size(49, 13)
        Stor_idLabel.TabIndex = 2
        Stor_idLabel.Text = "Store ID:"
        '
        'Stor_nameLabel
        '
        Stor_nameLabel.AutoSize = True
        Stor_nameLabel.Location = New System.Drawing.Point(168, 15)
        Stor_nameLabel.Name = "Stor_nameLabel"
        Stor_nameLabel.Size = New System.Drawing.Size(64, 13)
        Stor_nameLabel.TabIndex = 0
        Stor_nameLabel.Text = "Store name:"
        '
        'Stor_addressLabel
        '
        Stor_addressLabel.AutoSize = True
        Stor_addressLabel.Location = New System.Drawing.Point(160, 68)
        Stor_addressLabel.Name = "Stor_addressLabel"
        Stor_addressLabel.Size = New System.Drawing.Size(75, 13)
        Stor_addressLabel.TabIndex = 4
        Stor_addressLabel.Text = "Store address:"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Location = New System.Drawing.Point(205, 94)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(27, 13)
        CityLabel.TabIndex = 6
        CityLabel.Text = "City:"
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Location = New System.Drawing.Point(197, 120)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(35, 13)
        StateLabel.TabIndex = 8
        StateLabel.Text = "State:"
        '
        'ZipLabel
        '
        ZipLabel.AutoSize = True
        ZipLabel.Location = New System.Drawing.Point(207, 146)
        ZipLabel.Name = "ZipLabel"
        ZipLabel.Size = New System.Drawing.Size(25, 13)
        ZipLabel.TabIndex = 10
        ZipLabel.Text = "Zip:"
        '
        'Stor_idTextBox
        '
        Me.Stor_idTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoresBindingSource, "stor_id", True))
        Me.Stor_idTextBox.Location = New System.Drawing.Point(241, 39)
        Me.Stor_idTextBox.Name = "Stor_idTextBox"
        Me.Stor_idTextBox.Size = New System.Drawing.Size(285, 20)
        Me.Stor_idTextBox.TabIndex = 3
        '
        'StoresBindingSource
        '
        Me.StoresBindingSource.DataMember = "stores"
        Me.StoresBindingSource.DataSource = Me.PubsDataSet
        '
        'PubsDataSet
        '
        Me.PubsDataSet.DataSetName = "pubsDataSet"
        Me.PubsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Stor_nameComboBox
        '
        Me.Stor_nameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoresBindingSource, "stor_name", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.Stor_nameComboBox.DataSource = Me.StoresBindingSource
        Me.Stor_nameComboBox.DisplayMember = "stor_name"
        Me.Stor_nameComboBox.FormattingEnabled = True
        Me.Stor_nameComboBox.Location = New System.Drawing.Point(241, 12)
        Me.Stor_nameComboBox.Name = "Stor_nameComboBox"
        Me.Stor_nameComboBox.Size = New System.Drawing.Size(285, 21)
        Me.Stor_nameComboBox.TabIndex = 1
        '
        'Stor_addressTextBox
        '
        Me.Stor_addressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoresBindingSource, "stor_address", True))
        Me.Stor_addressTextBox.Location = New System.Drawing.Point(241, 65)
        Me.Stor_addressTextBox.Name = "Stor_addressTextBox"
        Me.Stor_addressTextBox.Size = New System.Drawing.Size(285, 20)
        Me.Stor_addressTextBox.TabIndex = 5
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoresBindingSource, "city", True))
        Me.CityTextBox.Location = New System.Drawing.Point(241, 91)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(285, 20)
        Me.CityTextBox.TabIndex = 7
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoresBindingSource, "state", True))
        Me.StateTextBox.Location = New System.Drawing.Point(241, 117)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(285, 20)
        Me.StateTextBox.TabIndex = 9
        '
        'ZipTextBox
        '
        Me.ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoresBindingSource, "zip", True))
        Me.ZipTextBox.Location = New System.Drawing.Point(241, 143)
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(285, 20)
        Me.ZipTextBox.TabIndex = 11
        '
        'StoresTableAdapter
        '
        Me.StoresTableAdapter.ClearBeforeFill = True
        '
        'SalesBindingSource
        '
        ' DataSource first: Mono drops a DataMember that is set before it.
        Me.SalesBindingSource.DataSource = Me.StoresBindingSource
        Me.SalesBindingSource.DataMember = "FK__sales__stor_id__0AD2A005"
        '
        'SalesTableAdapter
        '
        Me.SalesTableAdapter.ClearBeforeFill = True
        '
        'SalesDataGridView
        '
        ' No new-row line: under it Mono's grid fails when a store without sales empties the list.
        Me.SalesDataGridView.AllowUserToAddRows = False
        Me.SalesDataGridView.AutoGenerateColumns = False
        Me.SalesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.SalesDataGridView.Location = New System.Drawing.Point(12, 169)
        Me.SalesDataGridView.Name = "SalesDataGridView"
        Me.SalesDataGridView.Size = New System.Drawing.Size(663, 275)
        Me.SalesDataGridView.TabIndex = 12
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "stor_id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "stor_id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ord_num"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ord_num"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ord_date"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ord_date"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "qty"
        Me.DataGridViewTextBoxColumn4.HeaderText = "qty"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "payterms"
        Me.DataGridViewTextBoxColumn5.HeaderText = "payterms"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "title_id"
        Me.DataGridViewTextBoxColumn6.HeaderText = "title_id"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'StoreSaleForm_GoRound1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(687, 456)
        Me.Controls.Add(Me.SalesDataGridView)
        Me.Controls.Add(Stor_idLabel)
        Me.Controls.Add(Me.Stor_idTextBox)
        Me.Controls.Add(Stor_nameLabel)
        Me.Controls.Add(Me.Stor_nameComboBox)
        Me.Controls.Add(Stor_addressLabel)
        Me.Controls.Add(Me.Stor_addressTextBox)
        Me.Controls.Add(CityLabel)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(StateLabel)
        Me.Controls.Add(Me.StateTextBox)
        Me.Controls.Add(ZipLabel)
        Me.Controls.Add(Me.ZipTextBox)
        Me.Name = "StoreSaleForm"
        Me.Text = "Store Sales"
        CType(Me.StoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PubsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PubsDataSet As Chapter4TheirWay.pubsDataSet
    Friend WithEvents StoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StoresTableAdapter As Chapter4TheirWay.pubsDataSetTableAdapters.storesTableAdapter
    Friend WithEvents Stor_idTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stor_nameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Stor_addressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesTableAdapter As Chapter4TheirWay.pubsDataSetTableAdapters.salesTableAdapter
    Friend WithEvents SalesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
