Public Class frmServiceReport

    Private Sub frmServiceReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills before refreshing, since the report reads these rows through TblServicesBindingSource.
        Me.TblServicesTableAdapter.Fill(Me.GymDataSet4.tblServices)

        ReportViewer1.RefreshReport()
    End Sub
End Class
