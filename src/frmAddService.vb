' Keeps the tblServices table up to date through a form with a grid, entry fields and Add, Save,
' Edit, Update and Delete buttons. Load fills the grid and locks the inputs. Add unlocks them and
' proposes the next service code, which Save then inserts. Clicking a grid row copies its values
' into the fields, and Update and Delete use those fields to pick the row they change. Every
' handler reassigns the same conn, cmd, dr, da, ds and str variables and opens a fresh connection
' from the cn string; after Update or Delete the grid is reloaded from the table.
Imports System.Data.OleDb

Public Class frmAddService

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds the next service code from the first two letters of the category plus one past the
    ''' highest number that tblServices holds under those letters.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        cmbCategory.Enabled = True
        txtName.Enabled = True
        txtPrice.Enabled = True
        txtCode.Enabled = False

        ' The reader is opened before the empty-category check, so the dr.Close and conn.Close at
        ' the end run whichever branch is taken.
        conn = New OleDbConnection(cn)
        str = "Select ServiceCode from tblServices"
        conn.Open()
        cmd = New OleDbCommand(str, conn)
        dr = cmd.ExecuteReader()

        If cmbCategory.Text = "" Then
            MsgBox("Please select Category first or Add new Service Name")
        Else
            Dim zeroes As String = "00"
            ' Mid returns at most two characters, so a one-letter category gives a one-letter
            ' prefix, and Len(cat) below keeps the comparison aligned to that length.
            Dim cat As String = Mid(cmbCategory.Text, 1, 2)

            Dim code As String = cat & zeroes

            Dim nextNum As Integer

            ' Each row of these letters with the highest number so far sets the code one past it.
            ' With "Yo0001" and "Yo0003" stored and category "Yoga" the code is "Yo0004"; with none
            ' it is "Yo0001", and past 99 the suffix grows to three digits.
            txtCode.Text = code & "01"
            While dr.Read()

                ' Val reads the digits after the prefix, so "Yo0012" yields 12. Rows with another
                ' prefix are skipped, and because nextNum only rises, the order the rows arrive in
                ' does not change the result.
                If Mid(dr("ServiceCode"), 1, Len(cat)) = cat AndAlso Val(Mid(dr("ServiceCode"), Len(cat) + 1)) >= nextNum Then
                    nextNum = Val(Mid(dr("ServiceCode"), Len(cat) + 1))
                    nextNum += 1
                    code = cat & zeroes & nextNum.ToString("00")
                    txtCode.Text = code
                End If

            End While
        End If

        dr.Close()
        conn.Close()
        ' Save stays disabled from Load until Add has run at least once.
        btnSave.Enabled = True
    End Sub

    Private Sub frmAddService_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the category list source before the grid is loaded.
        Me.TblServiceNameTableAdapter.Fill(Me.DSServiceName.tblServiceName)

        ' The inputs stay locked until Add or Edit unlocks them.
        btnSave.Enabled = False
        txtName.Enabled = False
        txtPrice.Enabled = False
        txtCode.Enabled = False
        conn = New OleDbConnection(cn)
        Try
            conn.Open()
            cmd = New OleDbCommand("select * from tblServices", conn)
            da = New OleDbDataAdapter(cmd)
            ' Fill adds rows to an existing table, so clearing it first keeps a reload from
            ' doubling the rows in the grid.
            ds.Clear()
            da.Fill(ds, "tblServices")
            DataGridView1.DataSource = ds.Tables("tblServices")
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DataGridView1.Refresh()
    End Sub

    Private Sub DataGridView1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseUp
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim currentRowIndex As Integer = DataGridView1.CurrentRow.Index
        ' Columns 0 to 3 are read in the same order that the Insert in btnSave_Click supplies
        ' them: code, category, service name, price.
        txtCode.Text = DataGridView1(0, currentRowIndex).Value
        cmbCategory.Text = DataGridView1(1, currentRowIndex).Value
        cmbMCategory.Text = DataGridView1(2, currentRowIndex).Value
        txtPrice.Text = DataGridView1(3, currentRowIndex).Value

        conn = New OleDbConnection(cn)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If txtPrice.Text = "" Then
            MsgBox("Please enter Price")
            txtPrice.Focus()
            Exit Sub
        End If

        conn = New OleDbConnection(cn)
        Try
            conn.Open()
            ' OleDb binds ? placeholders by position, not by name, so the four AddWithValue calls
            ' must follow the table's column order.
            str = "Insert into tblServices values (?, ?, ?, ?)"

            cmd = New OleDbCommand(str, conn)
            cmd.Parameters.AddWithValue("?", txtCode.Text)
            cmd.Parameters.AddWithValue("?", cmbCategory.Text)
            cmd.Parameters.AddWithValue("?", cmbMCategory.Text)
            ' Price is sent as text, and the KeyPress handler limits it to digits and one decimal
            ' point.
            cmd.Parameters.AddWithValue("?", txtPrice.Text)
            cmd.ExecuteNonQuery()
            MsgBox("Record Saved Successfully!")
            txtPrice.Text = ""
            txtCode.Text = ""
            cmbCategory.Text = ""

            txtPrice.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        conn.Close()
    End Sub

    Private Sub txtPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrice.TextChanged

    End Sub

    Private Sub txtPrice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ' Only digits, backspace and a single decimal point get through; vbNullChar swallows any
        ' other key.
        If InStr("0123456789." & vbBack, e.KeyChar) = 0 Then
            e.KeyChar = vbNullChar
        Else
            If e.KeyChar = "." Then
                If InStr(txtPrice.Text, ".") > 0 Then e.KeyChar = vbNullChar
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The form is shown modelessly, so this form stays usable while it is open.
        Dim fad As New AddService()

        fad.Show()
    End Sub

    Private Sub FillByToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.TblServiceNameTableAdapter.FillBy(Me.DSServiceName.tblServiceName)
        Catch ex As System.Exception

            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub cmbCategory_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCategory.DropDown
        ' The list is refilled every time it drops down, so names added since the form loaded show
        ' up without reopening it.
        Me.TblServiceNameTableAdapter.Fill(Me.DSServiceName.tblServiceName)
    End Sub

    Private Sub txtCode_TextChanged(sender As Object, e As EventArgs) Handles txtCode.TextChanged

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        cmbCategory.Enabled = True
        txtName.Enabled = True
        txtPrice.Enabled = True
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        conn = New OleDbConnection(cn)
        Try
            conn.Open()
            ' The four values bind in order to Category, ServiceName, Price and ID, and the text
            ' of txtCode supplies the ID.
            str = "Update tblServices set Category = ?, ServiceName = ?, Price = ? where ID = ?"
            cmd = New OleDbCommand(str, conn)
            cmd.Parameters.AddWithValue("?", cmbCategory.Text)
            cmd.Parameters.AddWithValue("?", cmbMCategory.Text)
            cmd.Parameters.AddWithValue("?", txtPrice.Text)
            cmd.Parameters.AddWithValue("?", txtCode.Text)
            cmd.ExecuteNonQuery()
            MsgBox("Record Updated Successfully!")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' The grid is reloaded over the same connection, which is still open from the update,
            ' and then the fields are locked again.
            cmd = New OleDbCommand("select * from tblServices", conn)
            da = New OleDbDataAdapter(cmd)
            ds.Clear()
            da.Fill(ds, "tblServices")
            DataGridView1.DataSource = ds.Tables("tblServices")


            txtName.Enabled = False
            txtPrice.Enabled = False
            btnDelete.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        conn.Close()
        DataGridView1.Refresh()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim myMsg As Integer
        ' With YesNo, MsgBox returns vbYes only when the user confirms; any other answer leaves
        ' the table untouched.
        myMsg = MsgBox("Are you sure you want to delete the record?", MsgBoxStyle.YesNo, "GalbeTia")

        If myMsg = vbYes Then
            conn = New OleDbConnection(cn)

            Try
                conn.Open()
                str = "Delete from tblServices where ID = ?"
                cmd = New OleDbCommand(str, conn)
                ' The row removed is the one whose ID equals the txtCode text, which is normally
                ' filled in by clicking a grid row.
                cmd.Parameters.AddWithValue("?", txtCode.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Record Deleted!")
                cmbCategory.Text = ""
                txtCode.Text = ""
                txtName.Text = ""
                txtName.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                ' The grid is reloaded the same way as on Load, so the deleted row disappears from
                ' view.
                cmd = New OleDbCommand("select * from tblServices", conn)
                da = New OleDbDataAdapter(cmd)
                ds.Clear()
                da.Fill(ds, "tblServices")
                DataGridView1.DataSource = ds.Tables("tblServices")
                conn.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            DataGridView1.Refresh()

        End If
    End Sub
End Class
