<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerReport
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomerReport))
        Me.CustomerInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSCustomerReport = New GymSystem.DSCustomerReport()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CustomerInfoBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSMemberCategory = New GymSystem.DSMemberCategory()
        Me.CustomerInfoBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSMemberCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerInfoTableAdapter1 = New GymSystem.DSMemberCategoryTableAdapters.CustomerInfoTableAdapter()
        Me.CustomerInfoTableAdapter = New GymSystem.DSCustomerReportTableAdapters.CustomerInfoTableAdapter()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.CustomerInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCustomerReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerInfoBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSMemberCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerInfoBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSMemberCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CustomerInfoBindingSource
        '
        Me.CustomerInfoBindingSource.DataMember = "CustomerInfo"
        Me.CustomerInfoBindingSource.DataSource = Me.DSCustomerReport
        '
        'DSCustomerReport
        '
        Me.DSCustomerReport.DataSetName = "DSCustomerReport"
        Me.DSCustomerReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CustomerInfoBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GymSystem.Report4.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(92, 77)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(883, 532)
        Me.ReportViewer1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(92, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select Member Type:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CustomerInfoBindingSource2, "Category", True))
        'Mono does not follow a BindingSource chained on another one, so the list is the member types' own.
        Me.ComboBox1.DataSource = Me.CustomerInfoBindingSource2
        Me.ComboBox1.DisplayMember = "Category"
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(223, 22)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(198, 28)
        Me.ComboBox1.TabIndex = 2
        Me.ComboBox1.ValueMember = "Category"
        '
        'CustomerInfoBindingSource2
        '
        Me.CustomerInfoBindingSource2.DataMember = "CustomerInfo"
        Me.CustomerInfoBindingSource2.DataSource = Me.DSMemberCategory
        '
        'DSMemberCategory
        '
        Me.DSMemberCategory.DataSetName = "DSMemberCategory"
        Me.DSMemberCategory.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerInfoBindingSource1
        '
        Me.CustomerInfoBindingSource1.DataMember = "CustomerInfo"
        Me.CustomerInfoBindingSource1.DataSource = Me.DSMemberCategoryBindingSource
        '
        'DSMemberCategoryBindingSource
        '
        Me.DSMemberCategoryBindingSource.DataSource = Me.DSMemberCategory
        Me.DSMemberCategoryBindingSource.Position = 0
        '
        'CustomerInfoTableAdapter1
        '
        Me.CustomerInfoTableAdapter1.ClearBeforeFill = True
        '
        'CustomerInfoTableAdapter
        '
        Me.CustomerInfoTableAdapter.ClearBeforeFill = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.button_cancel3
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Location = New System.Drawing.Point(981, 547)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 62)
        Me.Button3.TabIndex = 4
        Me.Button3.UseVisualStyleBackColor = True
        '
        'CustomerReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BackgroundImage = My.Resources.Resources.Final_CyneNexGym_BG_3
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1295, 784)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CustomerReport"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer Report"
        CType(Me.CustomerInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCustomerReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerInfoBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSMemberCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerInfoBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSMemberCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DSMemberCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSMemberCategory As GymSystem.DSMemberCategory
    Friend WithEvents CustomerInfoBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerInfoTableAdapter1 As GymSystem.DSMemberCategoryTableAdapters.CustomerInfoTableAdapter
    Friend WithEvents CustomerInfoBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSCustomerReport As GymSystem.DSCustomerReport
    Friend WithEvents CustomerInfoTableAdapter As GymSystem.DSCustomerReportTableAdapters.CustomerInfoTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
