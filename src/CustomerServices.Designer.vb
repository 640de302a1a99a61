<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerServices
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomerServices))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ServicesTableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.QuickSearchText = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.QuickSearchCombo = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ServicesTableDataGridView = New System.Windows.Forms.DataGridView()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ServicesTableBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PaymentsButton = New System.Windows.Forms.ToolStripButton()
        Me.SubSearchButton = New System.Windows.Forms.ToolStripButton()
        Me.CustomerServiceNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerServiceServiceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerServiceDOSColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerServiceDeadlineColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerServiceDescColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerServiceTotalCostColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerServiceFinishedColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CustomerServiceNotesColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerServiceIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerServiceCustIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServicesTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViralDataSet = New Viral.ViralDataSet()
        Me.ServicesTableTableAdapter = New Viral.ViralDataSetTableAdapters.ServicesTableTableAdapter()
        Me.TableAdapterManager = New Viral.ViralDataSetTableAdapters.TableAdapterManager()
        CType(Me.ServicesTableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ServicesTableBindingNavigator.SuspendLayout()
        CType(Me.ServicesTableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServicesTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ServicesTableBindingNavigator
        '
        Me.ServicesTableBindingNavigator.AddNewItem = Nothing
        Me.ServicesTableBindingNavigator.BindingSource = Me.ServicesTableBindingSource
        Me.ServicesTableBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ServicesTableBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ServicesTableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ServicesTableBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.QuickSearchText, Me.ToolStripLabel2, Me.QuickSearchCombo, Me.ToolStripSeparator2, Me.PaymentsButton, Me.SubSearchButton})
        Me.ServicesTableBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ServicesTableBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ServicesTableBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ServicesTableBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ServicesTableBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ServicesTableBindingNavigator.Name = "ServicesTableBindingNavigator"
        Me.ServicesTableBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ServicesTableBindingNavigator.Size = New System.Drawing.Size(1167, 25)
        Me.ServicesTableBindingNavigator.TabIndex = 0
        Me.ServicesTableBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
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
        Me.QuickSearchCombo.Items.AddRange(New Object() {"Name", "Service", "Description", "Notes"})
        Me.QuickSearchCombo.Name = "QuickSearchCombo"
        Me.QuickSearchCombo.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ServicesTableDataGridView
        '
        Me.ServicesTableDataGridView.AllowUserToAddRows = False
        Me.ServicesTableDataGridView.AutoGenerateColumns = False
        Me.ServicesTableDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.ServicesTableDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(93, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ServicesTableDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ServicesTableDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ServicesTableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerServiceNameColumn, Me.CustomerServiceServiceColumn, Me.CustomerServiceDOSColumn, Me.CustomerServiceDeadlineColumn, Me.CustomerServiceDescColumn, Me.CustomerServiceTotalCostColumn, Me.CustomerServiceFinishedColumn, Me.CustomerServiceNotesColumn, Me.CustomerServiceIDColumn, Me.CustomerServiceCustIDColumn})
        Me.ServicesTableDataGridView.DataSource = Me.ServicesTableBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ServicesTableDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.ServicesTableDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ServicesTableDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.ServicesTableDataGridView.Name = "ServicesTableDataGridView"
        Me.ServicesTableDataGridView.Size = New System.Drawing.Size(1167, 491)
        Me.ServicesTableDataGridView.TabIndex = 1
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
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'ServicesTableBindingNavigatorSaveItem
        '
        Me.ServicesTableBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ServicesTableBindingNavigatorSaveItem.Image = CType(resources.GetObject("ServicesTableBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ServicesTableBindingNavigatorSaveItem.Name = "ServicesTableBindingNavigatorSaveItem"
        Me.ServicesTableBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ServicesTableBindingNavigatorSaveItem.Text = "Save Data"
        '
        'PaymentsButton
        '
        Me.PaymentsButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PaymentsButton.Image = My.Resources.Resources.ServiceCost
        Me.PaymentsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PaymentsButton.Name = "PaymentsButton"
        Me.PaymentsButton.Size = New System.Drawing.Size(23, 22)
        Me.PaymentsButton.Text = "Payments"
        '
        'SubSearchButton
        '
        Me.SubSearchButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SubSearchButton.Image = CType(resources.GetObject("SubSearchButton.Image"), System.Drawing.Image)
        Me.SubSearchButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SubSearchButton.Name = "SubSearchButton"
        Me.SubSearchButton.Size = New System.Drawing.Size(23, 22)
        Me.SubSearchButton.Text = "Search"
        '
        'CustomerServiceNameColumn
        '
        Me.CustomerServiceNameColumn.DataPropertyName = "Name"
        Me.CustomerServiceNameColumn.HeaderText = "Name"
        Me.CustomerServiceNameColumn.Name = "CustomerServiceNameColumn"
        Me.CustomerServiceNameColumn.ReadOnly = True
        Me.CustomerServiceNameColumn.Width = 200
        '
        'CustomerServiceServiceColumn
        '
        Me.CustomerServiceServiceColumn.DataPropertyName = "Service"
        Me.CustomerServiceServiceColumn.HeaderText = "Service"
        Me.CustomerServiceServiceColumn.Name = "CustomerServiceServiceColumn"
        Me.CustomerServiceServiceColumn.Width = 130
        '
        'CustomerServiceDOSColumn
        '
        Me.CustomerServiceDOSColumn.DataPropertyName = "Date_Of_Service"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "d"
        Me.CustomerServiceDOSColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.CustomerServiceDOSColumn.HeaderText = "Date Of Service"
        Me.CustomerServiceDOSColumn.Name = "CustomerServiceDOSColumn"
        Me.CustomerServiceDOSColumn.Width = 130
        '
        'CustomerServiceDeadlineColumn
        '
        Me.CustomerServiceDeadlineColumn.DataPropertyName = "Deadline"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "d"
        Me.CustomerServiceDeadlineColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.CustomerServiceDeadlineColumn.HeaderText = "Deadline"
        Me.CustomerServiceDeadlineColumn.Name = "CustomerServiceDeadlineColumn"
        Me.CustomerServiceDeadlineColumn.Width = 130
        '
        'CustomerServiceDescColumn
        '
        Me.CustomerServiceDescColumn.DataPropertyName = "Description"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomerServiceDescColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.CustomerServiceDescColumn.HeaderText = "Description"
        Me.CustomerServiceDescColumn.Name = "CustomerServiceDescColumn"
        Me.CustomerServiceDescColumn.Width = 200
        '
        'CustomerServiceTotalCostColumn
        '
        Me.CustomerServiceTotalCostColumn.DataPropertyName = "Total_Cost"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N2"
        Me.CustomerServiceTotalCostColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.CustomerServiceTotalCostColumn.HeaderText = "Total Cost"
        Me.CustomerServiceTotalCostColumn.Name = "CustomerServiceTotalCostColumn"
        '
        'CustomerServiceFinishedColumn
        '
        Me.CustomerServiceFinishedColumn.DataPropertyName = "Finished"
        Me.CustomerServiceFinishedColumn.HeaderText = "Finished"
        Me.CustomerServiceFinishedColumn.Name = "CustomerServiceFinishedColumn"
        '
        'CustomerServiceNotesColumn
        '
        Me.CustomerServiceNotesColumn.DataPropertyName = "Notes"
        Me.CustomerServiceNotesColumn.HeaderText = "Notes"
        Me.CustomerServiceNotesColumn.Name = "CustomerServiceNotesColumn"
        Me.CustomerServiceNotesColumn.Width = 200
        '
        'CustomerServiceIDColumn
        '
        Me.CustomerServiceIDColumn.DataPropertyName = "ID"
        Me.CustomerServiceIDColumn.HeaderText = "ID"
        Me.CustomerServiceIDColumn.Name = "CustomerServiceIDColumn"
        Me.CustomerServiceIDColumn.ReadOnly = True
        Me.CustomerServiceIDColumn.Visible = False
        '
        'CustomerServiceCustIDColumn
        '
        Me.CustomerServiceCustIDColumn.DataPropertyName = "Cust_ID"
        Me.CustomerServiceCustIDColumn.HeaderText = "Cust_ID"
        Me.CustomerServiceCustIDColumn.Name = "CustomerServiceCustIDColumn"
        Me.CustomerServiceCustIDColumn.Visible = False
        '
        'ServicesTableBindingSource
        '
        Me.ServicesTableBindingSource.DataMember = "ServicesTable"
        Me.ServicesTableBindingSource.DataSource = Me.ViralDataSet
        '
        'ViralDataSet
        '
        Me.ViralDataSet.DataSetName = "ViralDataSet"
        Me.ViralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ServicesTableTableAdapter
        '
        Me.ServicesTableTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CustomersTableTableAdapter = Nothing
        Me.TableAdapterManager.EmployeesTableTableAdapter = Nothing
        Me.TableAdapterManager.FeesTableTableAdapter = Nothing
        Me.TableAdapterManager.ServiceCostTableTableAdapter = Nothing
        Me.TableAdapterManager.ServicesTableTableAdapter = Me.ServicesTableTableAdapter
        Me.TableAdapterManager.UpdateOrder = Viral.ViralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CustomerServices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1167, 516)
        Me.Controls.Add(Me.ServicesTableDataGridView)
        Me.Controls.Add(Me.ServicesTableBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CustomerServices"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Services"
        CType(Me.ServicesTableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ServicesTableBindingNavigator.ResumeLayout(False)
        Me.ServicesTableBindingNavigator.PerformLayout()
        CType(Me.ServicesTableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServicesTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ViralDataSet As Viral.ViralDataSet
    Friend WithEvents ServicesTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ServicesTableTableAdapter As Viral.ViralDataSetTableAdapters.ServicesTableTableAdapter
    Friend WithEvents TableAdapterManager As Viral.ViralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ServicesTableBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ServicesTableBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ServicesTableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents QuickSearchText As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents QuickSearchCombo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PaymentsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CustomerServiceNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerServiceServiceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerServiceDOSColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerServiceDeadlineColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerServiceDescColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerServiceTotalCostColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerServiceFinishedColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CustomerServiceNotesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerServiceIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerServiceCustIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubSearchButton As System.Windows.Forms.ToolStripButton
End Class
