' Shows every ProductInfo row in a grid and lets the user pick one, edit it, update it or delete
' it. Releasing the mouse on a row copies that row's cells into the text boxes. Update and Delete
' work from those boxes, with the product number as the key. After each change, the grid is
' reloaded from the table. All handlers reuse the same connection, command, adapter, dataset and
' SQL string variables. Edit disables Delete, and only a later Update turns it back on.
Imports System.Data.Odbc
Public Class frmEditProduct

    ''' <summary>
    ''' Edit unlocks only the name and quantity boxes. Category, number and price stay locked, so
    ''' Update writes back the values that were loaded for them.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        btnUpdate.Enabled = True
        btnDelete.Enabled = False
        txtProductName.Enabled = True
        txtProductQuantity.Enabled = True

    End Sub

    ''' <summary>
    ''' The form opens read-only: all five boxes are locked until Edit is pressed.
    ''' </summary>
    Private Sub frmEditProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtProductNo.Enabled = False
        txtProductCategory.Enabled = False
        txtProductName.Enabled = False
        txtProductQuantity.Enabled = False
        txtPrice.Enabled = False

        conn = New OleDb.OleDbConnection(cn)
        Try
            conn.Open()
            cmd = New OleDb.OleDbCommand("select * from ProductInfo", conn)
            da = New OleDb.OleDbDataAdapter(cmd)
            ' Fill adds rows to an existing table, so clearing first keeps a reload from showing
            ' every product twice.
            ds.Clear()
            da.Fill(ds, "ProductInfo")
            DataGridView1.DataSource = ds.Tables("ProductInfo")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This sits outside the Try, so the connection is closed even when opening or filling
        ' fails.
        conn.Close()

        DataGridView1.Refresh()

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        'update
        conn = New OleDb.OleDbConnection(cn)
        Try
            conn.Open()
            ' OleDb binds "?" placeholders by position and ignores parameter names. The
            ' AddWithValue calls must therefore follow this order: Category, ProductName,
            ' ProductPrice, Quantity, ProductCode.
            str = "Update ProductInfo set Category = ?, ProductName = ?, ProductPrice = ?, Quantity = ? where ProductCode = ?"
            cmd = New OleDb.OleDbCommand(str, conn)
            cmd.Parameters.AddWithValue("@Category", txtProductCategory.Text)
            cmd.Parameters.AddWithValue("@ProductName", txtProductName.Text)
            ' Price and quantity are passed as the box text, and the provider converts them to the
            ' column types.
            cmd.Parameters.AddWithValue("@ProductPrice", txtPrice.Text)
            cmd.Parameters.AddWithValue("@Quantity", txtProductQuantity.Text)
            cmd.Parameters.AddWithValue("@ProductCode", txtProductNo.Text)
            cmd.ExecuteNonQuery()
            MsgBox("Record Updated Successfully!")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The reload runs even when the update failed, so the grid always shows what is stored
        ' now. If Open itself failed, this block shows its own error too.
        Try
            cmd = New OleDb.OleDbCommand("select * from ProductInfo", conn)
            da = New OleDb.OleDbDataAdapter(cmd)
            ds.Clear()
            da.Fill(ds, "ProductInfo")
            DataGridView1.DataSource = ds.Tables("ProductInfo")
            txtProductNo.Enabled = False
            txtProductCategory.Enabled = False
            txtProductName.Enabled = False
            txtProductQuantity.Enabled = False
            btnDelete.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        conn.Close()

        DataGridView1.Refresh()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim msg As Integer
        ' MsgBox returns the button that was clicked. Only Yes runs the delete; No leaves the data
        ' and the grid untouched.
        msg = MsgBox("Are you sure you want to delete the record?", vbYesNo, "Northfield Fitness Club")
        If (msg = vbYes) Then
            conn = New OleDb.OleDbConnection(cn)
            Try
                conn.Open()
                str = "Delete from ProductInfo where ProductCode = ?"
                cmd = New OleDb.OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@ProductCode", txtProductNo.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Record Deleted!")
                ' The boxes are cleared so a second Delete or Update does not target the removed
                ' product number.
                txtProductNo.Text = ""
                txtProductCategory.Text = ""
                txtProductName.Text = ""
                txtProductQuantity.Text = ""

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                ' The grid is reloaded on the same open connection, even if the delete raised an
                ' error.
                cmd = New OleDb.OleDbCommand("select * from ProductInfo", conn)
                da = New OleDb.OleDbDataAdapter(cmd)
                ds.Clear()
                da.Fill(ds, "ProductInfo")
                DataGridView1.DataSource = ds.Tables("ProductInfo")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            conn.Close()

            DataGridView1.Refresh()

        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' Cells are read by position, not by name, so the column order returned by "select *" must be
    ''' code, category, name, price, quantity. For example, releasing on the third row sets i = 2
    ''' and reads Item(0, 2) through Item(4, 2).
    ''' </summary>
    Private Sub DataGridView1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseUp
        Dim i As Integer
        ' Without a current row, CurrentRow.Index would throw, so the handler returns early.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        i = DataGridView1.CurrentRow.Index
        txtProductNo.Text = DataGridView1.Item(0, i).Value
        txtProductCategory.Text = DataGridView1.Item(1, i).Value
        txtProductName.Text = DataGridView1.Item(2, i).Value
        txtPrice.Text = DataGridView1.Item(3, i).Value
        txtProductQuantity.Text = DataGridView1.Item(4, i).Value
        conn = New OleDb.OleDbConnection(cn)
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub txtProductCategory_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProductCategory.TextChanged

    End Sub

    Private Sub txtPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrice.TextChanged

    End Sub

    Private Sub txtPrice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ' Backspace is allowed so the user can still erase.
        If InStr("0123456789." & vbBack, e.KeyChar) = 0 Then
            'if a key isn't a digit, '.' or backspace,
            'then the keypress is suppressed
            e.KeyChar = ""
        Else
            ' Typing "." into "12" gives "12.", but typing "." into "12.5" is blocked by the check
            ' below.
            If e.KeyChar = "." Then
                If InStr(txtPrice.Text, ".") > 0 Then
                    'if a user is trying to enter a second '.',
                    'then the keypress is suppressed
                    e.KeyChar = ""
                End If
            End If
        End If
    End Sub

    Private Sub txtProductQuantity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProductQuantity.TextChanged

    End Sub

    Private Sub txtProductQuantity_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtProductQuantity.KeyPress
        ' Only digits pass, so a minus sign or a decimal point is dropped. For example, typing "-"
        ' into "5" leaves "5".
        If InStr("0123456789" & vbBack, e.KeyChar) = 0 Then
            'if a key isn't a digit or backspace,
            'then the keypress is suppressed
            e.KeyChar = ""
        End If
    End Sub
End Class
