Imports GymSystem.My

Public Class CustomerTests
    Inherits GymTest

    ''' <summary>
    ''' One full CustomerInfo row for a member, in column order, joined 1/19/2026 and expiring
    ''' 1/19/2027; tests insert it directly to start with an existing customer.
    ''' </summary>
    Private Const Cruz As String = "('CUST00001','Member','Cruz','Maria','Santos','Main St','12/1/1990','36','Female','0917','1/19/2026','1/19/2027')"

    ''' <summary>
    ''' Sets every box that Save checks; the customer number, lblDate and DateTimePicker1 are left
    ''' to the form or the caller.
    ''' </summary>
    Private Shared Sub Fill(f As frmAdminCustomer, category As String)
        f.txtLastName.Text = "Cruz" : f.txtFirstName.Text = "Maria" : f.txtMiddleName.Text = "Santos"
        f.txtAddress.Text = "Main St" : f.txtAge.Text = "36" : f.cmbGender.Text = "Female"
        f.txtContactNo.Text = "0917" : f.cmbCategory.Text = category
        f.txtExpiration.Value = New Date(2027, 1, 19)
    End Sub

    <Fact>
    Public Sub MenuOpensTheFormWithTheCustomersInTheGrid()
        Exec("INSERT INTO CustomerInfo VALUES " & Cruz)
        Dim admin = Open(MyProject.Forms.MDIParent)
        ' The menu item opens frmAdminCustomer as a child of this window, which is why the grid is
        ' found through MdiChildren.
        admin.AddNewCustomerToolStripMenuItem.PerformClick()
        Dim grid = admin.MdiChildren.OfType(Of frmAdminCustomer).Single().DataGridView1
        Assert.Equal(1, grid.Rows.Count)
        Assert.Equal("Cruz", grid(2, 0).Value)
    End Sub

    <Fact>
    Public Sub AddNumbersPastTheHighestNumber()
        Dim f = Open(New frmAdminCustomer)
        f.btnAdd1.PerformClick()
        Assert.Equal("CUST00001", f.txtCustomerNo.Text)
        ' The numbers are inserted out of order, and the next one follows the highest, 7, giving
        ' CUST00008 rather than the row count plus one, CUST00004.
        Exec("INSERT INTO CustomerInfo (CustomerNo) VALUES ('CUST00001'), ('CUST00007'), ('CUST00003')")
        f.btnAdd1.PerformClick()
        Assert.Equal("CUST00008", f.txtCustomerNo.Text)
    End Sub

    <Fact>
    Public Sub SaveReportsTheFirstEmptyFieldInOrder()
        Dim f = Open(New frmAdminCustomer)
        f.btnAdd1.PerformClick()
        ' Each pass clicks Save while the next box is still empty and then fills it, so the
        ' messages list Save's checks in order; the doubled spaces are the form's own text.
        For Each box As Control In {f.txtLastName, f.txtFirstName, f.txtMiddleName, f.txtAddress, f.txtAge, f.cmbGender, f.txtContactNo}
            f.btnSave1.PerformClick()
            box.Text = "1"
        Next
        Assert.Equal({"Please enter Last Name", "Please enter First Name", "Please enter Middle Name", "Please enter  Address",
                      "Please enter  Age", "Please enter  Gender", "Please enter your Contact Number"}, Messages)
        Assert.Empty(Rows("SELECT * FROM CustomerInfo"))
    End Sub

    <Fact>
    Public Sub SaveStoresTheCustomerAndOnlyForAMemberTheMembership()
        Dim f = Open(New frmAdminCustomer)
        f.btnAdd1.PerformClick()
        Fill(f, "Walk-In")
        f.btnSave1.PerformClick()
        ' A Walk-In save writes a customer but no membership row.
        Assert.Empty(Rows("SELECT * FROM tblMembership"))
        f.btnAdd1.PerformClick()
        Fill(f, "Member")
        f.DateTimePicker1.Value = New Date(1990, 12, 1)
        f.btnSave1.PerformClick()
        ' Both the customer and the membership carry today's short date as the join date, so the
        ' expected text is built at run time.
        Dim today = Now.ToShortDateString
        Assert.Equal({"Record Saved Successfully!", "Record Saved Successfully!"}, Messages)
        Assert.Equal("CUST00002|Member|Cruz|Maria|Santos|Main St|12/1/1990|36|Female|0917|" & today & "|1/19/2027",
                     Rows("SELECT * FROM CustomerInfo WHERE CustomerNo = 'CUST00002'").Single())
        Assert.Equal("CUST00002|" & today & "|1/19/2027", Rows("SELECT CustomerID, DateJoin, ExpirationDate FROM tblMembership").Single())
        Assert.Equal(2, f.DataGridView1.Rows.Count)
    End Sub

    <Fact>
    Public Sub MembershipCodeIsFirstNameLastInitialAndTheDate()
        Dim f = Open(New frmAdminCustomer)
        ' Single-digit months and days are padded, so 1/5/2026 yields 0105 and 12/15/2026 yields
        ' 1215.
        For Each joined In {"1/19/2026", "12/15/2026", "1/5/2026", "12/5/2026"}
            f.btnAdd1.PerformClick()
            Fill(f, "Member")
            f.lblDate.Text = joined
            f.btnSave1.PerformClick()
        Next
        ' Each code is the first two letters of the first name, the last name's initial, the join
        ' month and day, then the current year from Now rather than the year in lblDate.
        Assert.Equal({"MaC0119", "MaC1215", "MaC0105", "MaC1205"}.Select(Function(c) c & Now.Year), Rows("SELECT MembershipID FROM tblMembership"))
    End Sub

    <Fact>
    Public Sub GridClickLoadsTheRowAndEditThenUpdateSavesIt()
        Exec("INSERT INTO CustomerInfo VALUES " & Cruz)
        Dim f = Open(New frmAdminCustomer)
        ' A click on row 0 copies its twelve fields into the form's boxes, in the order checked
        ' below.
        ClickRow(f.DataGridView1, 0)
        Assert.Equal({"CUST00001", "Member", "Cruz", "Maria", "Santos", "Main St", "12/1/1990", "36", "Female", "0917", "1/19/2026", "1/19/2027"},
                     {f.txtCustomerNo.Text, f.cmbCategory.Text, f.txtLastName.Text, f.txtFirstName.Text, f.txtMiddleName.Text, f.txtAddress.Text,
                      f.DateTimePicker1.Text, f.txtAge.Text, f.cmbGender.Text, f.txtContactNo.Text, f.lblDate.Text, f.txtExpiration.Text})
        f.btnEdit.PerformClick()
        f.txtAddress.Text = "Elm St"
        f.txtExpiration.Value = New Date(2027, 2, 1)
        ' Only the edited address and expiration change; column 5 of the reloaded grid, Address,
        ' shows the new value.
        f.btnUpdate.PerformClick()
        Assert.Equal({"Record Updated Successfully!"}, Messages)
        Assert.Equal("CUST00001|Member|Cruz|Maria|Santos|Elm St|12/1/1990|36|Female|0917|1/19/2026|2/1/2027", Rows("SELECT * FROM CustomerInfo").Single())
        Assert.Equal("Elm St", f.DataGridView1(5, 0).Value)

        ' A customer added after a grid click joins today.
        ClickRow(f.DataGridView1, 0)
        f.btnAdd1.PerformClick()
        Fill(f, "Member")
        f.btnSave1.PerformClick()
        Assert.Equal({Now.ToShortDateString}, Rows("SELECT DateJoin FROM tblMembership"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesCustomerAndMembershipOnlyWhenAnsweredYes()
        Exec("INSERT INTO CustomerInfo VALUES " & Cruz)
        Exec("INSERT INTO tblMembership VALUES ('CUST00001', 'MaC01192026', '1/19/2026', '1/19/2027')")
        Dim f = Open(New frmAdminCustomer)
        ClickRow(f.DataGridView1, 0)
        ' Reply answers the confirmation box that the next Delete shows; No must leave both tables
        ' untouched.
        Reply = DialogResult.No
        f.btnDelete.PerformClick()
        ' UNION ALL counts the rows of both tables together: one customer plus one membership
        ' gives 2.
        Assert.Equal(2, Rows("SELECT CustomerNo FROM CustomerInfo UNION ALL SELECT CustomerID FROM tblMembership").Count)
        Reply = DialogResult.Yes
        f.btnDelete.PerformClick()
        ' Both clicks ask for confirmation, and only the Yes answer is followed by the deletion
        ' notice.
        Assert.Equal({"Are you sure you want to delete the record?", "Are you sure you want to delete the record?", "Record Deleted!"}, Messages)
        Assert.Empty(Rows("SELECT CustomerNo FROM CustomerInfo UNION ALL SELECT CustomerID FROM tblMembership"))
        Assert.Equal(0, f.DataGridView1.Rows.Count)
    End Sub
End Class
