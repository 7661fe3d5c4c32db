''' <summary>
''' Checks the returned-product form reached from the admin menu. Picking a category narrows the
''' product codes and fills name and quantity from ProductInfo. Saving writes the returned count and
''' the day's date onto that product's row, and the product list form shows every seeded product.
''' The constructor seeds the data and each test opens a fresh form.
''' </summary>
Public Class ReturnedProductTests
    Inherits GymTest

    Public Sub New()
        ' Two Drinks products and one Food product, so a category choice has something to narrow.
        Exec("INSERT INTO ProductInfo (ProductCode, Category, ProductName, Quantity) VALUES " &
             "('DR001', 'Drinks', 'Water', '10'), ('DR002', 'Drinks', 'Juice', '5'), ('FO001', 'Food', 'Bar', '7')")
    End Sub

    Private Function OpenFromMenu() As frmReturnedProduct
        Dim admin = Open(New MDIParent)
        admin.ReturnedProductToolStripMenuItem.PerformClick()
        Return admin.MdiChildren.OfType(Of frmReturnedProduct).Single()
    End Function

    Private Shared Function Items(combo As ComboBox) As String()
        Return combo.Items.Cast(Of Object).Select(Function(i) combo.GetItemText(i)).ToArray()
    End Function

    ''' <summary>Picks an entry, then moves the focus on to the next box as a user does.</summary>
    Private Shared Sub Choose(combo As ComboBox, index As Integer, nextBox As Control)
        ' Focus must succeed, so that the later move to nextBox makes the combo lose focus the way
        ' a user's tab would.
        Assert.True(combo.Focus())
        combo.SelectedIndex = index
        Assert.True(nextBox.Focus())
    End Sub

    <Fact>
    Public Sub CategoryCodeNameQuantityThenSaveStoresTheReturn()
        Dim form = OpenFromMenu()
        Assert.Equal({"Drinks", "Food"}, Items(form.cmbCategory))
        form.cmbCategory.SelectedIndex = 1
        Assert.Equal({"FO001"}, Items(form.cmbProductCode))
        Assert.Equal("Bar", form.txtProductName.Text)
        Assert.Equal("7", form.txtQuantity.Text)
        form.txtReturned.Text = "2"
        form.btnSave.PerformClick()
        ' The save leaves the shared connection closed.
        Assert.Equal(ConnectionState.Closed, conn.State)
        Assert.Equal({"Record Updated Successfully!"}, Messages)
        ' Only the saved product gains a ReturnedProduct value, and the date is compared in
        ' Now.ToShortDateString form.
        Assert.Equal({"FO001|2|" & Now.ToShortDateString}, Rows("SELECT ProductCode, ReturnedProduct, DateReturned FROM ProductInfo WHERE ReturnedProduct IS NOT NULL"))
    End Sub

    <Fact>
    Public Sub ListsKeepEveryEntryAfterAChoiceIsLeft()
        Dim form = OpenFromMenu()
        Choose(form.cmbCategory, 1, form.cmbProductCode)
        Assert.Equal({"Drinks", "Food"}, Items(form.cmbCategory))
        ' Going back to Drinks after leaving Food must list both drink codes again, and DR002 at
        ' index 1 shows its quantity of 5.
        Choose(form.cmbCategory, 0, form.cmbProductCode)
        Choose(form.cmbProductCode, 1, form.txtReturned)
        Assert.Equal({"DR001", "DR002"}, Items(form.cmbProductCode))
        Assert.Equal("5", form.txtQuantity.Text)
    End Sub

    <Fact>
    Public Sub DisplayProductListsTheProducts()
        Dim form = Open(New frmDisplayProduct)
        ' Grid rows follow the seeded order, and column 1 holds the product name.
        Assert.Equal({"DR001", "DR002", "FO001"}, form.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
        Assert.Equal("Juice", form.DataGridView1(1, 1).Value)
    End Sub
End Class
