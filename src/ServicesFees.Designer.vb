<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ServicesFees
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ServicesFees))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ViralDataSet = New Viral.ViralDataSet()
        Me.ServiceCostTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ServiceCostTableTableAdapter = New Viral.ViralDataSetTableAdapters.ServiceCostTableTableAdapter()
        Me.TableAdapterManager = New Viral.ViralDataSetTableAdapters.TableAdapterManager()
        Me.ServiceCostTableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ServiceCostTableBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.QuickSearchText = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.QuickSearchCombo = New System.Windows.Forms.ToolStripComboBox()
        Me.ServiceCostTableDataGridView = New System.Windows.Forms.DataGridView()
        Me.ServiceCostNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServiceCostServiceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServiceCostDOPColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServiceCostTechniqueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServiceCostCostColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServiceCostNotesColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServiceCostCustIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServiceCostIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServiceCostServiceIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TotalCostLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CostLeftLabel = New System.Windows.Forms.ToolStripStatusLabel()
        CType(Me.ViralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServiceCostTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServiceCostTableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ServiceCostTableBindingNavigator.SuspendLayout()
        CType(Me.ServiceCostTableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ViralDataSet
        '
        Me.ViralDataSet.DataSetName = "ViralDataSet"
        Me.ViralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ServiceCostTableBindingSource
        '
        Me.ServiceCostTableBindingSource.DataMember = "ServiceCostTable"
        Me.ServiceCostTableBindingSource.DataSource = Me.ViralDataSet
        '
        'ServiceCostTableTableAdapter
        '
        Me.ServiceCostTableTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CustomersTableTableAdapter = Nothing
        Me.TableAdapterManager.EmployeesTableTableAdapter = Nothing
        Me.TableAdapterManager.FeesTableTableAdapter = Nothing
        Me.TableAdapterManager.ServiceCostTableTableAdapter = Me.ServiceCostTableTableAdapter
        Me.TableAdapterManager.ServicesTableTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Viral.ViralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ServiceCostTableBindingNavigator
        '
        Me.ServiceCostTableBindingNavigator.AddNewItem = Nothing
        Me.ServiceCostTableBindingNavigator.BindingSource = Me.ServiceCostTableBindingSource
        Me.ServiceCostTableBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ServiceCostTableBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ServiceCostTableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ServiceCostTableBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.QuickSearchText, Me.ToolStripLabel2, Me.QuickSearchCombo})
        Me.ServiceCostTableBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ServiceCostTableBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ServiceCostTableBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ServiceCostTableBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ServiceCostTableBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ServiceCostTableBindingNavigator.Name = "ServiceCostTableBindingNavigator"
        Me.ServiceCostTableBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ServiceCostTableBindingNavigator.Size = New System.Drawing.Size(948, 25)
        Me.ServiceCostTableBindingNavigator.TabIndex = 0
        Me.ServiceCostTableBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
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
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'ServiceCostTableBindingNavigatorSaveItem
        '
        Me.ServiceCostTableBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ServiceCostTableBindingNavigatorSaveItem.Image = CType(resources.GetObject("ServiceCostTableBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ServiceCostTableBindingNavigatorSaveItem.Name = "ServiceCostTableBindingNavigatorSaveItem"
        Me.ServiceCostTableBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ServiceCostTableBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(45, 22)
        Me.ToolStripLabel1.Text = "Search:"
        '
        'QuickSearchText
        '
        Me.QuickSearchText.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.QuickSearchText.Name = "QuickSearchText"
        Me.QuickSearchText.Size = New System.Drawing.Size(150, 25)
        ' Mono lays a tool strip text box out as wide as its text; the minimum keeps this width.
        Me.QuickSearchText.TextBox.MinimumSize = Me.QuickSearchText.Size
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripLabel2.Text = "By:"
        '
        'QuickSearchCombo
        '
        Me.QuickSearchCombo.Items.AddRange(New Object() {"Technique", "Notes"})
        Me.QuickSearchCombo.Name = "QuickSearchCombo"
        Me.QuickSearchCombo.Size = New System.Drawing.Size(121, 25)
        '
        'ServiceCostTableDataGridView
        '
        Me.ServiceCostTableDataGridView.AllowUserToAddRows = False
        Me.ServiceCostTableDataGridView.AutoGenerateColumns = False
        Me.ServiceCostTableDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(75, Byte), Integer))
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ServiceCostTableDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.ServiceCostTableDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ServiceCostTableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ServiceCostNameColumn, Me.ServiceCostServiceColumn, Me.ServiceCostDOPColumn, Me.ServiceCostTechniqueColumn, Me.ServiceCostCostColumn, Me.ServiceCostNotesColumn, Me.ServiceCostCustIDColumn, Me.ServiceCostIDColumn, Me.ServiceCostServiceIDColumn})
        Me.ServiceCostTableDataGridView.DataSource = Me.ServiceCostTableBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ServiceCostTableDataGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.ServiceCostTableDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ServiceCostTableDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.ServiceCostTableDataGridView.Name = "ServiceCostTableDataGridView"
        Me.ServiceCostTableDataGridView.Size = New System.Drawing.Size(948, 448)
        Me.ServiceCostTableDataGridView.TabIndex = 1
        '
        'ServiceCostNameColumn
        '
        Me.ServiceCostNameColumn.DataPropertyName = "Name"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ServiceCostNameColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.ServiceCostNameColumn.HeaderText = "Name"
        Me.ServiceCostNameColumn.Name = "ServiceCostNameColumn"
        Me.ServiceCostNameColumn.ReadOnly = True
        Me.ServiceCostNameColumn.Width = 200
        '
        'ServiceCostServiceColumn
        '
        Me.ServiceCostServiceColumn.DataPropertyName = "Service"
        Me.ServiceCostServiceColumn.HeaderText = "Service"
        Me.ServiceCostServiceColumn.Name = "ServiceCostServiceColumn"
        Me.ServiceCostServiceColumn.ReadOnly = True
        Me.ServiceCostServiceColumn.Width = 150
        '
        'ServiceCostDOPColumn
        '
        Me.ServiceCostDOPColumn.DataPropertyName = "Date_Of_Payment"
        DataGridViewCellStyle11.Format = "d"
        Me.ServiceCostDOPColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.ServiceCostDOPColumn.HeaderText = "Date Of Payment"
        Me.ServiceCostDOPColumn.Name = "ServiceCostDOPColumn"
        Me.ServiceCostDOPColumn.Width = 140
        '
        'ServiceCostTechniqueColumn
        '
        Me.ServiceCostTechniqueColumn.DataPropertyName = "Technique"
        Me.ServiceCostTechniqueColumn.HeaderText = "Technique"
        Me.ServiceCostTechniqueColumn.Name = "ServiceCostTechniqueColumn"
        '
        'ServiceCostCostColumn
        '
        Me.ServiceCostCostColumn.DataPropertyName = "Cost"
        DataGridViewCellStyle12.Format = "N2"
        Me.ServiceCostCostColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.ServiceCostCostColumn.HeaderText = "Cost"
        Me.ServiceCostCostColumn.Name = "ServiceCostCostColumn"
        '
        'ServiceCostNotesColumn
        '
        Me.ServiceCostNotesColumn.DataPropertyName = "Notes"
        Me.ServiceCostNotesColumn.HeaderText = "Notes"
        Me.ServiceCostNotesColumn.Name = "ServiceCostNotesColumn"
        Me.ServiceCostNotesColumn.Width = 200
        '
        'ServiceCostCustIDColumn
        '
        Me.ServiceCostCustIDColumn.DataPropertyName = "Cust_ID"
        Me.ServiceCostCustIDColumn.HeaderText = "Cust_ID"
        Me.ServiceCostCustIDColumn.Name = "ServiceCostCustIDColumn"
        Me.ServiceCostCustIDColumn.Visible = False
        '
        'ServiceCostIDColumn
        '
        Me.ServiceCostIDColumn.DataPropertyName = "ID"
        Me.ServiceCostIDColumn.HeaderText = "ID"
        Me.ServiceCostIDColumn.Name = "ServiceCostIDColumn"
        Me.ServiceCostIDColumn.ReadOnly = True
        Me.ServiceCostIDColumn.Visible = False
        '
        'ServiceCostServiceIDColumn
        '
        Me.ServiceCostServiceIDColumn.DataPropertyName = "Service_ID"
        Me.ServiceCostServiceIDColumn.HeaderText = "Service_ID"
        Me.ServiceCostServiceIDColumn.Name = "ServiceCostServiceIDColumn"
        Me.ServiceCostServiceIDColumn.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TotalCostLabel, Me.ToolStripStatusLabel1, Me.CostLeftLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 473)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(948, 28)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TotalCostLabel
        '
        Me.TotalCostLabel.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCostLabel.ForeColor = System.Drawing.Color.ForestGreen
        Me.TotalCostLabel.Name = "TotalCostLabel"
        Me.TotalCostLabel.Size = New System.Drawing.Size(133, 23)
        Me.TotalCostLabel.Text = "Total Cost: 0"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(15, 23)
        Me.ToolStripStatusLabel1.Text = "|"
        '
        'CostLeftLabel
        '
        Me.CostLeftLabel.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CostLeftLabel.ForeColor = System.Drawing.SystemColors.Highlight
        Me.CostLeftLabel.Name = "CostLeftLabel"
        Me.CostLeftLabel.Size = New System.Drawing.Size(121, 23)
        Me.CostLeftLabel.Text = "Cost Left: 0"
        '
        'ServicesFees
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(948, 501)
        Me.Controls.Add(Me.ServiceCostTableDataGridView)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ServiceCostTableBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ServicesFees"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Services Fees"
        CType(Me.ViralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServiceCostTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServiceCostTableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ServiceCostTableBindingNavigator.ResumeLayout(False)
        Me.ServiceCostTableBindingNavigator.PerformLayout()
        CType(Me.ServiceCostTableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ViralDataSet As Viral.ViralDataSet
    Friend WithEvents ServiceCostTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ServiceCostTableTableAdapter As Viral.ViralDataSetTableAdapters.ServiceCostTableTableAdapter
    Friend WithEvents TableAdapterManager As Viral.ViralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ServiceCostTableBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ServiceCostTableBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ServiceCostTableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ServiceCostNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServiceCostServiceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServiceCostDOPColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServiceCostTechniqueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServiceCostCostColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServiceCostNotesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServiceCostCustIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServiceCostIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServiceCostServiceIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents QuickSearchText As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents QuickSearchCombo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TotalCostLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CostLeftLabel As System.Windows.Forms.ToolStripStatusLabel
End Class
