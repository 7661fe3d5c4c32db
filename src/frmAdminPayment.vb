''' <summary>
''' Sets up a product entry form where only the category box starts editable, and filters keystrokes
''' so the price box takes digits with at most one decimal point while the quantity box takes whole
''' digits only.
''' </summary>
Public Class frmAdminPayment
   
    Private Sub frmAdminPayment_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtProductNo.Enabled = False
        ' Category is the one box left enabled at load, so the other boxes can only be filled from
        ' code until they are enabled again.
        txtProductCategory.Enabled = True
        txtProductName.Enabled = False
        txtProductQuantity.Enabled = False
        txtPrice.Enabled = False
    End Sub
    
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSave1_Click(sender As System.Object, e As System.EventArgs) Handles btnSave1.Click
        

    End Sub

    Private Sub btnAdd1_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd1.Click
      
    End Sub

    Private Sub txtPrice_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtPrice.TextChanged

    End Sub

    Private Sub txtPrice_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ' Backspace stays allowed so editing still works. InStr returns 0 for any other key, and
        ' setting KeyChar to vbNullChar swallows the keystroke.
        If InStr("0123456789." & vbBack, e.KeyChar) = 0 Then
            e.KeyChar = vbNullChar
        ElseIf e.KeyChar = "." Then
            ' A second point is refused: with "12.5" already typed, InStr finds "." at position 3,
            ' so the new "." is swallowed.
            If InStr(txtPrice.Text, ".") > 0 Then e.KeyChar = vbNullChar
        End If
    End Sub

    Private Sub txtProductQuantity_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtProductQuantity.TextChanged

    End Sub

    Private Sub txtProductQuantity_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtProductQuantity.KeyPress
        ' Same filter as price without the point, so quantities stay whole numbers: "3" passes,
        ' while "." or "-" is swallowed.
        If InStr("0123456789" & vbBack, e.KeyChar) = 0 Then e.KeyChar = vbNullChar
    End Sub
End Class
