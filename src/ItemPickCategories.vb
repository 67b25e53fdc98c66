Public Class ItemPickCategories
    Dim sCat As String

    Dim rs As DialogResult

    Private Sub PlumbingChange_Click(sender As Object, e As EventArgs) Handles PlumbingChange.Click
        ' Change plumbing discount

        Dim dcCh As New CategoryChange
        dcCh.Activate()
        ' ShowDialog blocks until CategoryChange closes, so iCatChange is read only after the
        ' dialog has finished with it.
        rs = dcCh.ShowDialog() 'show change voucher form

        ' Any result other than OK leaves both the label and cDiscountDetails as they were.
        If rs = DialogResult.OK Then 'if change accepted, change label
            PlumbingDiscount.Text = iCatChange & "%"
            cDiscountDetails.iPlumbingDiscount = iCatChange
        End If

        'set the cat before calling entering item info form
        sCat = "Plumbing"
    End Sub

    Private Sub LightingChange_Click(sender As Object, e As EventArgs) Handles LightingChange.Click
        ' Change lighting discount

        Dim dcCh As New CategoryChange
        dcCh.Activate()
        rs = dcCh.ShowDialog() 'show change voucher form

        If rs = DialogResult.OK Then 'if change accepted, change label
            LightingDiscount.Text = iCatChange & "%"
            cDiscountDetails.iLightingDiscount = iCatChange
        End If

        'set the cat before calling entering item info form
        sCat = "Lightning"

    End Sub

    Private Sub CarpentryChange_Click(sender As Object, e As EventArgs) Handles CarpentryChange.Click
        ' Change carpentry discount

        Dim dcCh As New CategoryChange
        dcCh.Activate()
        rs = dcCh.ShowDialog() 'show change voucher form

        If rs = DialogResult.OK Then 'if change accepted, change label
            CarpentryDiscount.Text = iCatChange & "%"
            cDiscountDetails.iCarpenteryDiscount = iCatChange
        End If

        'set the cat before calling entering item info form
        sCat = "Carpentry"

    End Sub

    Private Sub Lighting_Click(sender As Object, e As EventArgs) Handles Lighting.Click
        ' Buying Lightning Items

        'open appropriate page
        Dim frm As New LightningItems
        frm.Activate()
        ' Show is modeless, so each click opens another independent item window while this form
        ' stays usable.
        frm.Show()
    End Sub

    Private Sub Carpentry_Click(sender As Object, e As EventArgs) Handles Carpentry.Click
        ' Buying Carpentry items

        'open appropriate page
        Dim frm As New CarpentaryItems
        frm.Activate()
        frm.Show()
    End Sub

    Private Sub Plumbing_Click(sender As Object, e As EventArgs) Handles Plumbing.Click
        ' Buying plumbing items

        'open appropriate page
        Dim frm As New PlumbingItems
        frm.Activate()
        frm.Show()
    End Sub

    Private Sub Back_Click(sender As Object, e As EventArgs) Handles Back.Click
        ' Flag OK and close the form
        bOK = True
        ' bOK is set before closing, so whatever reads it after the form closes sees True only
        ' when Back was used. Closing with OK lets the main page take the order.
        Me.DialogResult = DialogResult.OK
    End Sub
    Private Sub ItemPickCategories_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reset on every load, so closing the window any other way leaves bOK False.
        bOK = False
    End Sub

End Class
