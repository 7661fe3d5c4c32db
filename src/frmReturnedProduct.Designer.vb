<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReturnedProduct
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReturnedProduct))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtReturned = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtProductName = New System.Windows.Forms.ComboBox
        Me.GymDataSet2 = New GymSystem.GymDataSet2
        Me.ProductInfoBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbProductCode = New System.Windows.Forms.ComboBox
        Me.GymDataSet1 = New GymSystem.GymDataSet1
        Me.ProductInfoBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtQuantity = New System.Windows.Forms.TextBox
        Me.cmbCategory = New System.Windows.Forms.ComboBox
        Me.GymDataSet = New GymSystem.GymDataSet
        Me.ProductInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.lblDate = New System.Windows.Forms.Label
        Me.ProductInfoTableAdapter = New GymSystem.GymDataSetTableAdapters.ProductInfoTableAdapter
        Me.ProductInfoTableAdapter1 = New GymSystem.GymDataSet1TableAdapters.ProductInfoTableAdapter
        Me.ProductInfoTableAdapter2 = New GymSystem.GymDataSet2TableAdapters.ProductInfoTableAdapter
        Me.GroupBox1.SuspendLayout()
        CType(Me.GymDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductInfoBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GymDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductInfoBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GymDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Product Category:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(26, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Product Code:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 156)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Product Name:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(26, 202)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Quantity:"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.txtReturned)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtProductName)
        Me.GroupBox1.Controls.Add(Me.cmbProductCode)
        Me.GroupBox1.Controls.Add(Me.txtQuantity)
        Me.GroupBox1.Controls.Add(Me.cmbCategory)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(258, 95)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(652, 316)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'txtReturned
        '
        Me.txtReturned.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReturned.Location = New System.Drawing.Point(192, 242)
        Me.txtReturned.Multiline = True
        Me.txtReturned.Name = "txtReturned"
        Me.txtReturned.Size = New System.Drawing.Size(78, 30)
        Me.txtReturned.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(26, 254)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 18)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Returned Quantity:"
        '
        'txtProductName
        '
        Me.txtProductName.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.GymDataSet2, "ProductInfo.ProductName", True))
        Me.txtProductName.DataSource = Me.ProductInfoBindingSource2
        Me.txtProductName.DisplayMember = "ProductName"
        Me.txtProductName.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProductName.FormattingEnabled = True
        Me.txtProductName.Location = New System.Drawing.Point(192, 156)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(201, 26)
        Me.txtProductName.TabIndex = 10
        Me.txtProductName.ValueMember = "ProductName"
        '
        'GymDataSet2
        '
        Me.GymDataSet2.DataSetName = "GymDataSet2"
        Me.GymDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductInfoBindingSource2
        '
        Me.ProductInfoBindingSource2.DataMember = "ProductInfo"
        Me.ProductInfoBindingSource2.DataSource = Me.GymDataSet2
        '
        'cmbProductCode
        '
        Me.cmbProductCode.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProductInfoBindingSource1, "ProductCode", True))
        Me.cmbProductCode.DataSource = Me.ProductInfoBindingSource1
        Me.cmbProductCode.DisplayMember = "ProductCode"
        Me.cmbProductCode.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProductCode.FormattingEnabled = True
        Me.cmbProductCode.Location = New System.Drawing.Point(187, 99)
        Me.cmbProductCode.Name = "cmbProductCode"
        Me.cmbProductCode.Size = New System.Drawing.Size(201, 26)
        Me.cmbProductCode.TabIndex = 9
        Me.cmbProductCode.ValueMember = "ProductCode"
        '
        'GymDataSet1
        '
        Me.GymDataSet1.DataSetName = "GymDataSet1"
        Me.GymDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductInfoBindingSource1
        '
        Me.ProductInfoBindingSource1.DataMember = "ProductInfo"
        Me.ProductInfoBindingSource1.DataSource = Me.GymDataSet1
        '
        'txtQuantity
        '
        Me.txtQuantity.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantity.Location = New System.Drawing.Point(192, 199)
        Me.txtQuantity.Multiline = True
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(78, 30)
        Me.txtQuantity.TabIndex = 8
        '
        'cmbCategory
        '
        Me.cmbCategory.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProductInfoBindingSource, "Category", True))
        Me.cmbCategory.DataSource = Me.ProductInfoBindingSource
        Me.cmbCategory.DisplayMember = "Category"
        Me.cmbCategory.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCategory.FormattingEnabled = True
        Me.cmbCategory.Location = New System.Drawing.Point(187, 33)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(201, 26)
        Me.cmbCategory.TabIndex = 5
        Me.cmbCategory.ValueMember = "Category"
        '
        'GymDataSet
        '
        Me.GymDataSet.DataSetName = "GymDataSet"
        Me.GymDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductInfoBindingSource
        '
        Me.ProductInfoBindingSource.DataMember = "ProductInfo"
        Me.ProductInfoBindingSource.DataSource = Me.GymDataSet
        '
        'btnClose
        '
        Me.btnClose.BackgroundImage = My.Resources.Resources.button_cancel3
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.Location = New System.Drawing.Point(933, 349)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 62)
        Me.btnClose.TabIndex = 8
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.BackgroundImage = My.Resources.Resources.button_save
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.Location = New System.Drawing.Point(933, 276)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 62)
        Me.btnSave.TabIndex = 7
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(255, 414)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(45, 13)
        Me.lblDate.TabIndex = 48
        Me.lblDate.Text = "Label12"
        Me.lblDate.Visible = False
        '
        'ProductInfoTableAdapter
        '
        Me.ProductInfoTableAdapter.ClearBeforeFill = True
        '
        'ProductInfoTableAdapter1
        '
        Me.ProductInfoTableAdapter1.ClearBeforeFill = True
        '
        'ProductInfoTableAdapter2
        '
        Me.ProductInfoTableAdapter2.ClearBeforeFill = True
        '
        'frmReturnedProduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BackgroundImage = My.Resources.Resources.Final_QuavaDor_BG_3
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1295, 784)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReturnedProduct"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Returned Product"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GymDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductInfoBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GymDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductInfoBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GymDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtQuantity As System.Windows.Forms.TextBox
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents cmbProductCode As System.Windows.Forms.ComboBox
    Friend WithEvents GymDataSet As GymSystem.GymDataSet
    Friend WithEvents ProductInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductInfoTableAdapter As GymSystem.GymDataSetTableAdapters.ProductInfoTableAdapter
    Friend WithEvents GymDataSet1 As GymSystem.GymDataSet1
    Friend WithEvents ProductInfoBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ProductInfoTableAdapter1 As GymSystem.GymDataSet1TableAdapters.ProductInfoTableAdapter
    Friend WithEvents txtProductName As System.Windows.Forms.ComboBox
    Friend WithEvents GymDataSet2 As GymSystem.GymDataSet2
    Friend WithEvents ProductInfoBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents ProductInfoTableAdapter2 As GymSystem.GymDataSet2TableAdapters.ProductInfoTableAdapter
    Friend WithEvents txtReturned As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
