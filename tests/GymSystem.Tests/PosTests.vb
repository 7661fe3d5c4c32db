''' <summary>
''' Drives frmAdminPOS against a fresh database: a walk-in timed in, ordering products and timed
''' out, a member renting a room by the hour, and the checks that stop Time In and Time Out. Seed
''' adds three services and two products, and each combo's drop-down is raised before picking, as a
''' user would.
''' </summary>
Public Class PosTests
    Inherits GymTest

    Private Sub Seed()
        ' GYM is priced 100 for Walk-In and 80 for Member, so the category picked selects the
        ' rate; Water sells at 20 with 10 in stock, Bar at 35 with 5.
        Exec("INSERT INTO tblServices VALUES ('GY0001', 'GYM', 'Walk-In', '100'), ('GY0002', 'GYM', 'Member', '80'), ('RO0003', 'ROOM RENTAL', 'Walk-In', '150');" &
             "INSERT INTO ProductInfo VALUES ('DR0001', 'Drink', 'Water', '20', '10', '', '', '', '', ''), ('FO0002', 'Food', 'Bar', '35', '5', '', '', '', '', '')")
    End Sub

    Private Shared Sub Pick(combo As ComboBox, text As String)
        ' FindStringExact returns -1 when no entry matches, which clears the selection rather than
        ' failing.
        combo.SelectedIndex = combo.FindStringExact(text)
    End Sub

    <Fact>
    Public Sub WalkInFromTimeInToTimeOut()
        Seed()
        Dim admin = Open(New MDIParent)
        admin.AddNewPaymentToolStripMenuItem.PerformClick()
        Dim pos = admin.MdiChildren.OfType(Of frmAdminPOS).Single()
        pos.btnAdd.PerformClick()
        Assert.Equal("TR00001", pos.txtTransaction.Text)
        Pick(pos.cmbCategory, "Walk-In")
        ' Choosing Walk-In fills the membership box with a counter code, CTR0001, instead of a
        ' member's code.
        Assert.Equal("CTR0001", pos.cmbMembership.Text)
        pos.txtLastName.Text = "Cruz"
        pos.txtFirstName.Text = "Maria"
        pos.txtMI.Text = "L"
        DropDown(pos.ComboBox1)
        Pick(pos.ComboBox1, "GYM")
        Assert.Equal("100.00", pos.txtServiceRate.Text)
        Assert.True(pos.btnIN.Enabled)
        pos.btnIN.PerformClick()
        ' An open visit is a row whose TimeOut is still empty.
        Assert.Equal({"TR00001|Walk-In|CTR0001|Cruz|Maria|L|GYM|100.00|" & Format(Now, "MMMM dd, yyyy")}, Rows("SELECT TransactionID, Category, MembershipID, LastName, FirstName, MiddleName, Services, Rate, TransactionDate FROM tblTransaction WHERE TimeOut = ''"))
        Assert.Equal(1, pos.DataGridView1.Rows.Count)

        ClickRow(pos.DataGridView1, 0)
        Assert.Equal("TR00001", pos.txtTransaction.Text)
        ' The quantity is set before the item is picked, then cleared and set again so its change
        ' recomputes the amount from the loaded price: 2 × 20.00 = 40.00.
        pos.txtQuantity.Text = "2"
        DropDown(pos.cmbProduct)
        Pick(pos.cmbProduct, "Drink")
        DropDown(pos.cmbItems)
        Pick(pos.cmbItems, "Water")
        Assert.Equal("20.00", pos.txtPrice.Text)
        pos.txtQuantity.Text = ""
        pos.txtQuantity.Text = "2"
        Assert.Equal("40.00", pos.txtAmount.Text)
        pos.btnOrder.PerformClick()
        ' A second Order click without a new pick is refused with a message, so only one product
        ' row is stored.
        pos.btnOrder.PerformClick()
        Assert.Equal({"TR00001|100.00|1|Drink|Water|20.00|2|40.00"}, Rows("SELECT TransactionID, ServiceRate, ItemNo, Category, ProductName, ProductPrice, Quantity, Amount FROM tblTransactionProduct"))
        Assert.Equal("Select Order First!", Messages.Last())
        ' The total adds the service rate to the order: 100.00 + 40.00 = 140.00, and Bar's 35.00
        ' later brings it to 175.00.
        Assert.Equal("140.00", pos.txtAmount.Text)
        DropDown(pos.cmbProduct)
        Pick(pos.cmbProduct, "Food")
        DropDown(pos.cmbItems)
        Pick(pos.cmbItems, "Bar")
        pos.btnOrder.PerformClick()
        Assert.Equal({"1|Water|40.00", "2|Bar|35.00"}, Rows("SELECT ItemNo, ProductName, Amount FROM tblTransactionProduct"))
        Assert.Equal("175.00", pos.txtAmount.Text)
        pos.txtPaid.Text = ""
        ' The empty value is left first and must not stop the later change from being computed:
        ' 200 − 175.00 = 25.00.
        Raise(pos.txtPaid, "OnLeave", EventArgs.Empty)
        pos.txtPaid.Text = "200"
        Raise(pos.txtPaid, "OnLeave", EventArgs.Empty)
        Assert.Equal("25.00", pos.txtChange.Text)
        pos.btnOUT.PerformClick()
        ' Time Out fills TimeOut, so no open visit remains and the grid of open visits empties.
        Assert.Empty(Rows("SELECT * FROM tblTransaction WHERE TimeOut = ''"))
        Assert.Equal(0, pos.DataGridView1.Rows.Count)
    End Sub

    <Fact>
    Public Sub MemberRentsTheRoomByTheHour()
        Seed()
        Dim admin = Open(New MDIParent)
        ' F1 on the admin window opens the POS form as a separate window, not as a child.
        Raise(admin, "OnKeyDown", New KeyEventArgs(Keys.F1))
        Dim pos = Application.OpenForms.OfType(Of frmAdminPOS).Single()
        Assert.Null(pos.MdiParent)
        Exec("INSERT INTO tblServices VALUES ('RO0004', 'ROOM RENTAL', 'Member', '120');" &
             "INSERT INTO CustomerInfo VALUES ('CUST00001', 'Member', 'Cruz', 'Maria', 'Lopez', 'Main St', '1/1/1990', '36', 'Female', '555', '12/1/2026', '12/1/2027');" &
             "INSERT INTO tblMembership VALUES ('CUST00001', 'MaC12012026', '12/1/2026', '12/1/2027')")
        pos.btnAdd.PerformClick()
        Pick(pos.cmbCategory, "Member")
        Pick(pos.cmbMembership, "MaC12012026")
        ' Picking the membership code fills the three name boxes from CustomerInfo.
        Assert.Equal({"Cruz", "Maria", "Lopez"}, {pos.txtLastName.Text, pos.txtFirstName.Text, pos.txtMI.Text})
        DropDown(pos.ComboBox1)
        Pick(pos.ComboBox1, "ROOM RENTAL")
        Assert.Equal("120.00", pos.txtServiceRate.Text)
        Assert.True(pos.txtRoomRate.Visible)
        pos.txtRoomRate.Text = "2"
        pos.txtRoomRate.Text = ""
        ' The hours pass through an empty value before ending at 3, and the amount follows: 3 ×
        ' 120.00 = 360.00.
        pos.txtRoomRate.Text = "3"
        Assert.Equal("360.00", pos.txtAmount.Text)
        pos.btnIN.PerformClick()
        ' A member's Time In greets with the membership code, and the stored rate is the room
        ' total.
        Assert.Equal({"Welcome Customer No:MaC12012026"}, Messages)
        Assert.Equal({"Member|MaC12012026|ROOM RENTAL|360.00"}, Rows("SELECT Category, MembershipID, Services, Rate FROM tblTransaction"))
    End Sub

    <Fact>
    Public Sub TimeInNeedsEveryFieldAndTimeOutNeedsAYes()
        Seed()
        Dim pos = Open(New frmAdminPOS)
        pos.btnAdd.PerformClick()
        Pick(pos.cmbCategory, "Walk-In")
        pos.txtLastName.Text = "Cruz"
        DropDown(pos.ComboBox1)
        Pick(pos.ComboBox1, "GYM")
        pos.btnIN.PerformClick()
        ' Time In stops at the first empty box and writes nothing.
        Assert.Equal({"Please enter First Name"}, Messages)
        Assert.Empty(Rows("SELECT * FROM tblTransaction"))

        pos.txtFirstName.Text = "Maria"
        pos.txtMI.Text = "L"
        pos.btnIN.PerformClick()
        ClickRow(pos.DataGridView1, 0)
        Reply = DialogResult.No
        ' Answering No to the Time Out question keeps the visit open and in the grid.
        pos.btnOUT.PerformClick()
        Assert.Equal(1, Rows("SELECT * FROM tblTransaction WHERE TimeOut = ''").Count)
        Assert.Equal(1, pos.DataGridView1.Rows.Count)
    End Sub
End Class
