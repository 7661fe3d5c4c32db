<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdminPOS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdminPOS))
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTransaction = New System.Windows.Forms.TextBox()
        Me.cmbCategory = New System.Windows.Forms.ComboBox()
        Me.cmbMembership = New System.Windows.Forms.ComboBox()
        Me.DSMembership = New GymSystem.DSMembership()
        Me.TblMembershipBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtFirstName = New System.Windows.Forms.TextBox()
        Me.txtLastName = New System.Windows.Forms.TextBox()
        Me.lblLastName = New System.Windows.Forms.Label()
        Me.txtMI = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTimeIn = New System.Windows.Forms.TextBox()
        Me.txtTimeOut = New System.Windows.Forms.TextBox()
        Me.DSMemberCategory = New GymSystem.DSMemberCategory()
        Me.CustomerInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerInfoTableAdapter = New GymSystem.DSMemberCategoryTableAdapters.CustomerInfoTableAdapter()
        Me.TblMembershipTableAdapter = New GymSystem.DSMembershipTableAdapters.tblMembershipTableAdapter()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DSService = New GymSystem.GymDataSet4()
        Me.TblServicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TblServicesTableAdapter = New GymSystem.GymDataSet4TableAdapters.tblServicesTableAdapter()
        Me.btnOUT = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.lblItem = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblDescription = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblPrice = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblQuantity = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblAmount = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtChange = New System.Windows.Forms.TextBox()
        Me.txtPaid = New System.Windows.Forms.TextBox()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnIN = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtQuantity2 = New System.Windows.Forms.TextBox()
        Me.txtPrice2 = New System.Windows.Forms.TextBox()
        Me.txtItemNo = New System.Windows.Forms.TextBox()
        Me.btnOrder = New System.Windows.Forms.Button()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.cmbProduct = New System.Windows.Forms.ComboBox()
        Me.DSPCategory = New GymSystem.DSProductCategory()
        Me.ProductInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtQuantity = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbItems = New System.Windows.Forms.ComboBox()
        Me.DSPName = New GymSystem.GymDataSet5()
        Me.ProductInfoBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnCashOut = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.ProductInfoTableAdapter = New GymSystem.DSProductCategoryTableAdapters.ProductInfoTableAdapter()
        Me.ProductInfoTableAdapter1 = New GymSystem.GymDataSet5TableAdapters.ProductInfoTableAdapter()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.txtServiceRate = New System.Windows.Forms.TextBox()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip4 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip5 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip6 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtRoomRate = New System.Windows.Forms.TextBox()
        Me.lblRate = New System.Windows.Forms.Label()
        CType(Me.DSMembership, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMembershipBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSMemberCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblServicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DSPCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSPName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductInfoBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(8, 584)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(0, 13)
        Me.lblDate.TabIndex = 0
        Me.lblDate.Visible = False
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Location = New System.Drawing.Point(87, 583)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(0, 13)
        Me.lblTime.TabIndex = 1
        Me.lblTime.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Modern No. 20", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(29, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(183, 25)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Transaction No:"
        '
        'txtTransaction
        '
        Me.txtTransaction.Font = New System.Drawing.Font("Modern No. 20", 18.0!, System.Drawing.FontStyle.Bold)
        Me.txtTransaction.Location = New System.Drawing.Point(234, 19)
        Me.txtTransaction.Name = "txtTransaction"
        Me.txtTransaction.ReadOnly = True
        Me.txtTransaction.Size = New System.Drawing.Size(199, 33)
        Me.txtTransaction.TabIndex = 3
        '
        'cmbCategory
        '
        Me.cmbCategory.Font = New System.Drawing.Font("Modern No. 20", 18.0!, System.Drawing.FontStyle.Bold)
        Me.cmbCategory.FormattingEnabled = True
        Me.cmbCategory.Items.AddRange(New Object() {"Member", "Walk-In"})
        Me.cmbCategory.Location = New System.Drawing.Point(34, 85)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(217, 33)
        Me.cmbCategory.TabIndex = 5
        '
        'cmbMembership
        '
        Me.cmbMembership.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DSMembership, "tblMembership.MembershipID", True))
        Me.cmbMembership.DataSource = Me.TblMembershipBindingSource
        Me.cmbMembership.DisplayMember = "MembershipID"
        Me.cmbMembership.Font = New System.Drawing.Font("Modern No. 20", 18.0!, System.Drawing.FontStyle.Bold)
        Me.cmbMembership.FormattingEnabled = True
        Me.cmbMembership.Location = New System.Drawing.Point(292, 85)
        Me.cmbMembership.Name = "cmbMembership"
        Me.cmbMembership.Size = New System.Drawing.Size(217, 33)
        Me.cmbMembership.TabIndex = 7
        Me.cmbMembership.ValueMember = "MembershipID"
        '
        'DSMembership
        '
        Me.DSMembership.DataSetName = "DSMembership"
        Me.DSMembership.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblMembershipBindingSource
        '
        Me.TblMembershipBindingSource.DataMember = "tblMembership"
        Me.TblMembershipBindingSource.DataSource = Me.DSMembership
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(30, 155)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 20)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "First Name:"
        '
        'txtFirstName
        '
        Me.txtFirstName.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!)
        Me.txtFirstName.Location = New System.Drawing.Point(34, 189)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(151, 27)
        Me.txtFirstName.TabIndex = 9
        '
        'txtLastName
        '
        Me.txtLastName.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!)
        Me.txtLastName.Location = New System.Drawing.Point(222, 189)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(151, 27)
        Me.txtLastName.TabIndex = 11
        '
        'lblLastName
        '
        Me.lblLastName.AutoSize = True
        Me.lblLastName.BackColor = System.Drawing.Color.Transparent
        Me.lblLastName.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastName.Location = New System.Drawing.Point(218, 155)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(104, 20)
        Me.lblLastName.TabIndex = 10
        Me.lblLastName.Text = "Last Name:"
        '
        'txtMI
        '
        Me.txtMI.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!)
        Me.txtMI.Location = New System.Drawing.Point(394, 189)
        Me.txtMI.Name = "txtMI"
        Me.txtMI.Size = New System.Drawing.Size(67, 27)
        Me.txtMI.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(390, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 20)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "MI:"
        '
        'txtTimeIn
        '
        Me.txtTimeIn.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.txtTimeIn.Font = New System.Drawing.Font("Verdana", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeIn.Location = New System.Drawing.Point(474, 12)
        Me.txtTimeIn.Name = "txtTimeIn"
        Me.txtTimeIn.ReadOnly = True
        Me.txtTimeIn.Size = New System.Drawing.Size(353, 66)
        Me.txtTimeIn.TabIndex = 16
        '
        'txtTimeOut
        '
        Me.txtTimeOut.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!)
        Me.txtTimeOut.Location = New System.Drawing.Point(1171, 105)
        Me.txtTimeOut.Name = "txtTimeOut"
        Me.txtTimeOut.ReadOnly = True
        Me.txtTimeOut.Size = New System.Drawing.Size(10, 27)
        Me.txtTimeOut.TabIndex = 17
        Me.txtTimeOut.Visible = False
        Me.txtTimeOut.WordWrap = False
        '
        'DSMemberCategory
        '
        Me.DSMemberCategory.DataSetName = "DSMemberCategory"
        Me.DSMemberCategory.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerInfoBindingSource
        '
        Me.CustomerInfoBindingSource.DataMember = "CustomerInfo"
        Me.CustomerInfoBindingSource.DataSource = Me.DSMemberCategory
        '
        'CustomerInfoTableAdapter
        '
        Me.CustomerInfoTableAdapter.ClearBeforeFill = True
        '
        'TblMembershipTableAdapter
        '
        Me.TblMembershipTableAdapter.ClearBeforeFill = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!)
        Me.TextBox1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(19, 27)
        Me.TextBox1.TabIndex = 18
        Me.TextBox1.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DSService, "tblServices.Category", True))
        Me.ComboBox1.DataSource = Me.TblServicesBindingSource
        Me.ComboBox1.DisplayMember = "Category"
        Me.ComboBox1.Font = New System.Drawing.Font("Modern No. 20", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(145, 248)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(217, 29)
        Me.ComboBox1.TabIndex = 19
        Me.ComboBox1.ValueMember = "Category"
        '
        'DSService
        '
        Me.DSService.DataSetName = "DSService"
        Me.DSService.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblServicesBindingSource
        '
        Me.TblServicesBindingSource.DataMember = "tblServices"
        Me.TblServicesBindingSource.DataSource = Me.DSService
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(30, 255)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 20)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Services:"
        '
        'TblServicesTableAdapter
        '
        Me.TblServicesTableAdapter.ClearBeforeFill = True
        '
        'btnOUT
        '
        Me.btnOUT.BackgroundImage = My.Resources.Resources.button_timeout_logout
        Me.btnOUT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOUT.Location = New System.Drawing.Point(833, 44)
        Me.btnOUT.Name = "btnOUT"
        Me.btnOUT.Size = New System.Drawing.Size(65, 36)
        Me.btnOUT.TabIndex = 21
        Me.btnOUT.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.ListView1)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(575, 301)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(590, 296)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.lblItem, Me.lblDescription, Me.lblPrice, Me.lblQuantity, Me.lblAmount})
        Me.ListView1.Location = New System.Drawing.Point(31, 25)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(532, 265)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'lblItem
        '
        Me.lblItem.Text = "ItemNo"
        Me.lblItem.Width = 90
        '
        'lblDescription
        '
        Me.lblDescription.Text = "Description"
        Me.lblDescription.Width = 151
        '
        'lblPrice
        '
        Me.lblPrice.Text = "Price"
        Me.lblPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblPrice.Width = 93
        '
        'lblQuantity
        '
        Me.lblQuantity.Text = "Quantity"
        Me.lblQuantity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblQuantity.Width = 101
        '
        'lblAmount
        '
        Me.lblAmount.Text = "Amount"
        Me.lblAmount.Width = 140
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Gray
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(34, 505)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(313, 66)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Total Amount     P"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtChange
        '
        Me.txtChange.BackColor = System.Drawing.Color.Black
        Me.txtChange.Enabled = False
        Me.txtChange.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChange.ForeColor = System.Drawing.Color.White
        Me.txtChange.Location = New System.Drawing.Point(353, 638)
        Me.txtChange.Name = "txtChange"
        Me.txtChange.ReadOnly = True
        Me.txtChange.Size = New System.Drawing.Size(195, 29)
        Me.txtChange.TabIndex = 29
        Me.txtChange.TabStop = False
        Me.txtChange.Text = ".00"
        Me.txtChange.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPaid
        '
        Me.txtPaid.BackColor = System.Drawing.Color.Black
        Me.txtPaid.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaid.ForeColor = System.Drawing.Color.White
        Me.txtPaid.Location = New System.Drawing.Point(353, 590)
        Me.txtPaid.Name = "txtPaid"
        Me.txtPaid.Size = New System.Drawing.Size(195, 29)
        Me.txtPaid.TabIndex = 28
        Me.txtPaid.TabStop = False
        Me.txtPaid.Text = ".00"
        Me.txtPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAmount
        '
        Me.txtAmount.BackColor = System.Drawing.Color.Black
        Me.txtAmount.Enabled = False
        Me.txtAmount.Font = New System.Drawing.Font("Arial Rounded MT Bold", 38.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.ForeColor = System.Drawing.Color.White
        Me.txtAmount.Location = New System.Drawing.Point(353, 505)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.ReadOnly = True
        Me.txtAmount.Size = New System.Drawing.Size(195, 67)
        Me.txtAmount.TabIndex = 27
        Me.txtAmount.TabStop = False
        Me.txtAmount.Text = ".00"
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Gray
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(35, 630)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(312, 37)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Change     P"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Gray
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(34, 582)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(313, 37)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Amount Paid     P"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnIN
        '
        Me.btnIN.BackgroundImage = My.Resources.Resources.button_login_timein
        Me.btnIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnIN.Location = New System.Drawing.Point(833, 3)
        Me.btnIN.Name = "btnIN"
        Me.btnIN.Size = New System.Drawing.Size(65, 36)
        Me.btnIN.TabIndex = 30
        Me.btnIN.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.txtQuantity2)
        Me.GroupBox2.Controls.Add(Me.txtPrice2)
        Me.GroupBox2.Controls.Add(Me.txtItemNo)
        Me.GroupBox2.Controls.Add(Me.btnOrder)
        Me.GroupBox2.Controls.Add(Me.txtPrice)
        Me.GroupBox2.Controls.Add(Me.cmbProduct)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtQuantity)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.cmbItems)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(34, 301)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(494, 185)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Products"
        '
        'txtQuantity2
        '
        Me.txtQuantity2.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!)
        Me.txtQuantity2.Location = New System.Drawing.Point(154, 148)
        Me.txtQuantity2.Name = "txtQuantity2"
        Me.txtQuantity2.Size = New System.Drawing.Size(67, 27)
        Me.txtQuantity2.TabIndex = 35
        '
        'txtPrice2
        '
        Me.txtPrice2.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!)
        Me.txtPrice2.Location = New System.Drawing.Point(154, 109)
        Me.txtPrice2.Name = "txtPrice2"
        Me.txtPrice2.ReadOnly = True
        Me.txtPrice2.Size = New System.Drawing.Size(67, 27)
        Me.txtPrice2.TabIndex = 34
        '
        'txtItemNo
        '
        Me.txtItemNo.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!)
        Me.txtItemNo.Location = New System.Drawing.Point(393, 19)
        Me.txtItemNo.Name = "txtItemNo"
        Me.txtItemNo.ReadOnly = True
        Me.txtItemNo.Size = New System.Drawing.Size(67, 27)
        Me.txtItemNo.TabIndex = 33
        Me.txtItemNo.Visible = False
        '
        'btnOrder
        '
        Me.btnOrder.BackgroundImage = My.Resources.Resources.button_addtobasket
        Me.btnOrder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOrder.Location = New System.Drawing.Point(258, 109)
        Me.btnOrder.Name = "btnOrder"
        Me.btnOrder.Size = New System.Drawing.Size(75, 66)
        Me.btnOrder.TabIndex = 31
        Me.btnOrder.UseVisualStyleBackColor = True
        '
        'txtPrice
        '
        Me.txtPrice.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!)
        Me.txtPrice.Location = New System.Drawing.Point(154, 109)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.ReadOnly = True
        Me.txtPrice.Size = New System.Drawing.Size(67, 27)
        Me.txtPrice.TabIndex = 30
        '
        'cmbProduct
        '
        Me.cmbProduct.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DSPCategory, "ProductInfo.Category", True))
        Me.cmbProduct.DataSource = Me.ProductInfoBindingSource
        Me.cmbProduct.DisplayMember = "Category"
        Me.cmbProduct.Font = New System.Drawing.Font("Modern No. 20", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProduct.FormattingEnabled = True
        Me.cmbProduct.Location = New System.Drawing.Point(153, 19)
        Me.cmbProduct.Name = "cmbProduct"
        Me.cmbProduct.Size = New System.Drawing.Size(216, 29)
        Me.cmbProduct.TabIndex = 29
        Me.cmbProduct.ValueMember = "Category"
        '
        'DSPCategory
        '
        Me.DSPCategory.DataSetName = "DSPCategory"
        Me.DSPCategory.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductInfoBindingSource
        '
        Me.ProductInfoBindingSource.DataMember = "ProductInfo"
        Me.ProductInfoBindingSource.DataSource = Me.DSPCategory
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(30, 116)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 20)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Price:"
        '
        'txtQuantity
        '
        Me.txtQuantity.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!)
        Me.txtQuantity.Location = New System.Drawing.Point(154, 148)
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(67, 27)
        Me.txtQuantity.TabIndex = 26
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(30, 151)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 20)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Quantity:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(30, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 20)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Items:"
        '
        'cmbItems
        '
        Me.cmbItems.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DSPName, "ProductInfo.ProductName", True))
        Me.cmbItems.DataSource = Me.ProductInfoBindingSource1
        Me.cmbItems.DisplayMember = "ProductName"
        Me.cmbItems.Font = New System.Drawing.Font("Modern No. 20", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbItems.FormattingEnabled = True
        Me.cmbItems.Location = New System.Drawing.Point(154, 65)
        Me.cmbItems.Name = "cmbItems"
        Me.cmbItems.Size = New System.Drawing.Size(217, 29)
        Me.cmbItems.TabIndex = 23
        Me.cmbItems.ValueMember = "ProductName"
        '
        'DSPName
        '
        Me.DSPName.DataSetName = "DSPName"
        Me.DSPName.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductInfoBindingSource1
        '
        Me.ProductInfoBindingSource1.DataMember = "ProductInfo"
        Me.ProductInfoBindingSource1.DataSource = Me.DSPName
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(30, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 20)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Category:"
        '
        'btnCashOut
        '
        Me.btnCashOut.BackgroundImage = My.Resources.Resources.payment
        Me.btnCashOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCashOut.Location = New System.Drawing.Point(585, 608)
        Me.btnCashOut.Name = "btnCashOut"
        Me.btnCashOut.Size = New System.Drawing.Size(81, 70)
        Me.btnCashOut.TabIndex = 32
        Me.btnCashOut.UseVisualStyleBackColor = True
        Me.btnCashOut.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.BackgroundImage = My.Resources.Resources.button_print
        Me.btnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrint.Location = New System.Drawing.Point(903, 612)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 66)
        Me.btnPrint.TabIndex = 32
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox3.Controls.Add(Me.DataGridView1)
        Me.GroupBox3.Location = New System.Drawing.Point(575, 85)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(590, 219)
        Me.GroupBox3.TabIndex = 32
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Today's Customer"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(21, 20)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(555, 172)
        Me.DataGridView1.TabIndex = 0
        '
        'btnAdd
        '
        Me.btnAdd.BackgroundImage = My.Resources.Resources.button_newcustomer1
        Me.btnAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAdd.Location = New System.Drawing.Point(921, 12)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(91, 59)
        Me.btnAdd.TabIndex = 33
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'ProductInfoTableAdapter
        '
        Me.ProductInfoTableAdapter.ClearBeforeFill = True
        '
        'ProductInfoTableAdapter1
        '
        Me.ProductInfoTableAdapter1.ClearBeforeFill = True
        '
        'btnClose
        '
        Me.btnClose.BackgroundImage = My.Resources.Resources.button_cancel3
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.Location = New System.Drawing.Point(1011, 612)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 62)
        Me.btnClose.TabIndex = 34
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'txtServiceRate
        '
        Me.txtServiceRate.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!)
        Me.txtServiceRate.Location = New System.Drawing.Point(481, 148)
        Me.txtServiceRate.Name = "txtServiceRate"
        Me.txtServiceRate.Size = New System.Drawing.Size(67, 27)
        Me.txtServiceRate.TabIndex = 35
        Me.txtServiceRate.Visible = False
        '
        'ListView2
        '
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView2.Location = New System.Drawing.Point(1171, 69)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(10, 30)
        Me.ListView2.TabIndex = 36
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        Me.ListView2.Visible = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "ItemNo"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Rate"
        '
        'txtRoomRate
        '
        Me.txtRoomRate.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!)
        Me.txtRoomRate.Location = New System.Drawing.Point(461, 248)
        Me.txtRoomRate.Name = "txtRoomRate"
        Me.txtRoomRate.Size = New System.Drawing.Size(67, 27)
        Me.txtRoomRate.TabIndex = 37
        Me.txtRoomRate.Visible = False
        '
        'lblRate
        '
        Me.lblRate.AutoSize = True
        Me.lblRate.BackColor = System.Drawing.Color.Transparent
        Me.lblRate.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRate.Location = New System.Drawing.Point(392, 251)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(54, 20)
        Me.lblRate.TabIndex = 38
        Me.lblRate.Text = "Hour:"
        '
        'frmAdminPOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Final_CyneNexGym_BG_31
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1201, 690)
        Me.Controls.Add(Me.lblRate)
        Me.Controls.Add(Me.txtRoomRate)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.txtServiceRate)
        Me.Controls.Add(Me.btnCashOut)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnIN)
        Me.Controls.Add(Me.txtChange)
        Me.Controls.Add(Me.txtPaid)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnOUT)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtTimeOut)
        Me.Controls.Add(Me.txtTimeIn)
        Me.Controls.Add(Me.txtMI)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtLastName)
        Me.Controls.Add(Me.lblLastName)
        Me.Controls.Add(Me.txtFirstName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbMembership)
        Me.Controls.Add(Me.cmbCategory)
        Me.Controls.Add(Me.txtTransaction)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblDate)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAdminPOS"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Admin POS"
        CType(Me.DSMembership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMembershipBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSMemberCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblServicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DSPCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSPName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductInfoBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTransaction As System.Windows.Forms.TextBox
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMembership As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents lblLastName As System.Windows.Forms.Label
    Friend WithEvents txtMI As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTimeIn As System.Windows.Forms.TextBox
    Friend WithEvents txtTimeOut As System.Windows.Forms.TextBox
    Friend WithEvents DSMemberCategory As GymSystem.DSMemberCategory
    Friend WithEvents CustomerInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerInfoTableAdapter As GymSystem.DSMemberCategoryTableAdapters.CustomerInfoTableAdapter
    Friend WithEvents DSMembership As GymSystem.DSMembership
    Friend WithEvents TblMembershipBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMembershipTableAdapter As GymSystem.DSMembershipTableAdapters.tblMembershipTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DSService As GymSystem.GymDataSet4
    Friend WithEvents TblServicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblServicesTableAdapter As GymSystem.GymDataSet4TableAdapters.tblServicesTableAdapter
    Friend WithEvents btnOUT As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents lblDescription As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblPrice As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblAmount As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtChange As System.Windows.Forms.TextBox
    Friend WithEvents txtPaid As System.Windows.Forms.TextBox
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnIN As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents txtQuantity As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbItems As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbProduct As System.Windows.Forms.ComboBox
    Friend WithEvents DSPCategory As GymSystem.DSProductCategory
    Friend WithEvents ProductInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductInfoTableAdapter As GymSystem.DSProductCategoryTableAdapters.ProductInfoTableAdapter
    Friend WithEvents DSPName As GymSystem.GymDataSet5
    Friend WithEvents ProductInfoBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ProductInfoTableAdapter1 As GymSystem.GymDataSet5TableAdapters.ProductInfoTableAdapter
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnOrder As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnCashOut As System.Windows.Forms.Button
    Friend WithEvents txtItemNo As System.Windows.Forms.TextBox
    Friend WithEvents lblQuantity As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtServiceRate As System.Windows.Forms.TextBox
    Friend WithEvents lblItem As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtQuantity2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPrice2 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip3 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip4 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip5 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip6 As System.Windows.Forms.ToolTip
    Friend WithEvents txtRoomRate As System.Windows.Forms.TextBox
    Friend WithEvents lblRate As System.Windows.Forms.Label
End Class
