''' <summary>
''' Maintains customer records in the CustomerInfo table through a grid and a set of input fields,
''' moving the form between browsing, adding and editing by enabling and disabling controls. Load,
''' Save, Update and Delete each build a new connection from cn into the shared conn field and,
''' after their database work, refill ds and rebind DataGridView1. Adding a customer takes Add,
''' which picks the next customer number and unlocks the fields, then Save, which validates,
''' inserts, and for the Member category also writes a tblMembership row. Editing takes a grid
''' click, which copies the row into the fields, then Edit, then Update. Delete acts on whatever
''' customer number the fields hold.
''' </summary>
Public Class frmAdminCustomer
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the form in browsing mode: the inputs and the Save, Edit and Update buttons stay
    ''' locked until Add or a grid click unlocks them.
    ''' </summary>
    Private Sub frmAdminCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblDate.Text = Now.ToShortDateString
        ' Two characters cap a typed age at 99; the age KeyPress handler keeps letters out, but
        ' other symbols still get in.
        txtAge.MaxLength = 2

        btnSave1.Enabled = False
        btnEdit.Enabled = False
        btnUpdate.Enabled = False
        txtCustomerNo.Enabled = False
        txtLastName.Enabled = False
        txtFirstName.Enabled = False
        txtLastName.Enabled = False
        txtMiddleName.Enabled = False
        txtAge.Enabled = False
        txtAddress.Enabled = False
        txtContactNo.Enabled = False
        cmbGender.Enabled = False
        cmbCategory.Enabled = False
        DateTimePicker1.Enabled = False
        txtExpiration.Enabled = False

        ' cn is the connection string; conn, cmd, da and ds are fields the other data handlers
        ' also reassign, so each handler replaces conn before opening it.
        conn = New OleDb.OleDbConnection(cn)
        Try
            conn.Open()
            cmd = New OleDb.OleDbCommand("select * from CustomerInfo", conn)
            da = New OleDb.OleDbDataAdapter(cmd)
            ' Fill adds rows into an existing table, so the dataset is emptied first to keep rows
            ' from appearing twice after a reload.
            ds.Clear()
            da.Fill(ds, "CustomerInfo")
            DataGridView1.DataSource = ds.Tables("CustomerInfo")
            DataGridView1.Refresh()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Close sits outside the Try so the connection is closed whether or not the query failed.
        conn.Close()

    End Sub
    Private Sub btnAdd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd1.Click

        ' txtCustomerNo is not blanked here; the loop below overwrites it whenever the table has a
        ' row.
        txtLastName.Focus()
        txtLastName.Text = ""
        txtFirstName.Text = ""
        txtMiddleName.Text = ""
        txtAge.Text = ""
        txtAddress.Text = ""
        txtAge.Text = ""
        txtContactNo.Text = ""
        cmbGender.Text = ""
        cmbCategory.Text = ""
        ' A grid click puts the row's join date here; a new customer joins today.
        lblDate.Text = Now.ToShortDateString

        conn = New OleDb.OleDbConnection(cn)
        ' This local cmd hides the shared field, so this query leaves the shared command
        ' untouched.
        Dim cmd As New OleDb.OleDbCommand("Select CustomerNo from CustomerInfo", conn)
        conn.Open()
        dr = cmd.ExecuteReader
        Dim Number As String
        Dim NextNum As Integer
        ' The new number is one past the highest number stored: with "CUST00001" and "CUST00007"
        ' the next is "CUST00008".
        While dr.Read
            ' Mid is 1-based, so position 5 is the same cut as Substring(4): the four-character
            ' prefix is dropped and Val reads the digits, "CUST00007" giving 7. NextNum starts at
            ' 0, so the first row with a numeric tail always passes.
            If Val(Mid(dr(0), 5)) >= NextNum Then
                Number = dr(0)
                ' Assigning the digit string to an Integer relies on implicit conversion; the new
                ' number keeps the prefix of the row just read rather than a fixed one.
                NextNum = Number.Substring(4, Number.Length - 4)
                NextNum = NextNum + 1
                ' The format pads to five digits, so 8 becomes "00008"; a number of 100000 or more
                ' is written with all its digits.
                txtCustomerNo.Text = Number.Substring(0, 4) & NextNum.ToString("00000")
            End If
        End While
        dr.Close()
        conn.Close()
        ' An empty table leaves the box as it was; when that is also empty, numbering starts at
        ' CUST00001.
        If txtCustomerNo.Text = "" Then txtCustomerNo.Text = "CUST00001"

        ' txtCustomerNo stays disabled so the generated number cannot be typed over.
        btnSave1.Enabled = True
        txtLastName.Enabled = True
        txtFirstName.Enabled = True
        txtMiddleName.Enabled = True
        txtAge.Enabled = True
        txtAddress.Enabled = True
        txtContactNo.Enabled = True
        cmbGender.Enabled = True
        cmbCategory.Enabled = True
        txtExpiration.Enabled = True
        DateTimePicker1.Enabled = True
        btnSave1.Enabled = True
    End Sub

    Private Sub btnSave1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave1.Click


        ' Checks run top to bottom and stop at the first empty field, focusing it; nothing is
        ' written until every check passes. Category and expiration are not checked, so either can
        ' be saved blank.
        If txtLastName.Text = "" Then
            MsgBox("Please enter Last Name")
            txtLastName.Focus()
        ElseIf txtFirstName.Text = "" Then
            MsgBox("Please enter First Name")
            txtFirstName.Focus()
        ElseIf txtMiddleName.Text = "" Then
            MsgBox("Please enter Middle Name")
            txtMiddleName.Focus()
        ElseIf txtAddress.Text = "" Then
            MsgBox("Please enter  Address")
            txtAddress.Focus()
        ElseIf txtAge.Text = "" Then
            MsgBox("Please enter  Age")
            txtAge.Focus()
        ElseIf DateTimePicker1.Text = "" Then
            MsgBox("Please enter  Birthday")
            DateTimePicker1.Focus()
        ElseIf cmbGender.Text = "" Then
            MsgBox("Please enter  Gender")
            cmbGender.Focus()
        ElseIf txtContactNo.Text = "" Then
            MsgBox("Please enter your Contact Number")
            txtContactNo.Focus()

        Else
            conn = New OleDb.OleDbConnection(cn)
            Try
                conn.Open()

                ' OleDb binds ? placeholders by position, not by name, so the twelve values must
                ' follow the table's column order: number, category, last, first and middle name,
                ' address, birthday, age, gender, contact, join date, expiration, the order the
                ' grid click reads back by column index.
                str = "Insert into CustomerInfo values (?,?,?,?,?,?,?,?,?,?,?,?)"
                cmd = New OleDb.OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", txtCustomerNo.Text)
                cmd.Parameters.AddWithValue("?", cmbCategory.Text)
                cmd.Parameters.AddWithValue("?", txtLastName.Text)
                cmd.Parameters.AddWithValue("?", txtFirstName.Text)
                cmd.Parameters.AddWithValue("?", txtMiddleName.Text)
                cmd.Parameters.AddWithValue("?", txtAddress.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                cmd.Parameters.AddWithValue("?", txtAge.Text)
                cmd.Parameters.AddWithValue("?", cmbGender.Text)
                cmd.Parameters.AddWithValue("?", txtContactNo.Text)
                cmd.Parameters.AddWithValue("?", lblDate.Text)
                cmd.Parameters.AddWithValue("?", txtExpiration.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Record Saved Successfully!")

                'General Membership
                Dim LastInitial As String
                Dim FirstLetters As String
                Dim Month As String = ""
                Dim Month1 As String = ""
                Dim Day As String = ""
                Dim today As DateTime
                ' Only the exact text "Member" gets a membership row; CustomerInfo keeps "Member"
                ' as the category because that insert has already run.
                If cmbCategory.Text = "Member" Then


                    today = DateTime.Now

                    ' These cuts assume the short date starts with the month, as M/d/yyyy does.
                    ' For "1/19/2012", Month is "1", Month1 is "1/" and Day is "19". For
                    ' "11/5/2012", Month1 is "11" and Day is "05": the day gets two digits.
                    Month = lblDate.Text.Substring(0, 1)
                    ' Month1 is "10", "11" or "12" only for two-digit months; a one-digit month
                    ' gives something like "1/" and takes the padded branch.
                    Month1 = lblDate.Text.Substring(0, 2)
                    Day = lblDate.Text.Split("/")(1).PadLeft(2, "0")
                    ' A one-letter first name gives its one letter.
                    LastInitial = txtLastName.Text.Substring(0, 1)
                    FirstLetters = Mid(txtFirstName.Text, 1, 2)

                    Dim MemberCode As String
                    ' The code is two first-name letters, the last initial, a two-digit month, a
                    ' two-digit day and the year: first name "Abc", last name "Xyz" on "1/19/2012"
                    ' gives "Ab"+"X"+"0"+"1"+"19"+"2012" = "AbX01192012", and on "11/5/2012" gives
                    ' "AbX11052012".
                    If Month1 <> "10" And Month1 <> "11" And Month1 <> "12" Then

                        ' Month and day come from lblDate's text, while the year comes from the
                        ' clock.
                        MemberCode = FirstLetters & LastInitial & "0" & Month & Day & today.Year


                    Else
                        MemberCode = FirstLetters & LastInitial & Month1 & Day & today.Year

                    End If

                    ' The code reaches the insert through cmbCategory, which is cleared once the
                    ' save finishes.
                    cmbCategory.Text = MemberCode

                    ' Runs on the connection still open from the first insert; CustomerID receives
                    ' the customer number, which Delete later matches to remove this row.
                    str2 = "Insert into tblMembership values (?,?,?,?)"
                    cmd2 = New OleDb.OleDbCommand(str2, conn)
                    cmd2.Parameters.AddWithValue("?", txtCustomerNo.Text)
                    cmd2.Parameters.AddWithValue("?", cmbCategory.Text)
                    cmd2.Parameters.AddWithValue("?", lblDate.Text)
                    cmd2.Parameters.AddWithValue("?", txtExpiration.Text)
                    cmd2.ExecuteNonQuery()
                    'End general membership
                End If

                ' Reached only when the inserts succeed; an exception jumps to the Catch and
                ' leaves the fields as typed so they can be corrected and saved again.
                txtLastName.Focus()
                txtCustomerNo.Text = ""
                txtLastName.Text = ""
                txtFirstName.Text = ""
                txtMiddleName.Text = ""
                txtAge.Text = ""
                txtAddress.Text = ""
                txtAge.Text = ""
                txtContactNo.Text = ""
                cmbGender.Text = ""
                cmbCategory.Text = ""
                txtExpiration.Text = ""
                txtCustomerNo.Enabled = False
                txtLastName.Enabled = False
                txtFirstName.Enabled = False
                txtMiddleName.Enabled = False
                txtAge.Enabled = False
                txtAddress.Enabled = False
                txtContactNo.Enabled = False
                cmbGender.Enabled = False
                cmbCategory.Enabled = False
                txtExpiration.Enabled = False
                DateTimePicker1.Enabled = False
                btnUpdate.Enabled = False
                btnSave1.Enabled = False
                btnEdit.Enabled = True

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            DataGridView1.Visible = True

            ' The grid is reloaded whether or not the insert failed, using the connection opened
            ' above.
            Try
                cmd = New OleDb.OleDbCommand("select * from CustomerInfo", conn)
                da = New OleDb.OleDbDataAdapter(cmd)
                ds.Clear()
                da.Fill(ds, "CustomerInfo")
                DataGridView1.DataSource = ds.Tables("CustomerInfo")
                DataGridView1.Refresh()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            conn.Close()


        End If

    End Sub

    Private Sub txtLastName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLastName.KeyPress
        ' Setting Handled drops the key, so digits never reach the last name; letters, spaces and
        ' punctuation still pass.
        If Char.IsNumber(e.KeyChar) Then
            e.Handled = True

        End If
    End Sub

    Private Sub cmbGender_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbGender.KeyPress
        ' Blocks digits typed into the gender box; choosing from the list is unaffected.
        If Char.IsNumber(e.KeyChar) Then
            e.Handled = True

        End If
    End Sub

    Private Sub txtAge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAge.KeyPress
        ' Only letters are dropped, so digits, Backspace and punctuation still reach the age.
        If Char.IsLetter(e.KeyChar) Then
            e.Handled = True

        End If
    End Sub

    Private Sub txtContactNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtContactNo.KeyPress
        ' Only letters are dropped, so digits and symbols such as dashes or a plus sign still
        ' reach the contact number.
        If Char.IsLetter(e.KeyChar) Then
            e.Handled = True

        End If
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub cmbCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCategory.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Unlocks every field except txtCustomerNo, the key Update matches on; Add, Save and Delete
    ''' are locked so Update is the only way to commit.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        btnUpdate.Enabled = True
        btnAdd1.Enabled = False
        btnSave1.Enabled = False
        btnDelete.Enabled = False
        txtLastName.Enabled = True
        txtFirstName.Enabled = True
        txtMiddleName.Enabled = True
        txtAge.Enabled = True
        txtAddress.Enabled = True
        txtContactNo.Enabled = True
        cmbGender.Enabled = True
        cmbCategory.Enabled = True
        txtExpiration.Enabled = True
        DateTimePicker1.Enabled = True
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click


        conn = New OleDb.OleDbConnection(cn)
        Try
            conn.Open()
            ' Positional again: the eleven set values come first and CustomerNo last for the where
            ' clause. DateJoin comes from lblDate, which the grid click set from the row, so the
            ' join date is written back unchanged.
            str = "Update CustomerInfo set Category = ?, LastName = ?, FirstName = ?, MiddleName = ?, Address = ?, Birthday = ?, Age = ?, Gender = ?, ContactNo = ?, DateJoin = ?, ExpirationDate = ? where CustomerNo = ?"
            cmd = New OleDb.OleDbCommand(str, conn)
            cmd.Parameters.AddWithValue("?", cmbCategory.Text)
            cmd.Parameters.AddWithValue("?", txtLastName.Text)
            cmd.Parameters.AddWithValue("?", txtFirstName.Text)
            cmd.Parameters.AddWithValue("?", txtMiddleName.Text)
            cmd.Parameters.AddWithValue("?", txtAddress.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
            cmd.Parameters.AddWithValue("?", txtAge.Text)
            cmd.Parameters.AddWithValue("?", cmbGender.Text)
            cmd.Parameters.AddWithValue("?", txtContactNo.Text)
            cmd.Parameters.AddWithValue("?", lblDate.Text)
            cmd.Parameters.AddWithValue("?", txtExpiration.Text)
            cmd.Parameters.AddWithValue("?", txtCustomerNo.Text)
            cmd.ExecuteNonQuery()
            MsgBox("Record Updated Successfully!")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The reload and the return to browsing run even if the update failed, but only when the
        ' reload itself succeeds.
        Try
            cmd = New OleDb.OleDbCommand("select * from CustomerInfo", conn)
            da = New OleDb.OleDbDataAdapter(cmd)
            ds.Clear()
            da.Fill(ds, "CustomerInfo")
            DataGridView1.DataSource = ds.Tables("CustomerInfo")
            btnUpdate.Enabled = False
            btnSave1.Enabled = False
            btnAdd1.Enabled = True
            txtCustomerNo.Enabled = False
            txtLastName.Enabled = False
            txtFirstName.Enabled = False
            txtMiddleName.Enabled = False
            txtAge.Enabled = False
            txtAddress.Enabled = False
            txtContactNo.Enabled = False
            cmbGender.Enabled = False
            cmbCategory.Enabled = False
            txtExpiration.Enabled = False
            DateTimePicker1.Enabled = False
            btnDelete.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        conn.Close()
        DataGridView1.Refresh()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim response As Integer

        ' MsgBox returns a MsgBoxResult compared against vbYes; any other answer leaves the record
        ' alone.
        response = MsgBox("Are you sure you want to delete the record?", MsgBoxStyle.YesNo, "Iron Peak Fitness")
        If response = vbYes Then
            ' Captured before the fields are cleared below, so the membership delete still has the
            ' number.
            Dim custNo As String = txtCustomerNo.Text
            conn = New OleDb.OleDbConnection(cn)
            Try
                conn.Open()
                str = "Delete from CustomerInfo where CustomerNo = ?"
                cmd = New OleDb.OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", custNo)
                cmd.ExecuteNonQuery()
                MsgBox("Record Deleted!")
                txtCustomerNo.Text = ""
                txtLastName.Text = ""
                txtFirstName.Text = ""
                txtMiddleName.Text = ""
                txtAddress.Text = ""
                txtAge.Text = ""
                cmbGender.Text = ""
                cmbCategory.Text = ""
                txtContactNo.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                ' Reopens only when the first Try failed before its Open succeeded, so the
                ' membership delete gets its own attempt.
                If conn.State <> ConnectionState.Open Then conn.Open()
                ' A customer outside the Member category has no tblMembership row, and the delete
                ' then affects no rows.
                str = "Delete from tblMembership where CustomerID = ?"
                cmd = New OleDb.OleDbCommand(str, conn)
                cmd.Parameters.AddWithValue("?", custNo)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
            Try

                ' Reloads from the same connection so the removed row leaves the grid.
                cmd = New OleDb.OleDbCommand("select * from CustomerInfo", conn)
                da = New OleDb.OleDbDataAdapter(cmd)
                ds.Clear()
                da.Fill(ds, "CustomerInfo")


                DataGridView1.DataSource = ds.Tables("CustomerInfo")
                conn.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            DataGridView1.Refresh()

        Else
            Exit Sub
        End If

    End Sub

    Private Sub DataGridView1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseUp
        Dim row As Integer

        ' CurrentRow is Nothing when the grid has no rows, so a click then does nothing.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        row = DataGridView1.CurrentRow.Index
        ' Columns are read by index in the table's order, the same order Save inserts; each Value
        ' is assigned to Text through implicit conversion, and setting DateTimePicker1.Text parses
        ' the stored birthday string.
        txtCustomerNo.Text = DataGridView1.Item(0, row).Value
        cmbCategory.Text = DataGridView1.Item(1, row).Value
        txtLastName.Text = DataGridView1.Item(2, row).Value
        txtFirstName.Text = DataGridView1.Item(3, row).Value
        txtMiddleName.Text = DataGridView1.Item(4, row).Value
        txtAddress.Text = DataGridView1.Item(5, row).Value
        DateTimePicker1.Text = DataGridView1.Item(6, row).Value
        txtAge.Text = DataGridView1.Item(7, row).Value
        cmbGender.Text = DataGridView1.Item(8, row).Value
        txtContactNo.Text = DataGridView1.Item(9, row).Value
        ' lblDate takes the row's join date here, which Update writes back as DateJoin.
        lblDate.Text = DataGridView1.Item(10, row).Value
        txtExpiration.Text = DataGridView1.Item(11, row).Value
        ' Only Edit is enabled; Delete keeps whatever state the last handler left it in.
        btnEdit.Enabled = True


    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
