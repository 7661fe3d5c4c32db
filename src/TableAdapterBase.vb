' Base of every typed dataset's TableAdapter: ClearBeforeFill, and the one way they all fill
' a table: their SELECT run on cn, with the values bound to its ? placeholders in order.
Public MustInherit Class TableAdapterBase

    Public Property ClearBeforeFill As Boolean = True

    Protected Function FillTable(ByVal table As DataTable, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Dim connection As New OleDb.OleDbConnection(cn)
        Try
            connection.Open()
            Dim command As New OleDb.OleDbCommand(sql, connection)
            For Each value As Object In values
                command.Parameters.AddWithValue("?", value)
            Next
            If ClearBeforeFill Then table.Clear()
            Return New OleDb.OleDbDataAdapter(command).Fill(table)
        Finally
            connection.Close()
        End Try
    End Function
End Class
