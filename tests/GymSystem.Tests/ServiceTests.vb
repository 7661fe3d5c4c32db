''' <summary>
''' Drives the service screen opened from the admin menu against two tables: tblServiceName fills
''' the category list and tblServices fills the grid. Add builds a code for the chosen category and
''' Save stores it. A grid row click loads a record for Edit and Update, and Delete asks first.
''' Other tests cover refused input, the service-name form feeding the category list, and the about
''' form.
''' </summary>
Public Class ServiceTests
    Inherits GymTest

    ''' <summary>
    ''' Reads the whole table back, one pipe-joined string per row, to check what the form stored.
    ''' </summary>
    Private Const AllServices = "SELECT ServiceCode, Category, MCategory, Price FROM tblServices"

    Public Sub New()
        ' Categories Yoga and Boxing in that order, and two Boxing services numbered 0001 and
        ' 0002.
        Exec("INSERT INTO tblServiceName VALUES ('Yoga'), ('Boxing'); " &
             "INSERT INTO tblServices VALUES ('Bo0001', 'Boxing', 'Member', '100'), ('Bo0002', 'Boxing', 'Walk-In', '50')")
    End Sub

    Private Function OpenFromMenu() As frmAddService
        Dim admin = Open(New MDIParent)
        admin.AddNewServicesToolStripMenuItem.PerformClick()
        Return admin.MdiChildren.OfType(Of frmAddService).Single()
    End Function

    Private Shared Function Items(combo As ComboBox) As String()
        Return combo.Items.Cast(Of Object).Select(Function(i) combo.GetItemText(i)).ToArray()
    End Function

    <Fact>
    Public Sub AddSaveClickEditUpdateDelete()
        Dim form = OpenFromMenu()
        Assert.Equal({"Yoga", "Boxing"}, Items(form.cmbCategory))
        form.btnAdd.PerformClick()
        Assert.True(form.cmbCategory.Focus())
        form.cmbCategory.SelectedIndex = 1
        Assert.True(form.txtPrice.Focus())
        ' Choosing Boxing, leaving the combo, then choosing Yoga must neither add nor drop list
        ' entries.
        form.cmbCategory.SelectedIndex = 0
        Assert.Equal({"Yoga", "Boxing"}, Items(form.cmbCategory))
        form.btnAdd.PerformClick()
        ' The category's first two letters, then one past the highest number of that category.
        Assert.Equal("Yo0001", form.txtCode.Text)
        form.cmbMCategory.Text = "Student"
        form.txtPrice.Text = "80"
        form.btnSave.PerformClick()

        ' Grid row 1 holds Bo0002, and clicking it copies its four columns into the edit boxes.
        ClickRow(form.DataGridView1, 1)
        Assert.Equal({"Bo0002", "Boxing", "Walk-In", "50"}, {form.txtCode.Text, form.cmbCategory.Text, form.cmbMCategory.Text, form.txtPrice.Text})
        form.btnEdit.PerformClick()
        form.cmbCategory.SelectedIndex = 0
        ' Entry 3 of the membership list is Promo, as the final rows show.
        form.cmbMCategory.SelectedIndex = 3
        form.txtPrice.Text = "60"
        ' Update keeps the code Bo0002 even though the category becomes Yoga, and grid row 1 shows
        ' the new price.
        form.btnUpdate.PerformClick()
        Assert.Equal("60", form.DataGridView1(3, 1).Value)

        ClickRow(form.DataGridView1, 0)
        ' Row 0 is Bo0001; with Reply not changed in this test, the confirmation lets the delete
        ' go ahead.
        form.btnDelete.PerformClick()
        Assert.Equal({"Record Saved Successfully!", "Record Updated Successfully!", "Are you sure you want to delete the record?", "Record Deleted!"}, Messages)
        Assert.Equal({"Bo0002|Yoga|Promo|60", "Yo0001|Yoga|Student|80"}, Rows(AllServices))
        Assert.Equal(2, form.DataGridView1.Rows.Count)
    End Sub

    <Fact>
    Public Sub AddNumbersPastTheHighestCodeOfTheCategory()
        ' With Bo0001 removed, Boxing keeps only Bo0002, so the next code is Bo0003: one past the
        ' highest, not the count plus one. The one-letter category X yields X0001.
        Exec("INSERT INTO tblServiceName VALUES ('X'); DELETE FROM tblServices WHERE ServiceCode = 'Bo0001'")
        Dim form = OpenFromMenu()
        Dim codes As New List(Of String)
        For Each index In {1, 2}
            form.btnAdd.PerformClick()
            form.cmbCategory.SelectedIndex = index
            ' The second Add, made after the category is chosen, is the one whose code is read.
            form.btnAdd.PerformClick()
            codes.Add(form.txtCode.Text)
        Next
        Assert.Equal({"Bo0003", "X0001"}, codes)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub SaveWithoutPriceIsRefused()
        Dim form = OpenFromMenu()
        form.btnAdd.PerformClick()
        form.btnSave.PerformClick()
        ' Add then Save with no price shows only this message and stores nothing.
        Assert.Equal({"Please enter Price"}, Messages)
        Assert.Equal(2, Rows(AllServices).Count)
    End Sub

    <Fact>
    Public Sub AddWithoutCategoryAsksForOne()
        Exec("DELETE FROM tblServiceName")
        Dim form = OpenFromMenu()
        form.btnAdd.PerformClick()
        Assert.Equal({"Please select Category first or Add new Service Name"}, Messages)
        ' With no categories, Add leaves the code box empty.
        Assert.Equal("", form.txtCode.Text)
    End Sub

    <Fact>
    Public Sub DeleteAnsweredNoKeepsTheRow()
        Dim form = OpenFromMenu()
        ClickRow(form.DataGridView1, 0)
        ' Answering No leaves only the question among the messages and both rows in place.
        Reply = DialogResult.No
        form.btnDelete.PerformClick()
        Assert.Equal({"Are you sure you want to delete the record?"}, Messages)
        Assert.Equal(2, Rows(AllServices).Count)
    End Sub

    <Fact>
    Public Sub NewServiceNameShowsInTheCategoryListOnDropDown()
        Dim form = OpenFromMenu()
        form.Button1.PerformClick()
        Dim names = Application.OpenForms.OfType(Of AddService).Single()
        names.txtServiceName.Text = "Zumba"
        names.btnSave.PerformClick()
        Assert.Equal({"Record Saved Successfully!"}, Messages)
        ' The name saved on the other form is in the category list once the drop-down has opened.
        DropDown(form.cmbCategory)
        Assert.Equal({"Yoga", "Boxing", "Zumba"}, Items(form.cmbCategory))
    End Sub

    <Fact>
    Public Sub EmptyServiceNameIsReported()
        Dim names = Open(New AddService)
        names.btnSave.PerformClick()
        Assert.Equal({"Please enter Service Name"}, Messages)
        Assert.Equal({"Yoga", "Boxing"}, Rows("SELECT ServiceName FROM tblServiceName"))
    End Sub

    <Fact>
    Public Sub AboutShowsTheGymAndCloses()
        Dim admin = Open(New MDIParent)
        admin.AboutTheGymToolStripMenuItem.PerformClick()
        ' The about form opens as an MDI child, and its close button removes it from the parent.
        Dim about = admin.MdiChildren.OfType(Of Form2).Single()
        Assert.Equal("Northfield Fitness Center", about.Label1.Text)
        about.btnClose.PerformClick()
        Assert.Empty(admin.MdiChildren)
    End Sub
End Class
