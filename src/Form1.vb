''' <summary>
''' Checks a username and password against tblUser and, on a match, shows the admin window and hides
''' itself. The two values bind to the query's two ? marks in the order they are added, and
''' Module1's shared conn, cmd and dr carry the work.
''' </summary>
Public Class Form1

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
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
                str = "Select * from tblUser where Username = ? and Password = ?"
                cmd = New OleDb.OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", txtUsername.Text)
                cmd.Parameters.AddWithValue("?", txtPassword.Text)
                dr = cmd.ExecuteReader
                ' Any matching row, one or more, counts as a valid login; no column of the row is
                ' read.
                If dr.HasRows Then
                    ' Inside a form, a bare MDIParent would name Me.MdiParent, so the default instance is named
                    ' through My.Forms.
                    My.Forms.MDIParent.Show()
                    ' Hiding rather than closing keeps this login instance alive, so it can be
                    ' shown again later.
                    Me.Hide()
                Else
                    MsgBox("Invalid Username or Password")
                    txtPassword.Focus()
                End If
                dr.Close()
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
