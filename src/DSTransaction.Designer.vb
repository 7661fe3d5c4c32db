' Typed dataset of the sold product lines, the rows of frmPOSReport's report.
Public Class DSTransaction
    Inherits DataSet

    Public Sub New()
        Tables.Add(tblTransactionProduct)
    End Sub

    Public ReadOnly Property tblTransactionProduct As New tblTransactionProductDataTable

    Public Class tblTransactionProductDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("tblTransactionProduct")
            For Each name As String In {"TransactionID", "ServiceRate", "ItemNo", "Category", "ProductName", "ProductPrice", "Quantity", "Amount", "Paid", "Change"}
                Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class
End Class

Namespace DSTransactionTableAdapters

    Public Class tblTransactionProductTableAdapter
        Inherits TableAdapterBase

        Public Function Fill(ByVal dataTable As DSTransaction.tblTransactionProductDataTable) As Integer
            Return FillTable(dataTable, "SELECT * FROM tblTransactionProduct")
        End Function
    End Class
End Namespace
