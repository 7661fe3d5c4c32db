''' <summary>
''' Records returned stock against a product. Loading fills the product table and puts today's short
''' date in lblDate. Choosing a category or a product code refills a separate dataset through an
''' adapter query filtered by that text. Choosing a product name reads its stock quantity into
''' txtQuantity. Saving writes the returned amount and lblDate's text to the row with the selected
''' product code, and each database handler opens a fresh connection held in conn.
''' </summary>
Public Class frmReturnedProduct

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmReturnedProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ProductInfoTableAdapter.Fill(Me.GymDataSet.ProductInfo)
        ' The date is kept as display text and later saved as DateReturned, so the stored value
        ' follows the machine's short date format.
        lblDate.Text = Now.ToShortDateString
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtProductName.Enabled = False
        cmbProductCode.Enabled = False
        txtQuantity.Enabled = False
    End Sub

    Private Sub cmbProductCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProductCode.SelectedIndexChanged
        Me.ProductInfoTableAdapter2.FillBy3(Me.GymDataSet2.ProductInfo, cmbProductCode.Text)
    End Sub

    Private Sub cmbCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCategory.SelectedIndexChanged
        Me.ProductInfoTableAdapter1.FillBy1(Me.GymDataSet1.ProductInfo, cmbCategory.Text)
    End Sub

    Private Sub txtProductName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProductName.SelectedIndexChanged
        conn = New OleDb.OleDbConnection(cn)
        Try
            conn.Open()
            str = "select Quantity from ProductInfo where ProductName = ?"
            cmd = New OleDb.OleDbCommand(str, conn)
            cmd.Parameters.AddWithValue("?", txtProductName.Text)
            dr = cmd.ExecuteReader
            While dr.Read
                ' If several rows share the name, each read overwrites the box, so the last row's
                ' quantity is shown.
                txtQuantity.Text = dr("Quantity")
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        conn.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        conn = New OleDb.OleDbConnection(cn)
        Try
            conn.Open()
            str = "Update ProductInfo set ReturnedProduct = ? , DateReturned = ? where ProductCode = ?"
            cmd = New OleDb.OleDbCommand(str, conn)
            ' OleDb binds ? placeholders by position, so these three adds must stay in the same
            ' order as the placeholders in the SQL.
            cmd.Parameters.AddWithValue("?", txtReturned.Text)
            cmd.Parameters.AddWithValue("?", lblDate.Text)
            cmd.Parameters.AddWithValue("?", cmbProductCode.Text)
            cmd.ExecuteNonQuery()
            MsgBox("Record Updated Successfully!")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        conn.Close()
    End Sub

    Private Sub ProductInfoBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductInfoBindingSource.CurrentChanged

    End Sub
End Class
