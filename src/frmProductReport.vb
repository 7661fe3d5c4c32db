Public Class frmProductReport

    Private Sub frmProductReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills before refreshing, since the report reads these rows through ProductInfoBindingSource.
        Me.ProductInfoTableAdapter.Fill(Me.DsProductReport.ProductInfo)

        ReportViewer1.RefreshReport()
    End Sub
End Class
