' Typed dataset of the service names listed as categories in frmAddService.
Public Class DSServiceName
    Inherits DataSet

    Public Sub New()
        Tables.Add(tblServiceName)
    End Sub

    Public ReadOnly Property tblServiceName As New tblServiceNameDataTable

    Public Class tblServiceNameDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("tblServiceName")
            For Each name As String In {"ServiceName"}
                Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class
End Class

Namespace DSServiceNameTableAdapters

    Public Class tblServiceNameTableAdapter
        Inherits TableAdapterBase

        Public Function Fill(ByVal dataTable As DSServiceName.tblServiceNameDataTable) As Integer
            Return FillTable(dataTable, "SELECT ServiceName FROM tblServiceName")
        End Function

        Public Function FillBy(ByVal dataTable As DSServiceName.tblServiceNameDataTable) As Integer
            Return FillTable(dataTable, "SELECT ServiceName FROM tblServiceName")
        End Function
    End Class
End Namespace
