''' <summary>
''' Asks for a department's new discount percentage and hands it on in iCatChange.
''' </summary>
Public Class CategoryChange

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If IsNumeric(txtDiscount.Text) Then
            iCatChange = CInt(txtDiscount.Text)
            Me.DialogResult = DialogResult.OK
        Else
            ' The dialog stays open so the entry can be corrected.
            MsgBox("Please enter numbers only")
        End If
    End Sub
End Class
