' Runs a point-of-sale screen that checks customers in and out for a service and records product
' orders against their open transaction, using OleDb queries and table adapters over
' tblTransaction, tblTransactionProduct, tblMembership, CustomerInfo, ProductInfo and tblServices.
' btnAdd prepares a new transaction ID and unlocks the customer fields; the category, membership
' and service combos fill the names and rate; btnIN inserts the visit with an empty TimeOut.
' Picking a row in the grid of today's open visits loads its product lines, after which item picks
' and btnOrder add lines and recompute the total, and btnOUT stamps TimeOut so the row leaves the
' grid. Handlers share the conn, cmd, dr, str and ds objects, so a reader and connection must be
' closed before the next handler opens them. Several TextChanged handlers rewrite txtAmount and
' txtServiceRate whenever other handlers set those boxes.
Imports System.Data.OleDb

''' <summary>
''' Money passes through Integer variables throughout, so amounts are rounded to whole units, half
''' to even, before being shown with two decimals; 57.5 becomes 58.00 and 56.5 becomes 56.00.
''' </summary>
Public Class frmAdminPOS
    ''' <summary>
    ''' Starts with every entry control locked, so nothing can be entered until btnAdd or a grid row
    ''' unlocks a path, then fills the grid with today's visits that have no TimeOut yet.
    ''' </summary>
    Private Sub frmAdminPOS_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        cmbCategory.Enabled = False
        cmbMembership.Enabled = False
        ComboBox1.Enabled = False
        txtLastName.Enabled = False
        txtFirstName.Enabled = False
        txtMI.Enabled = False
        btnOUT.Enabled = False
        btnIN.Enabled = False
        cmbProduct.Enabled = False
        cmbItems.Enabled = False
        txtQuantity.Enabled = False
        btnCashOut.Enabled = False
        btnOrder.Enabled = False

        txtPrice2.Visible = False
        txtQuantity2.Visible = False

        ' txtTimeIn takes the same text as the clock label; Timer1 keeps both moving until
        ' check-in stores the value.
        lblTime.Text = DateTime.Now.ToLongTimeString()
        txtTimeIn.Text = lblTime.Text
        ' The date is kept as text in this month-name format; btnIN stores the same string as
        ' TransactionDate and the grid queries match on it, so changing the format here hides
        ' earlier rows.
        lblDate.Text = Format(Now, "MMMM dd, yyyy")
        lblRate.Visible = False
        txtRoomRate.Visible = False

        ' Assigns the shared conn that cmbCategory_SelectedValueChanged,
        ' cmbMembership_SelectedIndexChanged and btnOrder_Click reuse without creating their own.
        conn = New Data.OleDb.OleDbConnection(cn)
        Try
            conn.Open()
            ' An open visit is a row whose TimeOut is the empty string, as btnIN inserts it;
            ' btnOUT fills TimeOut, which drops the row from this list. OleDb binds ? placeholders
            ' by position, so the parameter name is only a label.
            cmd = New OleDbCommand("select TransactionID, MembershipID, Services, Rate, TimeIn, TimeOut from tbltransaction where TransactionDate = ? and TimeOut = ''", conn)
            cmd.Parameters.AddWithValue("@TransactionDate", lblDate.Text)
            da = New OleDbDataAdapter(cmd)
            ' ds is cleared first so the refill replaces the earlier rows instead of appending to
            ' them.
            ds.Clear()
            da.Fill(ds, "tbltransaction")
            DataGridView1.DataSource = ds.Tables("tbltransaction")
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DataGridView1.Refresh()

    End Sub


    ''' <summary>
    ''' Keeps the clock label and both time boxes on the current time each tick; btnOUT also calls
    ''' this directly before stamping TimeOut.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        lblTime.Text = DateTime.Now.ToLongTimeString()
        txtTimeIn.Text = DateTime.Now.ToLongTimeString()
        txtTimeOut.Text = DateTime.Now.ToLongTimeString()

    End Sub

    Private Sub txtTimeIn_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtTimeIn.TextChanged


    End Sub


    ''' <summary>
    ''' Picking a grid row switches the form to ordering mode for that transaction: customer entry
    ''' is locked, products and time-out are unlocked, and the saved product lines are reloaded with
    ''' a total of products plus service rate.
    ''' </summary>
    Private Sub DataGridView1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseUp

        If DataGridView1.CurrentRow Is Nothing Then
            Exit Sub
        End If

        cmbCategory.Enabled = False
        cmbMembership.Enabled = False
        ComboBox1.Enabled = False
        txtLastName.Enabled = False
        txtFirstName.Enabled = False
        txtMI.Enabled = False
        btnIN.Enabled = False
        btnOUT.Enabled = True
        cmbProduct.Enabled = True
        cmbItems.Enabled = True
        txtQuantity.Enabled = True
        btnCashOut.Enabled = True
        btnOrder.Enabled = True

        Dim i As Integer = DataGridView1.CurrentRow.Index
        ' Columns 0 and 3 follow the grid query order, TransactionID and Rate. Setting
        ' txtServiceRate raises its TextChanged handler, which copies the rate into txtAmount and
        ' enables btnIN when the rate is not empty.
        txtTransaction.Text = DataGridView1.Item(0, i).Value
        txtServiceRate.Text = DataGridView1.Item(3, i).Value

        Dim connection As OleDbConnection
        Dim command As OleDbCommand
        Dim dataadapter As OleDbDataAdapter
        Dim sql As String

        connection = New OleDbConnection(cn)

        Dim ds As DataSet
        Dim dt As DataTable

        connection.Open()

        Try
            sql = "Select  ItemNo, ProductName, ProductPrice, Quantity, Amount  from tblTransactionProduct where TransactionID = ?"
            command = New OleDbCommand(sql, connection)
            command.Parameters.AddWithValue("@TransactionID", txtTransaction.Text)
            dataadapter = New OleDbDataAdapter(command)
            ds = New DataSet()
            dataadapter.Fill(ds, "tblTransactionProduct")
            ' Clear removes columns as well as items, which is why the five columns are re-added
            ' after the rows are loaded.
            ListView1.Clear()
            dt = ds.Tables("tblTransactionProduct")

            ' Each row becomes one item whose text is ItemNo, followed by subitems ProductName,
            ' ProductPrice, Quantity and Amount, so subitem 4 is the line amount summed below.
            For j = 0 To dt.Rows.Count - 1

                ListView1.Items.Add(dt.Rows(j).ItemArray(0))
                ListView1.Items(j).SubItems.Add(dt.Rows(j).ItemArray(1))
                ListView1.Items(j).SubItems.Add(dt.Rows(j).ItemArray(2))
                ListView1.Items(j).SubItems.Add(dt.Rows(j).ItemArray(3))
                ListView1.Items(j).SubItems.Add(dt.Rows(j).ItemArray(4))

            Next

            connection.Close()
            ListView1.Columns.Add("Item", 50, HorizontalAlignment.Left)
            ListView1.Columns.Add("Description", 210, HorizontalAlignment.Left)
            ListView1.Columns.Add("Price", 80, HorizontalAlignment.Left)
            ListView1.Columns.Add("Quantity", 80, HorizontalAlignment.Left)
            ListView1.Columns.Add("Amount", 100, HorizontalAlignment.Left)

            ' or View.List display ui (column heaher will not show)
            ListView1.View = View.Details
            ' if you don't want any gridlines, then False in below
            ListView1.GridLines = True

            Dim amount As Double
            Dim item1 As ListViewItem

            amount = 0.0

            For Each item1 In ListView1.Items
                ' Sums the Amount subitem of every listed line; with no lines the sum stays 0 and
                ' the total becomes the service rate alone.
                amount += item1.SubItems(4).Text
            Next

            Dim roundedAmount As Integer
            roundedAmount = CDec(txtAmount.Text)
            ' Convert.ToInt32 rounds half to even: line amounts 37.5 and 20 sum to 57.5, giving
            ' 58.
            roundedAmount = Convert.ToInt32(CDec(amount))
            txtAmount.Text = Format(roundedAmount, "0.00")

            amount = CDbl(Format(roundedAmount, "0.00"))

            txtAmount.Text = amount.ToString

            Dim serviceRate As Integer
            Dim productAmount As Integer
            Dim totalAmount As Integer

            ' Both parts are whole numbers by now: a rate of 150.00 gives 150 and products give
            ' 58, so the total 208 is shown as 208.00.
            serviceRate = CInt(txtServiceRate.Text)
            productAmount = CInt(txtAmount.Text)
            totalAmount = productAmount + serviceRate

            txtAmount.Text = totalAmount

            totalAmount = CDec(txtAmount.Text)
            txtAmount.Text = Format(totalAmount, "0.00")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Picking Member enables the membership combo and loads the membership list; any other
    ''' category builds a counter ID for the walk-in customer instead.
    ''' </summary>
    Private Sub cmbCategory_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles cmbCategory.SelectedValueChanged

        If cmbCategory.Text = "Member" Then
            cmbMembership.Enabled = True
            Me.TblMembershipTableAdapter.Fill(Me.DSMembership.tblMembership)

        Else
            Dim cmd As OleDbCommand
            ' Uses the shared conn as last assigned by another handler, so it must exist and be
            ' closed when this runs.
            cmd = New OleDbCommand("Select TransactionID from tblTransaction", conn)
            conn.Open()
            dr = cmd.ExecuteReader
            Dim label As String
            Dim no As Integer

            label = "CTR0001"
            no = 0

            ' The ID is derived from the row count, not from stored IDs: each row read bumps the
            ' number. From CTR0001, Substring(4) is 001, so no becomes 2 and the label CTR0002;
            ' after three rows the text is CTR0004.
            While dr.Read

                no = label.Substring(4, label.Length - 4)
                no = no + 1
                label = label.Substring(0, 3) & no.ToString("0000")

                cmbMembership.Text = label
                cmbMembership.Enabled = False

            End While


            dr.Close()
            conn.Close()
            ' With an empty table the loop never runs; btnAdd has cleared the combo, so this
            ' fallback gives CTR0001.
            If cmbMembership.Text = "" Then
                cmbMembership.Text = "CTR0001"
            End If

        End If


    End Sub

    ''' <summary>
    ''' Resolves a membership ID to a customer number, then fills the three name boxes from
    ''' CustomerInfo. When several rows match, the last one read wins.
    ''' </summary>
    Private Sub cmbMembership_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbMembership.SelectedIndexChanged

        str = "Select CustomerID from tblMembership where MembershipID = ?"
        cmd = New OleDbCommand(str, conn)
        cmd.Parameters.AddWithValue("@MembershipID", cmbMembership.Text)
        conn.Open()
        dr = cmd.ExecuteReader

        While dr.Read
            TextBox1.Text = dr("CustomerID")

        End While


        ' HasRows stays true after the reader has been read through, so the second lookup runs
        ' whenever any membership matched; the first reader is closed before the shared dr is
        ' reused on the same connection.
        If dr.HasRows = True Then
            dr.Close()

            str = "Select LastName, FirstName, MiddleName from CustomerInfo where CustomerNo = ?"
            cmd = New OleDbCommand(str, conn)
            cmd.Parameters.AddWithValue("@CustomerNo", Trim(TextBox1.Text))
            dr = cmd.ExecuteReader
            While dr.Read

                txtLastName.Text = dr("LastName")
                txtFirstName.Text = dr("FirstName")
                txtMI.Text = dr("MiddleName")

            End While
        End If
        conn.Close()

    End Sub


    ''' <summary>
    ''' The product list is reloaded from the database each time it opens, so new products appear
    ''' without reopening the form.
    ''' </summary>
    Private Sub cmbProduct_DropDown(sender As Object, e As System.EventArgs) Handles cmbProduct.DropDown
        Me.ProductInfoTableAdapter.FillBy1(Me.DSPCategory.ProductInfo)
    End Sub


    Private Sub ComboBox1_DropDown(sender As Object, e As System.EventArgs) Handles ComboBox1.DropDown
        ' Same reload-on-open pattern for the service list.
        Me.TblServicesTableAdapter.FillBy1(Me.DSService.tblServices)
    End Sub

    ''' <summary>
    ''' Timer1_Tick runs before the answer is checked, so the time boxes refresh even when the user
    ''' cancels. On Yes, TimeOut is stamped for the transaction in txtTransaction, which removes it
    ''' from the open-visit grid on refresh.
    ''' </summary>
    Private Sub btnOUT_Click(sender As System.Object, e As System.EventArgs) Handles btnOUT.Click

        Dim result As Integer = MsgBox("Are you sure you want to log out?", MsgBoxStyle.YesNo, "Iron Peak Fitness")
        Timer1_Tick(e, e)
        If result = MsgBoxResult.Yes Then
            lblTime.Text = DateTime.Now.ToLongTimeString()
            txtTimeOut.Text = lblTime.Text

            conn = New Data.OleDb.OleDbConnection(cn)
            Try
                conn.Open()
                str = "Update tblTransaction set TimeOut = ? where TransactionID = ?"
                cmd = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@TimeOut", lblTime.Text)
                cmd.Parameters.AddWithValue("@TransactionID", txtTransaction.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Record Updated Successfully!")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            ' Refills the grid with the same open-visit query used at load, through the connection
            ' the update left open.
            Try
                cmd = New OleDbCommand("select TransactionID, MembershipID, Services, Rate, TimeIn, TimeOut from tbltransaction where TransactionDate = ? and TimeOut = ''", conn)
                cmd.Parameters.AddWithValue("@TransactionDate", lblDate.Text)
                da = New OleDbDataAdapter(cmd)
                ds.Clear()
                da.Fill(ds, "tbltransaction")
                DataGridView1.DataSource = ds.Tables("tbltransaction")
                conn.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            DataGridView1.Refresh()
        End If

        lblRate.Visible = False
        txtRoomRate.Visible = False

    End Sub

    ''' <summary>
    ''' Fields are checked in screen order and the first empty one gets focus; the visit is inserted
    ''' only when all five are filled.
    ''' </summary>
    Private Sub btnIN_Click(sender As System.Object, e As System.EventArgs) Handles btnIN.Click
        If cmbCategory.Text = "" Then
            MsgBox("Please select first")
            cmbCategory.Focus()
        ElseIf txtLastName.Text = "" Then
            MsgBox("Please enter Last Name")
            txtLastName.Focus()

        ElseIf txtFirstName.Text = "" Then
            MsgBox("Please enter First Name")
            txtFirstName.Focus()
        ElseIf txtMI.Text = "" Then
            MsgBox("Please enter Middle Name")
            txtMI.Focus()
        ElseIf ComboBox1.Text = "" Then
            MsgBox("Please select Service")
            ComboBox1.Focus()
        Else
            conn = New Data.OleDb.OleDbConnection(cn)

            Try
                conn.Open()
                ' Ten placeholders plus a literal empty TimeOut, bound by position, so the
                ' AddWithValue order below must match the table's column order. Rate takes
                ' txtAmount, which holds the service rate or, for room rental, hours times rate.
                str = "Insert into tblTransaction values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, '')"
                cmd = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@TransactionID", txtTransaction.Text)
                cmd.Parameters.AddWithValue("@Category", cmbCategory.Text)
                cmd.Parameters.AddWithValue("@MembershipID", cmbMembership.Text)
                cmd.Parameters.AddWithValue("@LastName", txtLastName.Text)
                cmd.Parameters.AddWithValue("@FirstName", txtFirstName.Text)
                cmd.Parameters.AddWithValue("@MiddleName", txtMI.Text)
                cmd.Parameters.AddWithValue("@Services", ComboBox1.Text)
                cmd.Parameters.AddWithValue("@Rate", txtAmount.Text)
                cmd.Parameters.AddWithValue("@TransactionDate", lblDate.Text)
                cmd.Parameters.AddWithValue("@TimeIn", txtTimeIn.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Welcome Customer No:" + cmbMembership.Text)
                ' Clearing txtServiceRate raises its TextChanged handler, which disables btnIN
                ' again until a new service is chosen.
                cmbCategory.Text = ""
                cmbProduct.Text = ""
                cmbMembership.Text = ""
                txtLastName.Text = ""
                txtFirstName.Text = ""
                txtMI.Text = ""
                ComboBox1.Text = ""
                txtServiceRate.Text = ""
                txtTransaction.Text = ""
                cmbCategory.Enabled = False
                cmbMembership.Enabled = False
                ComboBox1.Enabled = False
                txtLastName.Enabled = False
                txtFirstName.Enabled = False
                txtMI.Enabled = False
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            conn.Close()



            ' The grid refresh runs even when the insert failed, reopening conn after the Close
            ' above.
            Try
                conn.Open()
                cmd = New OleDbCommand("select TransactionID, MembershipID, Services, Rate, TimeIn, TimeOut from tbltransaction where TransactionDate = ? and TimeOut = ''", conn)
                cmd.Parameters.AddWithValue("@TransactionDate", lblDate.Text)
                da = New OleDbDataAdapter(cmd)
                ds.Clear()
                da.Fill(ds, "tbltransaction")
                DataGridView1.DataSource = ds.Tables("tbltransaction")

                conn.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            DataGridView1.Refresh()
            lblRate.Visible = False
            txtRoomRate.Visible = False



        End If


    End Sub

    ''' <summary>
    ''' SetToolTip replaces any text already set for the control, so assigning it on every hover
    ''' keeps one tip per button.
    ''' </summary>
    Private Sub btnOrder_MouseHover(sender As Object, e As System.EventArgs) Handles btnOrder.MouseHover
        ToolTip4.SetToolTip(btnOrder, "Add to Cart")
    End Sub

    Private Sub btnIN_MouseHover(sender As Object, e As System.EventArgs) Handles btnIN.MouseHover
        ToolTip2.SetToolTip(btnIN, "Time In")
    End Sub

    Private Sub btnOUT_MouseHover(sender As Object, e As System.EventArgs) Handles btnOUT.MouseHover
        ToolTip3.SetToolTip(btnOUT, "Time Out")
    End Sub
    Private Sub btnPrint_MouseHover(sender As Object, e As System.EventArgs) Handles btnPrint.MouseHover
        ToolTip5.SetToolTip(btnPrint, "Print")
    End Sub
    Private Sub btnClose_MouseHover(sender As Object, e As System.EventArgs) Handles btnClose.MouseHover
        ToolTip6.SetToolTip(btnClose, "Close")
    End Sub

    Private Sub btnAdd_MouseHover(sender As Object, e As System.EventArgs) Handles btnAdd.MouseHover
        ToolTip1.SetToolTip(btnAdd, "New Customer")
    End Sub

    ''' <summary>
    ''' Starts a new customer entry: unlocks the customer fields, locks product ordering and derives
    ''' the next transaction ID.
    ''' </summary>
    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click

        ListView1.Refresh()
        Dim decimalPlace As Double


        ' txtAmount is seeded with a number because txtServiceRate's TextChanged handler parses it
        ' with CDec when a service is chosen.
        txtAmount.Text = "0.00"

        decimalPlace = CDec(txtAmount.Text)
        txtAmount.Text = Format(decimalPlace, "0.00")
        cmbCategory.Enabled = True
        cmbMembership.Enabled = True
        ComboBox1.Enabled = True
        txtLastName.Enabled = True
        txtFirstName.Enabled = True
        txtMI.Enabled = True
        cmbCategory.Focus()
        txtLastName.Text = ""
        txtFirstName.Text = ""
        txtMI.Text = ""
        cmbCategory.Text = ""
        cmbMembership.Text = ""
        ComboBox1.Text = ""
        cmbProduct.Enabled = False
        cmbItems.Enabled = False
        txtQuantity.Enabled = False
        btnCashOut.Enabled = False
        btnOrder.Enabled = False

        ' Replaces the shared conn with a fresh one before reading.
        conn = New Data.OleDb.OleDbConnection(cn)
        Dim cmd As OleDbCommand
        cmd = New OleDbCommand("Select TransactionID from tblTransaction", conn)
        conn.Open()
        dr = cmd.ExecuteReader
        Dim label As String
        Dim no As Integer

        label = "TR00001"
        no = 0

        ' Same row-count numbering as the walk-in ID: from TR00001, Substring(4) is 001, so two
        ' rows give TR00002 then TR00003. ToString with 000 pads but does not cut, so the
        ' thousandth increment yields TR001000.
        While dr.Read

            no = label.Substring(4, label.Length - 4)
            no = no + 1
            label = label.Substring(0, 4) & no.ToString("000")

            txtTransaction.Text = label

        End While
        dr.Close()
        conn.Close()

        ' With no rows the loop leaves the box as it was; when that is empty the first ID is
        ' TR00001.
        If txtTransaction.Text = "" Then
            txtTransaction.Text = "TR00001"
        End If

        lblRate.Visible = False
        txtRoomRate.Visible = False
        ' Membership stays locked until cmbCategory picks Member, even though it was unlocked
        ' above.
        cmbMembership.Enabled = False

    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Choosing a product category swaps in the txtPrice2 and txtQuantity2 boxes, reloads the item
    ''' list and works out the next line number for the selected transaction.
    ''' </summary>
    Private Sub cmbProduct_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbProduct.SelectedIndexChanged


        txtPrice.Visible = False
        txtQuantity.Visible = False
        txtPrice2.Visible = True
        txtQuantity2.Visible = True

        Me.ProductInfoTableAdapter1.FillBy2(Me.DSPName.ProductInfo, cmbItems.Text)

        conn = New Data.OleDb.OleDbConnection(cn)
        Dim cmd2 As OleDbCommand
        cmd2 = New OleDbCommand("Select ItemNo from tblTransactionProduct where TransactionID = ?", conn)
        cmd2.Parameters.AddWithValue("@TransactionID", txtTransaction.Text)
        conn.Open()
        dr = cmd2.ExecuteReader
        txtItemNo.Text = ""
        While dr.Read
            txtItemNo.Text = dr(0)

        End While

        ' The ItemNo taken is from the last row returned, not the largest. The box is emptied
        ' before reading, so a transaction with no lines yet starts at 1 (Val gives 0 for "").
        txtItemNo.Text = Val(txtItemNo.Text) + 1
        dr.Close()
        conn.Close()


    End Sub

    ''' <summary>
    ''' Reloads the item list each time it opens, passing the product combo's current text to
    ''' FillBy3.
    ''' </summary>
    Private Sub cmbItems_DropDown(sender As Object, e As System.EventArgs) Handles cmbItems.DropDown

        Me.ProductInfoTableAdapter1.FillBy3(Me.DSPName.ProductInfo, cmbProduct.Text)

    End Sub

    ''' <summary>
    ''' Picking an item shows its price with quantity 1 and puts that single line's amount in
    ''' txtAmount, which btnOrder then stores as the line Amount.
    ''' </summary>
    Private Sub cmbItems_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbItems.SelectedIndexChanged


        txtPrice.Visible = True
        txtQuantity.Visible = True
        txtPrice2.Visible = False
        txtQuantity2.Visible = False

        conn = New Data.OleDb.OleDbConnection(cn)
        Try
            conn.Open()
            str = "Select ProductCode, ProductName, ProductPrice, Quantity  from ProductInfo where ProductName = ?"
            cmd = New OleDbCommand(str, conn)
            cmd.Parameters.AddWithValue("@ProductName", Trim(cmbItems.Text))
            dr = cmd.ExecuteReader


            ' If several products share the name, the last price read is kept; with no match
            ' txtPrice keeps its earlier text.
            If dr.HasRows Then
                While dr.Read

                    txtPrice.Text = dr("ProductPrice")

                End While
            Else

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        dr.Close()
        conn.Close()
        Dim price As Double
        price = CDec(txtPrice.Text)
        txtPrice.Text = Format(price, "0.00")

        ' Setting the quantity raises txtQuantity_TextChanged, which computes price times
        ' quantity; the lines below repeat that for quantity 1, so a 12.50 item shows an amount of
        ' 12.00, since 12.5 rounds to even.
        txtQuantity.Text = 1

        Dim totalAmount As Integer
        totalAmount = CDbl(txtPrice.Text) * CDbl(txtQuantity.Text)
        txtAmount.Text = Format(totalAmount, "0.00")

    End Sub

    ''' <summary>
    ''' Adds the chosen item as a product line of the selected transaction, then rebuilds both list
    ''' views and rewrites txtServiceRate and txtAmount so that txtAmount again holds products plus
    ''' service rate.
    ''' </summary>
    Private Sub btnOrder_Click(sender As System.Object, e As System.EventArgs) Handles btnOrder.Click


        ListView1.Enabled = True
        ' txtPrice is emptied at the end of each order and only refilled by choosing an item, so
        ' this blocks repeat orders until a new item is picked.
        If txtPrice.Text = "" Then
            MsgBox("Select Order First!")
        Else


            Try
                ' Uses the shared conn as last set by cmbItems or cmbProduct. The ten values are
                ' positional, in the table's column order; Amount is the line amount from
                ' txtAmount, and Paid and Change take whatever those boxes hold now.
                conn.Open()
                str = "Insert into tblTransactionProduct values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                cmd = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@TransactionID", txtTransaction.Text)
                cmd.Parameters.AddWithValue("@ServiceRate", txtServiceRate.Text)
                cmd.Parameters.AddWithValue("@ItemNo", txtItemNo.Text)
                cmd.Parameters.AddWithValue("@Category", cmbProduct.Text)
                cmd.Parameters.AddWithValue("@ProductName", cmbItems.Text)
                cmd.Parameters.AddWithValue("@ProductPrice", txtPrice.Text)
                cmd.Parameters.AddWithValue("@Quantity", txtQuantity.Text)
                cmd.Parameters.AddWithValue("@Amount", txtAmount.Text)
                cmd.Parameters.AddWithValue("@Paid", txtPaid.Text)
                cmd.Parameters.AddWithValue("@Change", txtChange.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Order In Queue!")
            Catch ex As Exception
                MsgBox(ex.Message)
                conn.Close()
                ' Leaving here skips the list rebuild, so the screen keeps the state from before
                ' the failed insert.
                Exit Sub
            End Try
            dr.Close()
            conn.Close()

            Dim connection As OleDbConnection
            Dim command As OleDbCommand
            Dim dataadapter As OleDbDataAdapter
            Dim sql As String

            connection = New OleDbConnection(cn)
            connection.Open()

            sql = "Select ItemNo, ServiceRate  from tblTransactionProduct where TransactionID = ?"
            command = New OleDbCommand(sql, connection)
            command.Parameters.AddWithValue("@TransactionID", txtTransaction.Text)
            dataadapter = New OleDbDataAdapter(command)
            Dim ds As DataSet
            Dim dt As DataTable
            Dim i As Integer
            ds = New DataSet()
            dataadapter.Fill(ds, "tblTransactionProduct")
            ListView2.Clear()
            dt = ds.Tables("tblTransactionProduct")

            ' i stays 0, so only the transaction's first product row is loaded, and its
            ' ServiceRate becomes the rate below. A failed insert has left the handler above, so
            ' the row is there.
            ListView2.Items.Add(dt.Rows(i).ItemArray(0))
            ListView2.Items(i).SubItems.Add(dt.Rows(i).ItemArray(1))

            connection.Close()
            ListView2.Columns.Add("Item", 50, HorizontalAlignment.Left)
            ListView2.Columns.Add("Rate", 210, HorizontalAlignment.Left)

            ' or View.List display ui (column heaher will not show)
            ListView2.View = View.Details
            ' if you don't want any gridlines, then False in below
            ListView2.GridLines = True

            Dim rateTotal As Double
            Dim item2 As ListViewItem
            rateTotal = 0.0

            For Each item2 In ListView2.Items
                rateTotal += item2.SubItems(1).Text
            Next

            Dim roundedRate As Integer
            roundedRate = CDec(txtServiceRate.Text)
            roundedRate = Convert.ToInt32(CDec(rateTotal))
            txtServiceRate.Text = Format(roundedRate, "0.00")


            rateTotal = CDbl(Format(roundedRate, "0.00"))
            ' Writing the rate back raises txtServiceRate_TextChanged, which reformats it to two
            ' decimals and resets txtAmount to the rate before the product total is added below.
            txtServiceRate.Text = rateTotal.ToString



            connection.Open()
            ' From here the steps match the grid-row handler: reload all lines, sum Amount, round
            ' half to even, then add the service rate.
            sql = "Select  ItemNo, ProductName, ProductPrice, Quantity, Amount  from tblTransactionProduct where TransactionID = ?"
            command = New OleDbCommand(sql, connection)
            command.Parameters.AddWithValue("@TransactionID", txtTransaction.Text)
            dataadapter = New OleDbDataAdapter(command)
            ds = New DataSet()
            dataadapter.Fill(ds, "tblTransactionProduct")
            ListView1.Clear()
            dt = ds.Tables("tblTransactionProduct")

            For j = 0 To dt.Rows.Count - 1

                ListView1.Items.Add(dt.Rows(j).ItemArray(0))
                ListView1.Items(j).SubItems.Add(dt.Rows(j).ItemArray(1))
                ListView1.Items(j).SubItems.Add(dt.Rows(j).ItemArray(2))
                ListView1.Items(j).SubItems.Add(dt.Rows(j).ItemArray(3))
                ListView1.Items(j).SubItems.Add(dt.Rows(j).ItemArray(4))

            Next

            connection.Close()
            ListView1.Columns.Add("Item", 50, HorizontalAlignment.Left)
            ListView1.Columns.Add("Description", 210, HorizontalAlignment.Left)
            ListView1.Columns.Add("Price", 80, HorizontalAlignment.Left)
            ListView1.Columns.Add("Quantity", 80, HorizontalAlignment.Left)
            ListView1.Columns.Add("Amount", 100, HorizontalAlignment.Left)

            ' or View.List display ui (column heaher will not show)
            ListView1.View = View.Details
            ' if you don't want any gridlines, then False in below
            ListView1.GridLines = True

            Dim amount As Double
            Dim item1 As ListViewItem

            amount = 0.0

            For Each item1 In ListView1.Items
                amount += item1.SubItems(4).Text
            Next

            Dim roundedAmount As Integer
            roundedAmount = CDec(txtAmount.Text)
            roundedAmount = Convert.ToInt32(CDec(amount))
            txtAmount.Text = Format(roundedAmount, "0.00")

            amount = CDbl(Format(roundedAmount, "0.00"))
            txtAmount.Text = amount.ToString

            Dim serviceRate As Integer
            Dim productAmount As Integer
            Dim totalAmount As Integer

            serviceRate = CInt(txtServiceRate.Text)
            productAmount = CInt(txtAmount.Text)
            totalAmount = productAmount + serviceRate

            txtAmount.Text = totalAmount

            totalAmount = CDec(txtAmount.Text)
            txtAmount.Text = Format(totalAmount, "0.00")

        End If


        ' Resets the product picks; emptying txtPrice re-arms the check at the top.
        cmbProduct.Focus()
        cmbProduct.Text = ""
        cmbItems.Text = ""
        txtPrice.Text = ""
        txtPrice.Visible = False
        txtQuantity.Visible = False
        txtPrice2.Visible = True
        txtQuantity2.Visible = True

    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' An empty price or quantity counts as 0, as while the quantity is retyped. The product is
    ''' rounded half to even, so 12.50 × 3 = 37.5 gives 38.00.
    ''' </summary>
    Private Sub txtQuantity_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtQuantity.TextChanged

        Dim amount As Integer
        amount = Val(txtPrice.Text) * Val(txtQuantity.Text)
        txtAmount.Text = Format(amount, "0.00")

        Dim totalAmount As Double
        totalAmount = CDec(txtAmount.Text)
        txtAmount.Text = Format(totalAmount, "0.00")

    End Sub

    Private Sub txtQuantity_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtQuantity.KeyPress
        ' Only digits and backspace pass; every other key is blanked. Pasted text does
        ' not go through KeyPress.
        If InStr("0123456789" & vbBack, e.KeyChar) = 0 Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same digit filter as txtQuantity, so the room-rental hours are whole numbers.
    ''' </summary>
    Private Sub txtRoomRate_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtRoomRate.KeyPress
        If InStr("0123456789" & vbBack, e.KeyChar) = 0 Then
            e.KeyChar = ""
        End If

    End Sub

    ''' <summary>
    ''' Same digit filter, so the paid amount is typed in whole units.
    ''' </summary>
    Private Sub txtPaid_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtPaid.KeyPress
        If InStr("0123456789" & vbBack, e.KeyChar) = 0 Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the room-rental charge whenever the hours change; rate text such as 150.00
    ''' converts to 150 when assigned to the Integer.
    ''' </summary>
    Private Sub txtRoomRate_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtRoomRate.TextChanged

        Dim rate As Integer
        Dim hour As Integer
        rate = txtServiceRate.Text
        hour = Val(txtRoomRate.Text)

        ' Hours times rate: 3 hours at 150.00 gives 450.00. An empty hours box counts as 0 hours.
        txtAmount.Text = hour * rate

        Dim amount As Integer
        amount = CDec(txtAmount.Text)
        txtAmount.Text = Format(amount, "0.00")

    End Sub


    ''' <summary>
    ''' Works out the change when focus leaves the paid box. Both values become Integers, so paying
    ''' 500 against 208.00 gives 292.00, and paying 100 gives -108.00.
    ''' </summary>
    Private Sub txtPaid_Leave(sender As Object, e As System.EventArgs) Handles txtPaid.Leave


        Dim amount As Integer
        Dim paidAmount As Integer
        Dim changeAmount As Integer

        amount = txtAmount.Text
        paidAmount = Val(txtPaid.Text)
        changeAmount = paidAmount - amount

        txtChange.Text = changeAmount

        Dim changeValue As Integer
        changeValue = CDec(txtChange.Text)
        txtChange.Text = Format(changeValue, "0.00")


    End Sub

    Private Sub txtAmount_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtAmount.TextChanged

    End Sub

    Private Sub txtPrice_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtPrice.TextChanged

    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        frmPOSReport.Show()
    End Sub

    ''' <summary>
    ''' Looks up the chosen service's price for the customer type: Member passes the category text
    ''' as MCategory, and every other category uses Walk-In. Rounding to Integer means a 149.50
    ''' price shows as 150.00.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        If cmbCategory.Text = "Member" Then
            conn = New Data.OleDb.OleDbConnection(cn)
            Try
                conn.Open()
                str = "Select  Category, Price  from tblServices where Category = ? and MCategory = ?"
                cmd = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@Category", ComboBox1.Text)
                cmd.Parameters.AddWithValue("@MCategory", cmbCategory.Text)
                dr = cmd.ExecuteReader


                If dr.HasRows Then
                    Dim servicePrice As Integer
                    While dr.Read

                        ' With several matching rows the last one wins; each write passes through
                        ' txtServiceRate's TextChanged handler, which updates txtAmount and btnIN.
                        txtServiceRate.Text = dr("Price")

                        servicePrice = CDec(txtServiceRate.Text)
                        txtServiceRate.Text = Format(servicePrice, "0.00")

                    End While


                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            dr.Close()
            conn.Close()

        Else
            conn = New Data.OleDb.OleDbConnection(cn)
            Try
                conn.Open()
                str = "Select  Category, Price  from tblServices where Category = ? and MCategory = 'Walk-In'"
                cmd = New OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("@Category", ComboBox1.Text)
                dr = cmd.ExecuteReader


                If dr.HasRows Then
                    Dim servicePrice As Integer
                    While dr.Read

                        txtServiceRate.Text = dr("Price")

                        servicePrice = CDec(txtServiceRate.Text)
                        txtServiceRate.Text = Format(servicePrice, "0.00")

                    End While

                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            dr.Close()
            conn.Close()

        End If

        ' Only the exact text ROOM RENTAL reveals the hours box, whose handler multiplies the rate
        ' into txtAmount.
        If ComboBox1.Text = "ROOM RENTAL" Then
            lblRate.Visible = True
            txtRoomRate.Visible = True
        Else
            lblRate.Visible = False
            txtRoomRate.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Drives btnIN: an empty rate locks check-in, and any other value unlocks it and becomes the
    ''' starting txtAmount.
    ''' </summary>
    Private Sub txtServiceRate_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtServiceRate.TextChanged

        If txtServiceRate.Text = "" Then
            btnIN.Enabled = False

        Else
            btnIN.Enabled = True

            Dim rate As Integer
            rate = CDec(txtAmount.Text)
            rate = CDec(txtServiceRate.Text)
            ' Reformatting sets the box's text again and raises this handler once more; the second
            ' pass produces the same text, so it stops there. For 150, the first pass writes
            ' 150.00 and the second leaves it.
            txtServiceRate.Text = Format(rate, "0.00")
            txtAmount.Text = Format(rate, "0.00")
            txtAmount.Text = txtServiceRate.Text

        End If

    End Sub

    Private Sub txtItemNo_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtItemNo.TextChanged

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub txtQuantity2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtQuantity2.TextChanged

    End Sub
End Class
