''' <summary>
''' Sets whether there is a special sale and its percentage, kept in cDiscountDetails.
''' </summary>
Public Class SetSale

    Private Sub SetSale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        chkSpecial.Checked = cDiscountDetails.bHasSpecial
        txtSpecialPercent.Text = cDiscountDetails.iSpecialDiscount
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If chkSpecial.Checked And Not IsNumeric(txtSpecialPercent.Text) Then
            ' The dialog stays open so the entry can be corrected.
            MsgBox("Please enter numbers only")
        Else
            cDiscountDetails.bHasSpecial = chkSpecial.Checked
            If chkSpecial.Checked Then cDiscountDetails.iSpecialDiscount = CInt(txtSpecialPercent.Text)
            Me.DialogResult = DialogResult.OK
        End If
    End Sub
End Class
