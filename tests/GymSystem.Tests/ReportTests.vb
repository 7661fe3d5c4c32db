''' <summary>
''' Seeds tables with Exec, then opens report screens through the admin MDI parent's menu items, an
''' F2 key press and the POS print button. It compares what each ReportViewer1 shows with the seeded
''' values, where Shown gives one pipe-joined string per row.
''' </summary>
Public Class ReportTests
    Inherits GymTest

    <Fact>
    Public Sub CustomerReportShowsTheCustomersOfTheChosenType()
        ' Two customers of different types, so choosing a type in ComboBox1 has rows to filter.
        Exec("INSERT INTO CustomerInfo VALUES ('CUST00001', 'Member', 'Cruz', 'Maria', 'Lopez', 'Main St', '1/1/1990', '36', 'Female', '555', '12/1/2026', '12/1/2027');" &
             "INSERT INTO CustomerInfo VALUES ('CUST00002', 'Walk-In', 'Reyes', 'Jose', 'Santos', 'Oak St', '2/2/1992', '34', 'Male', '556', '12/2/2026', '');")
        Dim admin = Open(New MDIParent)
        admin.CustomerToolStripMenuItem1.PerformClick()
        Dim report = admin.MdiChildren.OfType(Of CustomerReport).Single()
        Assert.Equal({"Member", "Walk-In"}, report.ComboBox1.Items.Cast(Of Object).Select(Function(i) report.ComboBox1.GetItemText(i)))
        report.ComboBox1.SelectedIndex = 0
        ' Index 0 is Member, so only CUST00001 shows, with every column in table order.
        Assert.Equal({"CUST00001|Member|Cruz|Maria|Lopez|Main St|1/1/1990|36|Female|555|12/1/2026|12/1/2027"}, Shown(report.ReportViewer1))
        report.ComboBox1.SelectedIndex = 1
        ' Switching to Walk-In replaces the rows rather than adding to them, since Single demands
        ' exactly one.
        Assert.Equal("CUST00002", Shown(report.ReportViewer1).Single().Split("|"c)(0))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub ProductServiceAndExpirationReportsShowTheirTables()
        ' The product report shows only four columns: the fifth stored value, '10', appears after
        ' the name, while '20' is left out.
        Exec("INSERT INTO ProductInfo VALUES ('DR0001', 'Drink', 'Water', '20', '10', '', '', '', '', '');" &
             "INSERT INTO tblServices VALUES ('GY0001', 'GYM', 'Walk-In', '100');" &
             "INSERT INTO tblMembership VALUES ('CUST00001', 'MaC12012026', '12/1/2026', '12/1/2027')")
        Dim admin = Open(New MDIParent)
        admin.ProductsToolStripMenuItem.PerformClick()
        admin.ServicesToolStripMenuItem1.PerformClick()
        ' F2 on the parent opens the expiration report as a separate form, which is why it is
        ' looked up in Application.OpenForms rather than MdiChildren.
        Raise(admin, "OnKeyDown", New KeyEventArgs(Keys.F2))
        Assert.Equal({"DR0001|Drink|Water|10"}, Shown(admin.MdiChildren.OfType(Of frmProductReport).Single().ReportViewer1))
        Assert.Equal({"GY0001|GYM|Walk-In|100"}, Shown(admin.MdiChildren.OfType(Of frmServiceReport).Single().ReportViewer1))
        Assert.Equal({"CUST00001|MaC12012026|12/1/2026|12/1/2027"}, Shown(Application.OpenForms.OfType(Of frmMemberExpiration).Single().ReportViewer1))
    End Sub

    <Fact>
    Public Sub PrintShowsTheOrderLines()
        Exec("INSERT INTO tblTransactionProduct VALUES ('TR00001', '100.00', '1', 'Drink', 'Water', '20.00', '2', '40.00', '', '')")
        Dim pos = Open(New frmAdminPOS)
        pos.btnPrint.PerformClick()
        Dim print = Application.OpenForms.OfType(Of frmPOSReport).Single()
        ' Empty stored columns still come through as empty fields, so the row ends in two pipes.
        Assert.Equal({"TR00001|100.00|1|Drink|Water|20.00|2|40.00||"}, Shown(print.ReportViewer1))
    End Sub
End Class
