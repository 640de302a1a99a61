<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Employees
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
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Employees))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ViralDataSet = New Viral.ViralDataSet()
        Me.EmployeesTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmployeesTableTableAdapter = New Viral.ViralDataSetTableAdapters.EmployeesTableTableAdapter()
        Me.TableAdapterManager = New Viral.ViralDataSetTableAdapters.TableAdapterManager()
        Me.EmployeesTableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.EmployeesTableDataGridView = New System.Windows.Forms.DataGridView()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.EmployeesTableBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PaymentsButton = New System.Windows.Forms.ToolStripButton()
        Me.EmployeesNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmployeesMobNumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmployeesAddressColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmployeesNationalIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmployeesNotesColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmployeesIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ViralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeesTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeesTableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EmployeesTableBindingNavigator.SuspendLayout()
        CType(Me.EmployeesTableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ViralDataSet
        '
        Me.ViralDataSet.DataSetName = "ViralDataSet"
        Me.ViralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmployeesTableBindingSource
        '
        Me.EmployeesTableBindingSource.DataMember = "EmployeesTable"
        Me.EmployeesTableBindingSource.DataSource = Me.ViralDataSet
        '
        'EmployeesTableTableAdapter
        '
        Me.EmployeesTableTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CustomersTableTableAdapter = Nothing
        Me.TableAdapterManager.EmployeesTableTableAdapter = Me.EmployeesTableTableAdapter
        Me.TableAdapterManager.FeesTableTableAdapter = Nothing
        Me.TableAdapterManager.ServiceCostTableTableAdapter = Nothing
        Me.TableAdapterManager.ServicesTableTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Viral.ViralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'EmployeesTableBindingNavigator
        '
        Me.EmployeesTableBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.EmployeesTableBindingNavigator.BindingSource = Me.EmployeesTableBindingSource
        Me.EmployeesTableBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.EmployeesTableBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.EmployeesTableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.EmployeesTableBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.QuickSearchText, Me.ToolStripLabel2, Me.QuickSearchCombo, Me.ToolStripSeparator2, Me.PaymentsButton})
        Me.EmployeesTableBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.EmployeesTableBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.EmployeesTableBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.EmployeesTableBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.EmployeesTableBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.EmployeesTableBindingNavigator.Name = "EmployeesTableBindingNavigator"
        Me.EmployeesTableBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.EmployeesTableBindingNavigator.Size = New System.Drawing.Size(930, 25)
        Me.EmployeesTableBindingNavigator.TabIndex = 0
        Me.EmployeesTableBindingNavigator.Text = "BindingNavigator1"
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
        Me.QuickSearchCombo.Items.AddRange(New Object() {"Name", "Mob Num", "Address", "National ID", "Notes"})
        Me.QuickSearchCombo.Name = "QuickSearchCombo"
        Me.QuickSearchCombo.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'EmployeesTableDataGridView
        '
        Me.EmployeesTableDataGridView.AllowUserToAddRows = False
        Me.EmployeesTableDataGridView.AutoGenerateColumns = False
        Me.EmployeesTableDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(230, Byte), Integer))
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EmployeesTableDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.EmployeesTableDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EmployeesTableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EmployeesNameColumn, Me.EmployeesMobNumColumn, Me.EmployeesAddressColumn, Me.EmployeesNationalIDColumn, Me.EmployeesNotesColumn, Me.EmployeesIDColumn})
        Me.EmployeesTableDataGridView.DataSource = Me.EmployeesTableBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EmployeesTableDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.EmployeesTableDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EmployeesTableDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.EmployeesTableDataGridView.Name = "EmployeesTableDataGridView"
        Me.EmployeesTableDataGridView.Size = New System.Drawing.Size(930, 462)
        Me.EmployeesTableDataGridView.TabIndex = 1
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
        'EmployeesTableBindingNavigatorSaveItem
        '
        Me.EmployeesTableBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmployeesTableBindingNavigatorSaveItem.Image = CType(resources.GetObject("EmployeesTableBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.EmployeesTableBindingNavigatorSaveItem.Name = "EmployeesTableBindingNavigatorSaveItem"
        Me.EmployeesTableBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.EmployeesTableBindingNavigatorSaveItem.Text = "Save Data"
        '
        'PaymentsButton
        '
        Me.PaymentsButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PaymentsButton.Image = My.Resources.Resources.Fees
        Me.PaymentsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PaymentsButton.Name = "PaymentsButton"
        Me.PaymentsButton.Size = New System.Drawing.Size(23, 22)
        Me.PaymentsButton.Text = "Payments"
        '
        'EmployeesNameColumn
        '
        Me.EmployeesNameColumn.DataPropertyName = "Name"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.EmployeesNameColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.EmployeesNameColumn.HeaderText = "Name"
        Me.EmployeesNameColumn.Name = "EmployeesNameColumn"
        Me.EmployeesNameColumn.Width = 200
        '
        'EmployeesMobNumColumn
        '
        Me.EmployeesMobNumColumn.DataPropertyName = "Mob_Num"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeesMobNumColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.EmployeesMobNumColumn.HeaderText = "Mob Num"
        Me.EmployeesMobNumColumn.Name = "EmployeesMobNumColumn"
        Me.EmployeesMobNumColumn.Width = 150
        '
        'EmployeesAddressColumn
        '
        Me.EmployeesAddressColumn.DataPropertyName = "Address"
        Me.EmployeesAddressColumn.HeaderText = "Address"
        Me.EmployeesAddressColumn.Name = "EmployeesAddressColumn"
        Me.EmployeesAddressColumn.Width = 150
        '
        'EmployeesNationalIDColumn
        '
        Me.EmployeesNationalIDColumn.DataPropertyName = "National_ID"
        Me.EmployeesNationalIDColumn.HeaderText = "National ID"
        Me.EmployeesNationalIDColumn.Name = "EmployeesNationalIDColumn"
        Me.EmployeesNationalIDColumn.Width = 150
        '
        'EmployeesNotesColumn
        '
        Me.EmployeesNotesColumn.DataPropertyName = "Notes"
        Me.EmployeesNotesColumn.HeaderText = "Notes"
        Me.EmployeesNotesColumn.Name = "EmployeesNotesColumn"
        Me.EmployeesNotesColumn.Width = 200
        '
        'EmployeesIDColumn
        '
        Me.EmployeesIDColumn.DataPropertyName = "ID"
        Me.EmployeesIDColumn.HeaderText = "ID"
        Me.EmployeesIDColumn.Name = "EmployeesIDColumn"
        Me.EmployeesIDColumn.ReadOnly = True
        Me.EmployeesIDColumn.Visible = False
        '
        'Employees
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(930, 487)
        Me.Controls.Add(Me.EmployeesTableDataGridView)
        Me.Controls.Add(Me.EmployeesTableBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Employees"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Employees"
        CType(Me.ViralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesTableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EmployeesTableBindingNavigator.ResumeLayout(False)
        Me.EmployeesTableBindingNavigator.PerformLayout()
        CType(Me.EmployeesTableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ViralDataSet As Viral.ViralDataSet
    Friend WithEvents EmployeesTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmployeesTableTableAdapter As Viral.ViralDataSetTableAdapters.EmployeesTableTableAdapter
    Friend WithEvents TableAdapterManager As Viral.ViralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents EmployeesTableBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents EmployeesTableBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents QuickSearchText As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents QuickSearchCombo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents EmployeesTableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PaymentsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EmployeesNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmployeesMobNumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmployeesAddressColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmployeesNationalIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmployeesNotesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmployeesIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
