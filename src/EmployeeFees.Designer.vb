<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EmployeeFees
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmployeeFees))
        Me.ViralDataSet = New Viral.ViralDataSet()
        Me.FeesTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FeesTableTableAdapter = New Viral.ViralDataSetTableAdapters.FeesTableTableAdapter()
        Me.TableAdapterManager = New Viral.ViralDataSetTableAdapters.TableAdapterManager()
        Me.FeesTableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.FeesTableDataGridView = New System.Windows.Forms.DataGridView()
        Me.FeesNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FeesDOPColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FeesTasksSummaryColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FeesCostColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FeesTechniqueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FeesNotesColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FeesIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FeesEmployeeIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TotalCostLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.FeesTableBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SubSearchButton = New System.Windows.Forms.ToolStripButton()
        CType(Me.ViralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FeesTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FeesTableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FeesTableBindingNavigator.SuspendLayout()
        CType(Me.FeesTableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ViralDataSet
        '
        Me.ViralDataSet.DataSetName = "ViralDataSet"
        Me.ViralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FeesTableBindingSource
        '
        Me.FeesTableBindingSource.DataMember = "FeesTable"
        Me.FeesTableBindingSource.DataSource = Me.ViralDataSet
        '
        'FeesTableTableAdapter
        '
        Me.FeesTableTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CustomersTableTableAdapter = Nothing
        Me.TableAdapterManager.EmployeesTableTableAdapter = Nothing
        Me.TableAdapterManager.FeesTableTableAdapter = Me.FeesTableTableAdapter
        Me.TableAdapterManager.ServiceCostTableTableAdapter = Nothing
        Me.TableAdapterManager.ServicesTableTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Viral.ViralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FeesTableBindingNavigator
        '
        Me.FeesTableBindingNavigator.AddNewItem = Nothing
        Me.FeesTableBindingNavigator.BindingSource = Me.FeesTableBindingSource
        Me.FeesTableBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FeesTableBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.FeesTableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.FeesTableBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.QuickSearchText, Me.ToolStripLabel2, Me.QuickSearchCombo, Me.ToolStripSeparator2, Me.SubSearchButton})
        Me.FeesTableBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FeesTableBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FeesTableBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FeesTableBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FeesTableBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FeesTableBindingNavigator.Name = "FeesTableBindingNavigator"
        Me.FeesTableBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FeesTableBindingNavigator.Size = New System.Drawing.Size(906, 25)
        Me.FeesTableBindingNavigator.TabIndex = 0
        Me.FeesTableBindingNavigator.Text = "BindingNavigator1"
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
        Me.QuickSearchCombo.Items.AddRange(New Object() {"Name", "Tasks Summary", "Technique", "Notes"})
        Me.QuickSearchCombo.Name = "QuickSearchCombo"
        Me.QuickSearchCombo.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'FeesTableDataGridView
        '
        Me.FeesTableDataGridView.AllowUserToAddRows = False
        Me.FeesTableDataGridView.AutoGenerateColumns = False
        Me.FeesTableDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(75, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FeesTableDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.FeesTableDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FeesTableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FeesNameColumn, Me.FeesDOPColumn, Me.FeesTasksSummaryColumn, Me.FeesCostColumn, Me.FeesTechniqueColumn, Me.FeesNotesColumn, Me.FeesIDColumn, Me.FeesEmployeeIDColumn})
        Me.FeesTableDataGridView.DataSource = Me.FeesTableBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FeesTableDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.FeesTableDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FeesTableDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.FeesTableDataGridView.Name = "FeesTableDataGridView"
        Me.FeesTableDataGridView.Size = New System.Drawing.Size(906, 434)
        Me.FeesTableDataGridView.TabIndex = 1
        '
        'FeesNameColumn
        '
        Me.FeesNameColumn.DataPropertyName = "Name"
        Me.FeesNameColumn.HeaderText = "Name"
        Me.FeesNameColumn.Name = "FeesNameColumn"
        Me.FeesNameColumn.ReadOnly = True
        '
        'FeesDOPColumn
        '
        Me.FeesDOPColumn.DataPropertyName = "Date_Of_Payment"
        DataGridViewCellStyle3.Format = "d"
        Me.FeesDOPColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.FeesDOPColumn.HeaderText = "Date of payment"
        Me.FeesDOPColumn.Name = "FeesDOPColumn"
        Me.FeesDOPColumn.Width = 150
        '
        'FeesTasksSummaryColumn
        '
        Me.FeesTasksSummaryColumn.DataPropertyName = "Tasks_Summary"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.FeesTasksSummaryColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.FeesTasksSummaryColumn.HeaderText = "Tasks Summary"
        Me.FeesTasksSummaryColumn.Name = "FeesTasksSummaryColumn"
        Me.FeesTasksSummaryColumn.Width = 200
        '
        'FeesCostColumn
        '
        Me.FeesCostColumn.DataPropertyName = "Cost"
        DataGridViewCellStyle5.Format = "N2"
        Me.FeesCostColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.FeesCostColumn.HeaderText = "Cost"
        Me.FeesCostColumn.Name = "FeesCostColumn"
        '
        'FeesTechniqueColumn
        '
        Me.FeesTechniqueColumn.DataPropertyName = "Technique"
        Me.FeesTechniqueColumn.HeaderText = "Technique"
        Me.FeesTechniqueColumn.Name = "FeesTechniqueColumn"
        '
        'FeesNotesColumn
        '
        Me.FeesNotesColumn.DataPropertyName = "Notes"
        Me.FeesNotesColumn.HeaderText = "Notes"
        Me.FeesNotesColumn.Name = "FeesNotesColumn"
        Me.FeesNotesColumn.Width = 200
        '
        'FeesIDColumn
        '
        Me.FeesIDColumn.DataPropertyName = "ID"
        Me.FeesIDColumn.HeaderText = "ID"
        Me.FeesIDColumn.Name = "FeesIDColumn"
        Me.FeesIDColumn.ReadOnly = True
        Me.FeesIDColumn.Visible = False
        '
        'FeesEmployeeIDColumn
        '
        Me.FeesEmployeeIDColumn.DataPropertyName = "Employee_ID"
        Me.FeesEmployeeIDColumn.HeaderText = "Employee_ID"
        Me.FeesEmployeeIDColumn.Name = "FeesEmployeeIDColumn"
        Me.FeesEmployeeIDColumn.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TotalCostLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 459)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(906, 28)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TotalCostLabel
        '
        Me.TotalCostLabel.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCostLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TotalCostLabel.Name = "TotalCostLabel"
        Me.TotalCostLabel.Size = New System.Drawing.Size(133, 23)
        Me.TotalCostLabel.Text = "Total Fees: 0"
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
        'FeesTableBindingNavigatorSaveItem
        '
        Me.FeesTableBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FeesTableBindingNavigatorSaveItem.Image = CType(resources.GetObject("FeesTableBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.FeesTableBindingNavigatorSaveItem.Name = "FeesTableBindingNavigatorSaveItem"
        Me.FeesTableBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.FeesTableBindingNavigatorSaveItem.Text = "Save Data"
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
        'EmployeeFees
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(906, 487)
        Me.Controls.Add(Me.FeesTableDataGridView)
        Me.Controls.Add(Me.FeesTableBindingNavigator)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "EmployeeFees"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fees"
        CType(Me.ViralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FeesTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FeesTableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FeesTableBindingNavigator.ResumeLayout(False)
        Me.FeesTableBindingNavigator.PerformLayout()
        CType(Me.FeesTableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ViralDataSet As Viral.ViralDataSet
    Friend WithEvents FeesTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FeesTableTableAdapter As Viral.ViralDataSetTableAdapters.FeesTableTableAdapter
    Friend WithEvents TableAdapterManager As Viral.ViralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FeesTableBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents FeesTableBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents FeesTableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FeesNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeesDOPColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeesTasksSummaryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeesCostColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeesTechniqueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeesNotesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeesIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeesEmployeeIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TotalCostLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents QuickSearchText As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents QuickSearchCombo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SubSearchButton As System.Windows.Forms.ToolStripButton
End Class
