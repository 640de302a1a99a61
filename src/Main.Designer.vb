<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.EmployeesButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CustomersButton = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FeesButton = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ServicesFeesButton = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ServicesButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'EmployeesButton
        '
        Me.EmployeesButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.EmployeesButton.BackgroundImage = My.Resources.Resources.User_male2
        Me.EmployeesButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EmployeesButton.Location = New System.Drawing.Point(12, 12)
        Me.EmployeesButton.Name = "EmployeesButton"
        Me.EmployeesButton.Size = New System.Drawing.Size(144, 123)
        Me.EmployeesButton.TabIndex = 0
        Me.EmployeesButton.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 138)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Employees"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(563, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 18)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Customers"
        '
        'CustomersButton
        '
        Me.CustomersButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CustomersButton.BackgroundImage = My.Resources.Resources.Customers
        Me.CustomersButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CustomersButton.Location = New System.Drawing.Point(535, 12)
        Me.CustomersButton.Name = "CustomersButton"
        Me.CustomersButton.Size = New System.Drawing.Size(144, 123)
        Me.CustomersButton.TabIndex = 2
        Me.CustomersButton.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(63, 457)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 18)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Fees"
        '
        'FeesButton
        '
        Me.FeesButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.FeesButton.BackgroundImage = My.Resources.Resources.Fees
        Me.FeesButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FeesButton.Location = New System.Drawing.Point(12, 331)
        Me.FeesButton.Name = "FeesButton"
        Me.FeesButton.Size = New System.Drawing.Size(144, 123)
        Me.FeesButton.TabIndex = 4
        Me.FeesButton.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(576, 457)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 18)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Income"
        '
        'ServicesFeesButton
        '
        Me.ServicesFeesButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.ServicesFeesButton.BackgroundImage = My.Resources.Resources.ServiceCost
        Me.ServicesFeesButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ServicesFeesButton.Location = New System.Drawing.Point(535, 331)
        Me.ServicesFeesButton.Name = "ServicesFeesButton"
        Me.ServicesFeesButton.Size = New System.Drawing.Size(144, 123)
        Me.ServicesFeesButton.TabIndex = 6
        Me.ServicesFeesButton.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(304, 654)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 18)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Services"
        '
        'ServicesButton
        '
        Me.ServicesButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.ServicesButton.BackgroundImage = My.Resources.Resources.Services
        Me.ServicesButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ServicesButton.Location = New System.Drawing.Point(268, 528)
        Me.ServicesButton.Name = "ServicesButton"
        Me.ServicesButton.Size = New System.Drawing.Size(144, 123)
        Me.ServicesButton.TabIndex = 8
        Me.ServicesButton.UseVisualStyleBackColor = False
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = My.Resources.Resources.logo2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(691, 681)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ServicesButton)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ServicesFeesButton)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.FeesButton)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CustomersButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EmployeesButton)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Viral"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EmployeesButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CustomersButton As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FeesButton As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ServicesFeesButton As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ServicesButton As System.Windows.Forms.Button
End Class
