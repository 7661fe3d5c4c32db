' Typed dataset of the member types (customer categories) listed in CustomerReport.
Public Class DSMemberCategory
    Inherits DataSet

    Public Sub New()
        Tables.Add(CustomerInfo)
    End Sub

    Public ReadOnly Property CustomerInfo As New CustomerInfoDataTable

    Public Class CustomerInfoDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("CustomerInfo")
            For Each name As String In {"Category"}
                Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class
End Class

Namespace DSMemberCategoryTableAdapters

    Public Class CustomerInfoTableAdapter
        Inherits TableAdapterBase

        Public Function FillBy3(ByVal dataTable As DSMemberCategory.CustomerInfoDataTable) As Integer
            Return FillTable(dataTable, "SELECT DISTINCT Category FROM CustomerInfo")
        End Function
    End Class
End Namespace
