Public Class frmDisplayProduct

    '---------------------------------------------------------------------
    'Description: This is the Form to display the Products. This Form is 
    '             only for display purposes and cannot be used to edit in
    '             the subsequent records.
    '---------------------------------------------------------------------

    Private Sub frmDisplayProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so each Fill replaces the ProductInfo rows the grid shows
        ' instead of appending duplicates.
        Me.ProductInfoTableAdapter.Fill(Me.GymDataSet5.ProductInfo)

    End Sub
End Class
