Imports System.Reflection
Imports GymSystem.My

Public Class ProductTests
    Inherits GymTest

    ''' <summary>
    ''' A ProductInfo row in column order: code, category, name, price 20, quantity 10, then five
    ''' more columns, the fourth left empty.
    ''' </summary>
    Private Const Water As String = "('DR0001','Drink','Water','20','10','1/1/2026','1/1/2026','1/1/2026','','1/1/2026')"

    ''' <summary>Types each character into the box as keystrokes (WM_CHAR), so its KeyPress filter decides what stays.</summary>
    Private Shared Sub Type(box As TextBox, keys As String)
        ' WndProc is protected, so reflection reaches it; sending WM_CHAR (&H102) raises KeyPress
        ' just as typing does.
        Dim wndProc = box.GetType.GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each k In keys
            wndProc.Invoke(box, {Message.Create(box.Handle, &H102, New IntPtr(AscW(k)), IntPtr.Zero)})
        Next
    End Sub

    <Fact>
    Public Sub MenuOpensTheFormWithTheProductsAndAddGivesTheNextCode()
        Exec("INSERT INTO ProductInfo VALUES " & Water)
        Dim admin = Open(MyProject.Forms.MDIParent)
        admin.AddNewProductToolStripMenuItem.PerformClick()
        Dim f = admin.MdiChildren.OfType(Of frmAdminProduct).Single()
        ' Column 2 holds the product name.
        Assert.Equal("Water", f.DataGridView1(2, 0).Value)
        f.txtProductCategory.Text = "Drink"
        f.btnAdd1.PerformClick()
        ' Drink gives the DR prefix, and the number follows DR0001.
        Assert.Equal("DR0002", f.txtProductNo.Text)
    End Sub

    <Fact>
    Public Sub AddPrefixesTheCodeByCategoryNumbersPastItsHighestCodeAndNeedsOne()
        ' The seeded codes DR0001, DR0003 and FO0002 leave gaps in both prefixes.
        Exec("INSERT INTO ProductInfo VALUES " & Water & ", " & Water.Replace("DR0001", "DR0003") & ", " & Water.Replace("DR0001", "FO0002"))
        Dim f = Open(New frmAdminProduct)
        f.btnAdd1.PerformClick()
        ' Add with no category shows a message instead of a code.
        Assert.Equal({"Please select Category first"}, Messages)
        Dim codes As New List(Of String)
        For Each category In {"Drink", "Food", "Garment"}
            f.txtProductCategory.Text = category
            f.btnAdd1.PerformClick()
            codes.Add(f.txtProductNo.Text)
        Next
        ' The first two letters of the category, upper-cased, start the code, and its number
        ' follows that prefix's highest: DR0003 gives DR0004, FO0002 gives FO0003, and Garment,
        ' with none, gives GA0001.
        Assert.Equal({"DR0004", "FO0003", "GA0001"}, codes)
    End Sub

    <Fact>
    Public Sub SaveReportsEmptyCategoryNameAndQuantityThenSaves()
        Dim f = Open(New frmAdminProduct)
        f.txtProductCategory.Text = "Food"
        f.btnAdd1.PerformClick()
        ' Clearing the category after Add makes the first Save fail on it; each later Save fills
        ' the box that the one before reported.
        f.txtProductCategory.Text = ""
        f.btnSave1.PerformClick() : f.txtProductCategory.Text = "Food"
        f.btnSave1.PerformClick() : f.txtProductName.Text = "Bar"
        f.btnSave1.PerformClick() : f.txtProductQuantity.Text = "5"
        f.txtPrice.Text = "1.5"
        f.btnSave1.PerformClick()
        Assert.Equal({"Select Product Category", "Please enter Product Name", "Please enter Product Quantity", "Record Saved Successfully!"}, Messages)
        Dim today = Now.ToShortDateString
        ' The code FO0001 from Add survives the clearing of the category; four later columns take
        ' today's short date and one stays empty.
        Assert.Equal(String.Join("|", "FO0001", "Food", "Bar", "1.5", "5", today, today, today, "", today), Rows("SELECT * FROM ProductInfo").Single())
    End Sub

    <Fact>
    Public Sub SaveRefusesACodeThatARowHoldsAndTheProductReportStillOpens()
        Exec("INSERT INTO ProductInfo VALUES " & Water.Replace("DR0001", "DR0002"))
        Dim admin = Open(New MDIParent)
        admin.AddNewProductToolStripMenuItem.PerformClick()
        Dim f = admin.MdiChildren.OfType(Of frmAdminProduct).Single()
        f.txtProductCategory.Text = "Drink"
        f.btnAdd1.PerformClick()
        Assert.Equal("DR0003", f.txtProductNo.Text)
        ' Clicking the row loads DR0002 into the form, so the following Save tries to store a code
        ' that a row already holds.
        ClickRow(f.DataGridView1, 0)
        f.txtProductName.Text = "Juice" : f.txtProductQuantity.Text = "5"
        f.btnSave1.PerformClick()
        Assert.Equal("DR0002", f.txtProductNo.Text)
        ' The database error names the ProductCode column and is the only message; the stored row
        ' keeps its name.
        Assert.Contains("ProductCode", Messages.Single())
        Assert.Equal("DR0002|Water", Rows("SELECT ProductCode, ProductName FROM ProductInfo").Single())
        admin.ProductsToolStripMenuItem.PerformClick()
        ' The product report lists code, category, name and quantity, without the price.
        Assert.Equal({"DR0002|Drink|Water|10"}, Shown(admin.MdiChildren.OfType(Of frmProductReport).Single().ReportViewer1))
    End Sub

    <Fact>
    Public Sub GridClickLoadsTheRowAndEditThenUpdateSavesIt()
        Exec("INSERT INTO ProductInfo VALUES " & Water)
        Dim f = Open(New frmAdminProduct)
        ClickRow(f.DataGridView1, 0)
        ' A click copies code, category, name, price and quantity into the boxes.
        Assert.Equal({"DR0001", "Drink", "Water", "20", "10"}, {f.txtProductNo.Text, f.txtProductCategory.Text, f.txtProductName.Text, f.txtPrice.Text, f.txtProductQuantity.Text})
        f.btnEdit.PerformClick()
        f.txtProductName.Text = "Juice" : f.txtPrice.Text = "25" : f.txtProductQuantity.Text = "8"
        f.btnUpdate.PerformClick()
        Assert.Equal({"Record Updated Successfully!"}, Messages)
        Assert.Equal("DR0001|Drink|Juice|25|8", Rows("SELECT ProductCode, Category, ProductName, ProductPrice, Quantity FROM ProductInfo").Single())
        ' The grid reloads after Update, so column 2 shows the new name.
        Assert.Equal("Juice", f.DataGridView1(2, 0).Value)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheProductOnlyWhenAnsweredYes()
        Exec("INSERT INTO ProductInfo VALUES " & Water)
        Dim f = Open(New frmAdminProduct)
        ClickRow(f.DataGridView1, 0)
        Reply = DialogResult.No
        f.btnDelete.PerformClick()
        Assert.Single(Rows("SELECT * FROM ProductInfo"))
        Reply = DialogResult.Yes
        f.btnDelete.PerformClick()
        Assert.Equal("Record Deleted!", Messages.Last())
        Assert.Empty(Rows("SELECT * FROM ProductInfo"))
        Assert.Equal(0, f.DataGridView1.Rows.Count)
    End Sub

    <Fact>
    Public Sub PriceTakesDigitsAndOnePointQuantityOnlyDigits()
        Dim f = Open(New frmAdminProduct)
        f.btnAdd1.PerformClick()
        ' ChrW(8) is Backspace. Letters and the second point are dropped, so 'a1.2.x' keeps 1.2,
        ' and Backspace then removes the 2, leaving '1.'.
        Type(f.txtPrice, "a1.2.x" & ChrW(8))
        ' Quantity drops letters and points alike, so 'a1.2' leaves 12.
        Type(f.txtProductQuantity, "a1.2")
        Assert.Equal({"1.", "12"}, {f.txtPrice.Text, f.txtProductQuantity.Text})
    End Sub

    <Fact>
    Public Sub EditProductFormLoadsAndEditThenUpdateSavesTheRow()
        Exec("INSERT INTO ProductInfo VALUES " & Water)
        Dim f = Open(New frmEditProduct)
        ClickRow(f.DataGridView1, 0)
        Assert.Equal({"DR0001", "Drink", "Water", "20", "10"}, {f.txtProductNo.Text, f.txtProductCategory.Text, f.txtProductName.Text, f.txtPrice.Text, f.txtProductQuantity.Text})
        f.btnEdit.PerformClick()
        f.txtProductName.Text = "Juice" : f.txtProductQuantity.Text = "8"
        f.btnUpdate.PerformClick()
        ' After Update this form must have closed Module1's shared connection.
        Assert.Equal(ConnectionState.Closed, conn.State)
        Assert.Equal({"Record Updated Successfully!"}, Messages)
        Assert.Equal("DR0001|Drink|Juice|20|8", Rows("SELECT ProductCode, Category, ProductName, ProductPrice, Quantity FROM ProductInfo").Single())
        Assert.Equal("Juice", f.DataGridView1(2, 0).Value)
    End Sub

    <Fact>
    Public Sub EditProductFormDeletesOnlyWhenAnsweredYes()
        Exec("INSERT INTO ProductInfo VALUES " & Water)
        Dim f = Open(New frmEditProduct)
        ClickRow(f.DataGridView1, 0)
        Reply = DialogResult.No
        f.btnDelete.PerformClick()
        Assert.Single(Rows("SELECT * FROM ProductInfo"))
        Reply = DialogResult.Yes
        f.btnDelete.PerformClick()
        Assert.Equal("Record Deleted!", Messages.Last())
        Assert.Empty(Rows("SELECT * FROM ProductInfo"))
    End Sub

    <Fact>
    Public Sub PaymentFormOpensWithOnlyTheCategoryOpenAndFiltersItsKeys()
        Dim f = Open(New frmAdminPayment)
        ' Only the category box is enabled when the form opens.
        Assert.Equal({True, False, False}, {f.txtProductCategory.Enabled, f.txtProductName.Enabled, f.txtPrice.Enabled})
        Type(f.txtPrice, "a1.2.x")
        Type(f.txtProductQuantity, "b3.4")
        ' The price filter keeps 1.2 and drops the second point and the letters; quantity keeps
        ' only digits, so 'b3.4' gives 34.
        Assert.Equal({"1.2", "34"}, {f.txtPrice.Text, f.txtProductQuantity.Text})
    End Sub
End Class
