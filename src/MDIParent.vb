''' <summary>
''' Hosts the application's main window as an MDI container, with menu items that open the
''' administration, report, payment and about screens as child windows inside its client area. Each
''' open handler creates a fresh form instance, assigns this window as its parent and shows it, so
''' repeated clicks give separate copies. On load, the client area takes the form's own background
''' colour and a date label is filled once. A timer tick refreshes the time label. Function keys
''' open the payment and membership-expiration screens as separate windows. Quitting closes this
''' window and shows the default instance of Form1.
''' </summary>
Public Class MDIParent

    Private m_ChildFormNumber As Integer

    Private Sub CascadeToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        timer.Text = TimeOfDay
    End Sub

    Private Sub MDIParent_Load_1(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An MDI container draws its child area with an MdiClient control in Controls. That
        ' control keeps its own colour, so it is found by type and given the form's BackColor to
        ' match.
        For Each ctl As Control In Me.Controls
            If TypeOf ctl Is MdiClient Then
                ctl.BackColor = Me.BackColor
            End If
        Next

        ' The date is written only once at load, with the full month name, a two-digit day and a
        ' four-digit year. It will not roll over if the window stays open past midnight.
        lblDate2.Text = Format(Now, "MMMM dd, yyyy")
    End Sub

    Private Sub Timer1_Tick_1(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Rewritten on every tick, using the current culture's long time pattern.
        lblTime.Text = DateTime.Now.ToLongTimeString
    End Sub

    Private Sub AddNewCustomerToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles AddNewCustomerToolStripMenuItem.Click
        Dim frmCustomer As New frmAdminCustomer
        ' MdiParent must be set before Show so the form opens inside the client area instead of as
        ' its own top-level window.
        frmCustomer.MdiParent = Me
        frmCustomer.Show()

    End Sub

    Private Sub QuitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitToolStripMenuItem.Click
        Me.Close()
        ' Form1 here is the Visual Basic default instance, so the same Form1 object is shown again
        ' rather than a new one.
        Form1.Show()
    End Sub

    Private Sub AddNewProductToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddNewProductToolStripMenuItem.Click
        Dim frmAdminPro As New frmAdminProduct
        frmAdminPro.MdiParent = Me
        frmAdminPro.Show()
    End Sub

    Private Sub CustomerToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CustomerToolStripMenuItem1.Click
        Dim frmReportCustomer As New CustomerReport
        frmReportCustomer.MdiParent = Me
        frmReportCustomer.Show()
    End Sub

    Private Sub ProductsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductsToolStripMenuItem.Click
        Dim frmReportProduct As New frmProductReport
        frmReportProduct.MdiParent = Me
        frmReportProduct.Show()
    End Sub

    Private Sub CustomerToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim frmCustomer As New frmAdminCustomer
        frmCustomer.MdiParent = Me
        frmCustomer.Show()
    End Sub

    Private Sub ProductToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim frmEditProduct As New frmEditProduct
        frmEditProduct.TopLevel = False
        ' Docking to the left makes this child fill the left edge of the client area instead of
        ' floating at a cascade position.
        frmEditProduct.Dock = DockStyle.Left
        frmEditProduct.MdiParent = Me
        frmEditProduct.Show()
    End Sub

    Private Sub AddNewServicesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddNewServicesToolStripMenuItem.Click
        Dim frmAddService As New frmAddService
        frmAddService.MdiParent = Me
        frmAddService.Show()
    End Sub

    Private Sub PurchaseToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim frmAddPurchase As New frmAdminPayment
        frmAddPurchase.MdiParent = Me
        frmAddPurchase.Show()
    End Sub

    Private Sub ServiceToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim frmPayService As New frmAdminPOS
        frmPayService.MdiParent = Me
        frmPayService.Show()
    End Sub

    Private Sub ProductToolStripMenuItem1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ReturnedProductToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReturnedProductToolStripMenuItem.Click
        Dim frmReturnedProduct As New frmReturnedProduct
        frmReturnedProduct.MdiParent = Me
        frmReturnedProduct.Show()
    End Sub

    Private Sub ChangeBackgroundToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim colorDialog As New ColorDialog()
        Dim result As DialogResult = colorDialog.ShowDialog()

        ' Cancelling keeps the current background. Any other result applies the chosen colour,
        ' which replaces the colour copied from BackColor at load.
        If (result = Windows.Forms.DialogResult.Cancel) Then
            Exit Sub
        End If

        For Each ctl As Control In Me.Controls
            ' The same type test as at load picks out the MDI client area, so only the
            ' child-window background changes and the rest of the form does not.
            If TypeOf ctl Is MdiClient Then
                ctl.BackColor = colorDialog.Color
            End If
        Next

    End Sub

    Private Sub AboutTheGymToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutTheGymToolStripMenuItem.Click
        Dim frmAbout As New Form2
        frmAbout.MdiParent = Me
        frmAbout.Show()
    End Sub

    Private Sub lblDate_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles lblDate.ItemClicked

    End Sub

    Private Sub SplitContainer1_Panel2_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub ServicesToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ServicesToolStripMenuItem1.Click
        Dim frmReport As New frmServiceReport
        frmReport.MdiParent = Me
        frmReport.Show()
    End Sub

    Private Sub AddNewPaymentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddNewPaymentToolStripMenuItem.Click
        ' Opens the same POS form type as the F1 key, but as a child inside the client area.
        Dim frmPayments As New frmAdminPOS
        frmPayments.MdiParent = Me
        frmPayments.Show()
    End Sub

    Private Sub MDIParent_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Forms opened from these key checks get no MdiParent, so they appear as independent
        ' top-level windows. Each press creates another instance.
        If e.KeyCode = Keys.F1 Then
            Dim frmPayments As New frmAdminPOS
            frmPayments.Show()
        End If

        ' This is a separate If rather than ElseIf, but a single KeyCode cannot match both F1 and
        ' F2, so at most one form opens per press.
        If e.KeyCode = Keys.F2 Then
            Dim frmMember As New frmMemberExpiration
            frmMember.Show()

        End If
    End Sub

    Private Sub MenuStrip_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip.ItemClicked

    End Sub

    Private Sub lblDate2_Click(sender As Object, e As EventArgs) Handles lblDate2.Click

    End Sub

    Private Sub UserToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UserToolStripMenuItem.Click
        Dim frmUser As New frmAddUser
        frmUser.MdiParent = Me
        frmUser.Show()
    End Sub
End Class
