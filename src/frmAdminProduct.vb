' Maintains the ProductInfo table from a Windows form by loading its rows into a grid, generating
' new product codes, and inserting, updating and deleting rows through OleDb. A grid click copies
' the selected row's first five columns into the text boxes, and txtProductNo then serves as the
' key for update and delete. Adding takes two clicks: the add button builds the next code and
' enables the input fields and save, then save inserts the row and disables those fields again.
' Every database handler reassigns the same connection, command, reader, adapter and dataset
' variables instead of declaring its own. Load, update and delete each refill the grid from the
' whole table.
Imports System.Data.OleDb

Public Class frmAdminProduct
    ''' <summary>
    ''' Reads every ProductInfo row once and picks a code prefix from the category: DR for Drink, FO
    ''' for Food, GA for anything else. It puts one past the highest stored number with that prefix
    ''' into txtProductNo, then enables the entry fields and save.
    ''' </summary>
    Private Sub btnAdd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd1.Click
        conn = New OleDbConnection(cn)
        conn.Open()
        str = "Select * from ProductInfo"
        cmd = New OleDbCommand(str, conn)
        ' The reader is opened before the category check. The close below runs in every branch,
        ' including the one where no category is chosen.
        dr = cmd.ExecuteReader

        If txtProductCategory.Text = "" Then
            MsgBox("Please select Category first")
        Else
            If txtProductCategory.Text = "Drink" Then
                Dim code As String = "DR0001"
                Dim nextNum As Integer = 0
                ' With no code of this prefix stored the loop sets nothing, and the default below
                ' is used.
                While dr.Read
                    ' Each code of this prefix with the highest number so far sets the code one
                    ' past it: with "DR0001" and "DR0003" stored the result is "DR0004".
                    If dr("ProductCode") Like "DR*" AndAlso Val(Mid(dr("ProductCode"), 3)) >= nextNum Then
                        nextNum = Mid(dr("ProductCode"), 3)
                        nextNum = nextNum + 1
                        ' Only two digits come from the number. Substring keeps "DR00" from the
                        ' default and ToString("00") pads 7 to "07", giving "DR0007".
                        code = code.Substring(0, 4) + nextNum.ToString("00")
                        txtProductNo.Text = code
                    End If
                End While
                If nextNum = 0 Then
                    txtProductNo.Text = "DR0001"

                End If
            ElseIf txtProductCategory.Text = "Food" Then
                ' This branch runs the same scan as the Drink branch, using the FO prefix.
                Dim code As String = "FO0001"
                Dim nextNum As Integer = 0
                While dr.Read
                    If dr("ProductCode") Like "FO*" AndAlso Val(Mid(dr("ProductCode"), 3)) >= nextNum Then
                        nextNum = Mid(dr("ProductCode"), 3)
                        nextNum = nextNum + 1
                        code = code.Substring(0, 4) + nextNum.ToString("00")
                        txtProductNo.Text = code
                    End If
                End While
                If nextNum = 0 Then
                    txtProductNo.Text = "FO0001"

                End If
            Else
                ' Any category text other than Drink or Food reaches this branch and gets the GA
                ' prefix.
                Dim code As String = "GA0001"
                Dim nextNum As Integer = 0
                While dr.Read
                    If dr("ProductCode") Like "GA*" AndAlso Val(Mid(dr("ProductCode"), 3)) >= nextNum Then
                        nextNum = Mid(dr("ProductCode"), 3)
                        nextNum = nextNum + 1
                        code = code.Substring(0, 4) + nextNum.ToString("00")
                        txtProductNo.Text = code
                    End If
                End While
                If nextNum = 0 Then
                    txtProductNo.Text = "GA0001"

                End If

            End If

        End If

        dr.Close()
        conn.Close()

        ' These lines run even after the empty-category message, so the fields open either way.
        ' txtProductNo is never enabled here and stays disabled from Load, so the generated code
        ' can't be typed over.
        btnSave1.Enabled = True

        txtPrice.Enabled = True
        txtProductCategory.Enabled = True
        txtProductName.Enabled = True
        txtProductQuantity.Enabled = True
        DateTimePicker1.Enabled = True
        DateTimePicker2.Enabled = True
    End Sub

    ''' <summary>
    ''' Category, name and quantity are checked in that order. The first empty one stops the save
    ''' and takes focus; price and the dates are not checked.
    ''' </summary>
    Private Sub btnSave1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave1.Click
        If txtProductCategory.Text = "" Then
            MsgBox("Select Product Category")
            txtProductCategory.Focus()
        ElseIf txtProductName.Text = "" Then
            MsgBox("Please enter Product Name")
            txtProductName.Focus()
        ElseIf txtProductQuantity.Text = "" Then
            MsgBox("Please enter Product Quantity")
            txtProductQuantity.Focus()
        Else
            conn = New OleDbConnection(cn)

            Try
                conn.Open()
                ' OleDb binds ? placeholders by position, not by the @ names. With no column list,
                ' the ten values fill ProductInfo's columns in table order, so the Add calls below
                ' must keep that column order.
                str = "Insert into ProductInfo values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                cmd = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@ProductCode", txtProductNo.Text)
                cmd.Parameters.AddWithValue("@Category", txtProductCategory.Text)
                cmd.Parameters.AddWithValue("@ProductName", txtProductName.Text)
                cmd.Parameters.AddWithValue("@ProductPrice", txtPrice.Text)
                cmd.Parameters.AddWithValue("@Quantity", txtProductQuantity.Text)
                ' lblDate holds today's short date, set in Load, and the same text is stored in
                ' both date columns.
                cmd.Parameters.AddWithValue("@Date1", lblDate.Text)
                cmd.Parameters.AddWithValue("@ProductIn", DateTimePicker1.Text)
                cmd.Parameters.AddWithValue("@ProductOut", DateTimePicker2.Text)
                cmd.Parameters.AddWithValue("@Returned", txtReturned.Text)
                cmd.Parameters.AddWithValue("@Date2", lblDate.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Record Saved Successfully!")
                txtProductCategory.Focus()

                txtProductCategory.Text = ""
                txtProductName.Text = ""
                txtProductQuantity.Text = ""
                txtProductNo.Text = ""
                txtProductCategory.Text = ""
                DateTimePicker1.Text = ""
                DateTimePicker2.Text = ""
                txtPrice.Text = ""


                ' The fields return to their Load state, so another insert needs the add button
                ' again to get a fresh code.
                txtProductNo.Enabled = False
                txtPrice.Enabled = False
                txtProductName.Enabled = False
                txtProductQuantity.Enabled = False
                DateTimePicker1.Enabled = False
                DateTimePicker2.Enabled = False

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' This close runs whether the insert succeeded or its exception was shown.
            conn.Close()
        End If
    End Sub

    ''' <summary>
    ''' Locks every entry field so nothing can be typed until the add or edit button is used. It
    ''' then stamps today's date into lblDate and shows the full table in the grid.
    ''' </summary>
    Private Sub frmAdminProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtProductNo.Enabled = False
        txtPrice.Enabled = False
        txtProductName.Enabled = False
        txtProductQuantity.Enabled = False
        DateTimePicker1.Enabled = False
        DateTimePicker2.Enabled = False
        lblDate.Text = Now.ToShortDateString


        conn = New OleDbConnection(cn)
        Try
            conn.Open()
            cmd = New OleDbCommand("select * from ProductInfo", conn)
            da = New OleDbDataAdapter(cmd)
            ' Fill appends rows to an existing table, so the dataset is cleared first; without
            ' that, each reload would duplicate every row.
            ds.Clear()
            da.Fill(ds, "ProductInfo")
            DataGridView1.DataSource = ds.Tables("ProductInfo")
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DataGridView1.Refresh()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtProductCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProductCategory.SelectedIndexChanged

    End Sub

    Private Sub txtPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrice.TextChanged

    End Sub

    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ' Backspace passes, so editing still works. Every other key outside digits and "." is
        ' blanked.
        If InStr("0123456789." & vbBack, e.KeyChar) = 0 Then
            e.KeyChar = ""
        Else
            ' A second point is refused when the text already holds one, so at most one decimal
            ' point can be typed.
            If e.KeyChar = "." Then
                If InStr(txtPrice.Text, ".") > 0 Then
                    e.KeyChar = ""
                End If
            End If
        End If
    End Sub

    Private Sub txtProductQuantity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProductQuantity.TextChanged

    End Sub

    Private Sub txtProductQuantity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtProductQuantity.KeyPress
        ' Quantity has no decimal point in its allowed set, so only whole numbers and backspace
        ' get through.
        If InStr("0123456789" & vbBack, e.KeyChar) = 0 Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        btnUpdate.Enabled = True
        ' Delete stays off while a record is being edited. btnUpdate_Click turns it back on after
        ' its reload.
        btnDelete.Enabled = False



        txtProductName.Enabled = True
        txtProductQuantity.Enabled = True

        txtPrice.Enabled = True

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        conn = New OleDbConnection(cn)
        Try
            conn.Open()
            ' The four SET values are bound first and the key last, in the same order as the
            ' placeholders, so the Add calls below must keep this sequence.
            str = "Update ProductInfo set Category = ?, ProductName = ?, ProductPrice = ?, Quantity = ? where ProductCode = ?"
            cmd = New OleDbCommand(str, conn)
            cmd.Parameters.AddWithValue("@Category", txtProductCategory.Text)
            cmd.Parameters.AddWithValue("@ProductName", txtProductName.Text)
            cmd.Parameters.AddWithValue("@ProductPrice", txtPrice.Text)
            cmd.Parameters.AddWithValue("@Quantity", txtProductQuantity.Text)
            cmd.Parameters.AddWithValue("@ProductCode", txtProductNo.Text)
            cmd.ExecuteNonQuery()
            MsgBox("Record Updated Successfully!")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        Try
            ' The reload reuses the connection from the update step, so the grid shows the row as
            ' just saved.
            cmd = New OleDbCommand("select * from ProductInfo", conn)
            da = New OleDbDataAdapter(cmd)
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
        Dim response As Integer

        ' With YesNo the call returns the button pressed, and only Yes goes on to delete.
        response = MsgBox("Are you sure you want to delete the record?", MsgBoxStyle.YesNo, "Example Fitness Club")
        If response = vbYes Then

            conn = New OleDbConnection(cn)
            Try
                conn.Open()
                str = "Delete from ProductInfo where ProductCode = ?"
                cmd = New OleDbCommand(str, conn)
                ' The key is whatever code sits in txtProductNo, which a grid click fills.
                cmd.Parameters.AddWithValue("@ProductCode", txtProductNo.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Record Deleted!")

                txtProductNo.Text = ""
                txtProductCategory.Text = ""
                txtProductName.Text = ""
                txtProductQuantity.Text = ""


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            Try
                ' The table is read again so the deleted row leaves the grid.
                cmd = New OleDbCommand("select * from ProductInfo", conn)
                da = New OleDbDataAdapter(cmd)
                ds.Clear()
                da.Fill(ds, "ProductInfo")
                DataGridView1.DataSource = ds.Tables("ProductInfo")
                conn.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            DataGridView1.Refresh()
        End If
    End Sub

    Private Sub DataGridView1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseUp
        ' With nothing selected, for example on an empty grid, the handler returns before reading
        ' any cell.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim row As Integer = DataGridView1.CurrentRow.Index

        ' Cells are read by column position. The grid is bound to select *, so columns 0 to 4 are
        ' code, category, name, price and quantity in table order, matching the Insert's first
        ' five values.
        txtProductNo.Text = DataGridView1(0, row).Value
        txtProductCategory.Text = DataGridView1(1, row).Value
        txtProductName.Text = DataGridView1(2, row).Value
        txtPrice.Text = DataGridView1(3, row).Value
        txtProductQuantity.Text = DataGridView1(4, row).Value


        conn = New OleDbConnection(cn)

    End Sub


End Class
