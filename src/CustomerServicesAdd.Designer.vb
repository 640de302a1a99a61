<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerServicesAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomerServicesAdd))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ServiceText = New System.Windows.Forms.TextBox()
        Me.DescriptionText = New System.Windows.Forms.TextBox()
        Me.NotesText = New System.Windows.Forms.TextBox()
        Me.TotalCostText = New System.Windows.Forms.TextBox()
        Me.DOSpicker = New System.Windows.Forms.DateTimePicker()
        Me.Deadlinepicker = New System.Windows.Forms.DateTimePicker()
        Me.Add = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Service:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Date of service:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Deadline:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 146)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Description:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 303)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Total Cost:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 345)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Notes:"
        '
        'ServiceText
        '
        Me.ServiceText.Location = New System.Drawing.Point(150, 16)
        Me.ServiceText.Name = "ServiceText"
        Me.ServiceText.Size = New System.Drawing.Size(297, 20)
        Me.ServiceText.TabIndex = 0
        '
        'DescriptionText
        '
        Me.DescriptionText.Location = New System.Drawing.Point(150, 145)
        Me.DescriptionText.Multiline = True
        Me.DescriptionText.Name = "DescriptionText"
        Me.DescriptionText.Size = New System.Drawing.Size(297, 139)
        Me.DescriptionText.TabIndex = 3
        '
        'NotesText
        '
        Me.NotesText.Location = New System.Drawing.Point(150, 344)
        Me.NotesText.Name = "NotesText"
        Me.NotesText.Size = New System.Drawing.Size(297, 20)
        Me.NotesText.TabIndex = 5
        '
        'TotalCostText
        '
        Me.TotalCostText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCostText.Location = New System.Drawing.Point(226, 302)
        Me.TotalCostText.Name = "TotalCostText"
        Me.TotalCostText.Size = New System.Drawing.Size(148, 22)
        Me.TotalCostText.TabIndex = 4
        Me.TotalCostText.Text = "0"
        Me.TotalCostText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DOSpicker
        '
        Me.DOSpicker.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOSpicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DOSpicker.Location = New System.Drawing.Point(240, 58)
        Me.DOSpicker.Name = "DOSpicker"
        Me.DOSpicker.Size = New System.Drawing.Size(110, 21)
        Me.DOSpicker.TabIndex = 1
        '
        'Deadlinepicker
        '
        Me.Deadlinepicker.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Deadlinepicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Deadlinepicker.Location = New System.Drawing.Point(240, 104)
        Me.Deadlinepicker.Name = "Deadlinepicker"
        Me.Deadlinepicker.Size = New System.Drawing.Size(110, 21)
        Me.Deadlinepicker.TabIndex = 2
        '
        'Add
        '
        Me.Add.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.Add.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Add.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Add.Location = New System.Drawing.Point(0, 374)
        Me.Add.Name = "Add"
        Me.Add.Size = New System.Drawing.Size(483, 45)
        Me.Add.TabIndex = 6
        Me.Add.Text = "Add"
        Me.Add.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label7.Location = New System.Drawing.Point(0, 332)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(480, 2)
        Me.Label7.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label8.Location = New System.Drawing.Point(1, 291)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(480, 2)
        Me.Label8.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label9.Location = New System.Drawing.Point(1, 135)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(480, 2)
        Me.Label9.TabIndex = 15
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label10.Location = New System.Drawing.Point(1, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(480, 2)
        Me.Label10.TabIndex = 16
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label11.Location = New System.Drawing.Point(1, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(480, 2)
        Me.Label11.TabIndex = 17
        '
        'CustomerServicesAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(483, 419)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Add)
        Me.Controls.Add(Me.Deadlinepicker)
        Me.Controls.Add(Me.DOSpicker)
        Me.Controls.Add(Me.TotalCostText)
        Me.Controls.Add(Me.NotesText)
        Me.Controls.Add(Me.DescriptionText)
        Me.Controls.Add(Me.ServiceText)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "CustomerServicesAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ServiceText As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionText As System.Windows.Forms.TextBox
    Friend WithEvents NotesText As System.Windows.Forms.TextBox
    Friend WithEvents TotalCostText As System.Windows.Forms.TextBox
    Friend WithEvents DOSpicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Deadlinepicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Add As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
