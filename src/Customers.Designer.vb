<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Customers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Customers))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ViralDataSet = New Viral.ViralDataSet()
        Me.CustomersTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableTableAdapter = New Viral.ViralDataSetTableAdapters.CustomersTableTableAdapter()
        Me.TableAdapterManager = New Viral.ViralDataSetTableAdapters.TableAdapterManager()
        Me.CustomersTableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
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
        Me.CustomersTableBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.QuickSearchText = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.QuickSearchCombo = New System.Windows.Forms.ToolStripComboBox()
        Me.ServicesButton = New System.Windows.Forms.ToolStripButton()
        Me.CustomersTableDataGridView = New System.Windows.Forms.DataGridView()
        Me.CustomerNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerMobNumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerAddressColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerNationalIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerNotesColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerIDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ViralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersTableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomersTableBindingNavigator.SuspendLayout()
        CType(Me.CustomersTableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ViralDataSet
        '
        Me.ViralDataSet.DataSetName = "ViralDataSet"
        Me.ViralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomersTableBindingSource
        '
        Me.CustomersTableBindingSource.DataMember = "CustomersTable"
        Me.CustomersTableBindingSource.DataSource = Me.ViralDataSet
        '
        'CustomersTableTableAdapter
        '
        Me.CustomersTableTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CustomersTableTableAdapter = Me.CustomersTableTableAdapter
        Me.TableAdapterManager.EmployeesTableTableAdapter = Nothing
        Me.TableAdapterManager.FeesTableTableAdapter = Nothing
        Me.TableAdapterManager.ServiceCostTableTableAdapter = Nothing
        Me.TableAdapterManager.ServicesTableTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Viral.ViralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CustomersTableBindingNavigator
        '
        Me.CustomersTableBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CustomersTableBindingNavigator.BindingSource = Me.CustomersTableBindingSource
        Me.CustomersTableBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CustomersTableBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CustomersTableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CustomersTableBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.QuickSearchText, Me.ToolStripLabel2, Me.QuickSearchCombo, Me.ServicesButton})
        Me.CustomersTableBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CustomersTableBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CustomersTableBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CustomersTableBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CustomersTableBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CustomersTableBindingNavigator.Name = "CustomersTableBindingNavigator"
        Me.CustomersTableBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CustomersTableBindingNavigator.Size = New System.Drawing.Size(917, 25)
        Me.CustomersTableBindingNavigator.TabIndex = 0
        Me.CustomersTableBindingNavigator.Text = "BindingNavigator1"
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
        'CustomersTableBindingNavigatorSaveItem
        '
        Me.CustomersTableBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CustomersTableBindingNavigatorSaveItem.Image = CType(resources.GetObject("CustomersTableBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CustomersTableBindingNavigatorSaveItem.Name = "CustomersTableBindingNavigatorSaveItem"
        Me.CustomersTableBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CustomersTableBindingNavigatorSaveItem.Text = "Save Data"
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
        Me.QuickSearchCombo.Items.AddRange(New Object() {"Name", "Mob Num", "Address", "National ID", "Notes"})
        Me.QuickSearchCombo.Name = "QuickSearchCombo"
        Me.QuickSearchCombo.Size = New System.Drawing.Size(121, 25)
        '
        'ServicesButton
        '
        Me.ServicesButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ServicesButton.Image = My.Resources.Resources.Services
        Me.ServicesButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ServicesButton.Name = "ServicesButton"
        Me.ServicesButton.Size = New System.Drawing.Size(23, 22)
        Me.ServicesButton.Text = "Services (F1)"
        '
        'CustomersTableDataGridView
        '
        Me.CustomersTableDataGridView.AllowUserToAddRows = False
        Me.CustomersTableDataGridView.AutoGenerateColumns = False
        Me.CustomersTableDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(75, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomersTableDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CustomersTableDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustomersTableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerNameColumn, Me.CustomerMobNumColumn, Me.CustomerAddressColumn, Me.CustomerNationalIDColumn, Me.CustomerNotesColumn, Me.CustomerIDColumn})
        Me.CustomersTableDataGridView.DataSource = Me.CustomersTableBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CustomersTableDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.CustomersTableDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomersTableDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.CustomersTableDataGridView.Name = "CustomersTableDataGridView"
        Me.CustomersTableDataGridView.Size = New System.Drawing.Size(917, 493)
        Me.CustomersTableDataGridView.TabIndex = 1
        '
        'CustomerNameColumn
        '
        Me.CustomerNameColumn.DataPropertyName = "Name"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.CustomerNameColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.CustomerNameColumn.HeaderText = "Name"
        Me.CustomerNameColumn.Name = "CustomerNameColumn"
        Me.CustomerNameColumn.Width = 200
        '
        'CustomerMobNumColumn
        '
        Me.CustomerMobNumColumn.DataPropertyName = "Mob_Num"
        Me.CustomerMobNumColumn.HeaderText = "Mob Num"
        Me.CustomerMobNumColumn.Name = "CustomerMobNumColumn"
        Me.CustomerMobNumColumn.Width = 150
        '
        'CustomerAddressColumn
        '
        Me.CustomerAddressColumn.DataPropertyName = "Address"
        Me.CustomerAddressColumn.HeaderText = "Address"
        Me.CustomerAddressColumn.Name = "CustomerAddressColumn"
        Me.CustomerAddressColumn.Width = 150
        '
        'CustomerNationalIDColumn
        '
        Me.CustomerNationalIDColumn.DataPropertyName = "National_ID"
        Me.CustomerNationalIDColumn.HeaderText = "Nationa ID"
        Me.CustomerNationalIDColumn.Name = "CustomerNationalIDColumn"
        Me.CustomerNationalIDColumn.Width = 150
        '
        'CustomerNotesColumn
        '
        Me.CustomerNotesColumn.DataPropertyName = "Notes"
        Me.CustomerNotesColumn.HeaderText = "Notes"
        Me.CustomerNotesColumn.Name = "CustomerNotesColumn"
        Me.CustomerNotesColumn.Width = 200
        '
        'CustomerIDColumn
        '
        Me.CustomerIDColumn.DataPropertyName = "ID"
        Me.CustomerIDColumn.HeaderText = "ID"
        Me.CustomerIDColumn.Name = "CustomerIDColumn"
        Me.CustomerIDColumn.ReadOnly = True
        Me.CustomerIDColumn.Visible = False
        '
        'Customers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(917, 518)
        Me.Controls.Add(Me.CustomersTableDataGridView)
        Me.Controls.Add(Me.CustomersTableBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Customers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customers"
        CType(Me.ViralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersTableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomersTableBindingNavigator.ResumeLayout(False)
        Me.CustomersTableBindingNavigator.PerformLayout()
        CType(Me.CustomersTableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ViralDataSet As Viral.ViralDataSet
    Friend WithEvents CustomersTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableTableAdapter As Viral.ViralDataSetTableAdapters.CustomersTableTableAdapter
    Friend WithEvents TableAdapterManager As Viral.ViralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CustomersTableBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents CustomersTableBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CustomersTableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents QuickSearchText As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents QuickSearchCombo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ServicesButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CustomerNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerMobNumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerAddressColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerNationalIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerNotesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerIDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
