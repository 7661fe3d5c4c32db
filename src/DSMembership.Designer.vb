' Typed dataset of the memberships: frmAdminPOS's membership list and the expiration report.
Public Class DSMembership
    Inherits DataSet

    Public Sub New()
        Tables.Add(tblMembership)
    End Sub

    Public ReadOnly Property tblMembership As New tblMembershipDataTable

    Public Class tblMembershipDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("tblMembership")
            For Each name As String In {"CustomerID", "MembershipID", "DateJoin", "ExpirationDate"}
                Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class
End Class

Namespace DSMembershipTableAdapters

    Public Class tblMembershipTableAdapter
        Inherits TableAdapterBase

        Public Function Fill(ByVal dataTable As DSMembership.tblMembershipDataTable) As Integer
            Return FillTable(dataTable, "SELECT * FROM tblMembership")
        End Function
    End Class
End Namespace
