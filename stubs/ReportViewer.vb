' A plain stand-in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), which no package
' registry here serves. It is not a report renderer: RefreshReport reads the embedded .rdlc that
' LocalReport.ReportEmbeddedResource names from the assembly of the form that holds the viewer,
' takes its DataSet's name and Fields, and shows the rows of the data source of that name as a
' read-only grid, one column per field. Only the members that the forms call are here.
Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly grid As New DataGridView()

        Public ReadOnly Property LocalReport As New LocalReport()

        Public Sub New()
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.AutoGenerateColumns = False
            Controls.Add(grid)
        End Sub

        Public Sub RefreshReport()
            Dim resourceName As String = LocalReport.ReportEmbeddedResource
            Dim stream As IO.Stream = FindForm().GetType().Assembly.GetManifestResourceStream(resourceName)
            If stream Is Nothing Then
                Throw New InvalidOperationException("The report definition '" & resourceName & "' is not an embedded resource.")
            End If

            Dim dataSet As XElement
            Using stream
                dataSet = XDocument.Load(stream).Descendants().First(Function(x) x.Name.LocalName = "DataSet")
            End Using
            Dim dataSetName As String = dataSet.Attribute("Name").Value
            Dim source As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(s) s.Name = dataSetName)
            If source Is Nothing Then
                Throw New InvalidOperationException("A data source instance has not been supplied for the data source '" & dataSetName & "'.")
            End If

            grid.DataSource = Nothing
            grid.Columns.Clear()
            For Each field As XElement In dataSet.Descendants().Where(Function(x) x.Name.LocalName = "Field")
                Dim column As New DataGridViewTextBoxColumn()
                column.Name = field.Attribute("Name").Value
                column.HeaderText = column.Name
                column.DataPropertyName = field.Elements().First(Function(x) x.Name.LocalName = "DataField").Value
                grid.Columns.Add(column)
            Next
            grid.DataSource = source.Value
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New ObjectModel.Collection(Of ReportDataSource)()
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

End Namespace
