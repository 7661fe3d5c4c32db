Module Module1
    ' The shared database objects that every form opens, fills and closes.
    Public conn As OleDb.OleDbConnection
    Public cn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Persist Security Info=False;Data Source=C:\Gym\Gym.mdb"
    Public cmd As OleDb.OleDbCommand
    Public cmd2 As OleDb.OleDbCommand
    Public da As OleDb.OleDbDataAdapter
    Public ds As New DataSet
    Public dr As OleDb.OleDbDataReader
    Public str As String
    Public str2 As String
End Module
