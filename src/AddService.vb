''' <summary>
''' Saves the typed service name as a new row of tblServiceName through Module1's shared conn and
''' cmd, binding it to the single ? by position.
''' </summary>
Public Class AddService

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtServiceName.Text = "" Then
            MsgBox("Please enter Service Name")
            txtServiceName.Focus()
            Exit Sub
        End If

        conn = New OleDb.OleDbConnection(cn)
        Try
            conn.Open()
            str = "Insert into tblServiceName values (?)"
            cmd = New OleDb.OleDbCommand(str, conn)
            cmd.Parameters.AddWithValue("?", txtServiceName.Text)
            cmd.ExecuteNonQuery()
            MsgBox("Record Saved Successfully!")
            ' The box is cleared only after the insert succeeds, so a failed save leaves the text
            ' in place for another try.
            txtServiceName.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        conn.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
