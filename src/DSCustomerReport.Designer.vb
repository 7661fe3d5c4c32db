' Typed dataset of the customers of one type, the rows of CustomerReport's report.
Public Class DSCustomerReport
    Inherits DataSet

    Public Sub New()
        Tables.Add(CustomerInfo)
    End Sub

    Public ReadOnly Property CustomerInfo As New CustomerInfoDataTable

    Public Class CustomerInfoDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("CustomerInfo")
            For Each name As String In {"CustomerNo", "Category", "LastName", "FirstName", "MiddleName", "Address", "Birthday", "Age", "Gender", "ContactNo", "DateJoin", "ExpirationDate"}
                Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class
End Class

Namespace DSCustomerReportTableAdapters

    Public Class CustomerInfoTableAdapter
        Inherits TableAdapterBase

        Public Function Fill(ByVal dataTable As DSCustomerReport.CustomerInfoDataTable, ByVal Category As String) As Integer
            Return FillTable(dataTable, "SELECT * FROM CustomerInfo WHERE Category = ?", Category)
        End Function
    End Class
End Namespace
