' Loads customer rows into DSMemberCategory when the form opens, then on each combo box selection
' refills DSCustomerReport using the combo text and redraws the report viewer.
Imports Microsoft.Reporting.WinForms
Public Class CustomerReport

    Private Sub CustomerReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomerInfoTableAdapter1.FillBy3(Me.DSMemberCategory.CustomerInfo)
    End Sub

    Private Sub FillBy3ToolStrip_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedValueChanged
        ' Filters by the combo box's displayed text, through a different adapter and dataset than
        ' the load step.
        Me.CustomerInfoTableAdapter.Fill(Me.DSCustomerReport.CustomerInfo, ComboBox1.Text)

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()

    End Sub
End Class
