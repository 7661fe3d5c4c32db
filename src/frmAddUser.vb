''' <summary>
''' Adds a login to tblUser from the username and password boxes. Username is checked before
''' password, so only the first empty box is reported. The values bind to the two ? marks in order.
''' </summary>
Public Class frmAddUser

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtUsername.Text = "" Then
            MsgBox("Please enter Username")
            txtUsername.Focus()
        ElseIf txtPassword.Text = "" Then
            MsgBox("Please enter Password")
            txtPassword.Focus()
        Else
            conn = New OleDb.OleDbConnection(cn)
            Try
                conn.Open()
                ' The insert lists no columns, so tblUser must have exactly these two columns in
                ' this order.
                str = "Insert into tblUser values (?, ?)"
                cmd = New OleDb.OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", txtUsername.Text)
                cmd.Parameters.AddWithValue("?", txtPassword.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Record Saved Successfully!")
                txtUsername.Text = ""
                txtPassword.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            conn.Close()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
