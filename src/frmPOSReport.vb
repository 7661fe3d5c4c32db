' Fills the transaction-product table of DSTransaction when the form loads, then refreshes the
' report viewer so it draws from the filled data.
Imports Microsoft.Reporting.WinForms
Public Class frmPOSReport

    Private Sub frmPOSReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tblTransactionProductTableAdapter.Fill(Me.DSTransaction.tblTransactionProduct)

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
