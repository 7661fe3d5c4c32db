Public Class frmMemberExpiration

    Private Sub frmMemberExpiration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills before refreshing, since the report reads these rows through TblMembershipBindingSource.
        Me.TblMembershipTableAdapter.Fill(Me.DSMembership.tblMembership)

        ReportViewer1.RefreshReport()
    End Sub
End Class
