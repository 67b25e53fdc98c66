''' <summary>
''' Shows ten lighting rows from cItems.cLight(1) to cItems.cLight(10), each with a name, a unit
''' price and an editable amount, and keeps every row's line total current as the amount box
''' changes. Each amount box's TextChanged handler works out the line total and writes the amount
''' back to the shared cItems record, so edits persist outside this form. Calc adds the ten
''' line-total labels into iSum, and BackToMain hands that sum and the item count to cOrderDetails.
''' The caller learns through bOK whether the form was closed with OK, because only that path sets
''' it to True and writes cOrderDetails.
''' </summary>
Public Class LightningItems
    ''' <summary>
    ''' Grand total from the latest Calc, kept in a field so BackToMain can copy it to
    ''' cOrderDetails.iLightSumBefore.
    ''' </summary>
    Private iSum As Integer
    ''' <summary>
    ''' Running count built by CalcAmount; it is reset to 0 on every call.
    ''' </summary>
    Private iAmount As Integer


    Private Sub LightningItems_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UpdateFields()
        ' Reset on each load, so a close by any route other than OK leaves bOK False.
        bOK = False
    End Sub
    ''' <summary>
    ''' Filling a row sets its price label before its amount box, because setting the box fires its
    ''' TextChanged handler, which reads the price label to work out the line total.
    ''' </summary>
    Private Sub UpdateFields()
        ' The price label is written ahead of the amount box so a refresh after UpdateLightning
        ' totals the row with the new price.
        lName1.Text = cItems.cLight(1).sItem
        lItem1.Text = cItems.cLight(1).iPrice
        txtItem1.Text = cItems.cLight(1).iAmount
        lName2.Text = cItems.cLight(2).sItem
        lItem2.Text = cItems.cLight(2).iPrice
        txtItem2.Text = cItems.cLight(2).iAmount
        lName3.Text = cItems.cLight(3).sItem
        lItem3.Text = cItems.cLight(3).iPrice
        txtItem3.Text = cItems.cLight(3).iAmount
        lName4.Text = cItems.cLight(4).sItem
        lItem4.Text = cItems.cLight(4).iPrice
        txtItem4.Text = cItems.cLight(4).iAmount
        lName5.Text = cItems.cLight(5).sItem
        lItem5.Text = cItems.cLight(5).iPrice
        txtItem5.Text = cItems.cLight(5).iAmount
        lName6.Text = cItems.cLight(6).sItem
        lItem6.Text = cItems.cLight(6).iPrice
        txtItem6.Text = cItems.cLight(6).iAmount
        lName7.Text = cItems.cLight(7).sItem
        lItem7.Text = cItems.cLight(7).iPrice
        txtItem7.Text = cItems.cLight(7).iAmount
        lName8.Text = cItems.cLight(8).sItem
        lItem8.Text = cItems.cLight(8).iPrice
        txtItem8.Text = cItems.cLight(8).iAmount
        lName9.Text = cItems.cLight(9).sItem
        lItem9.Text = cItems.cLight(9).iPrice
        txtItem9.Text = cItems.cLight(9).iAmount
        lName10.Text = cItems.cLight(10).sItem
        lItem10.Text = cItems.cLight(10).iPrice
        txtItem10.Text = cItems.cLight(10).iAmount
    End Sub

    Private Sub txtItem1_TextChanged(sender As Object, e As EventArgs) Handles txtItem1.TextChanged
        ' For example, an amount of "3" and a price of "25" give a total of 75.
        lTotel1.Text = CalcTotal(txtItem1.Text, lItem1.Text)
        ' A non-numeric or empty box shows a total of 0 and stores an amount of 0.
        If IsNumeric(txtItem1.Text) Then cItems.cLight(1).iAmount = txtItem1.Text Else cItems.cLight(1).iAmount = 0
    End Sub

    Private Sub txtItem2_TextChanged(sender As Object, e As EventArgs) Handles txtItem2.TextChanged
        lTotel2.Text = CalcTotal(txtItem2.Text, lItem2.Text)
        If IsNumeric(txtItem2.Text) Then cItems.cLight(2).iAmount = txtItem2.Text Else cItems.cLight(2).iAmount = 0
    End Sub

    Private Sub txtItem3_TextChanged(sender As Object, e As EventArgs) Handles txtItem3.TextChanged
        lTotel3.Text = CalcTotal(txtItem3.Text, lItem3.Text)
        If IsNumeric(txtItem3.Text) Then cItems.cLight(3).iAmount = txtItem3.Text Else cItems.cLight(3).iAmount = 0
    End Sub

    Private Sub txtItem4_TextChanged(sender As Object, e As EventArgs) Handles txtItem4.TextChanged
        lTotel4.Text = CalcTotal(txtItem4.Text, lItem4.Text)
        If IsNumeric(txtItem4.Text) Then cItems.cLight(4).iAmount = txtItem4.Text Else cItems.cLight(4).iAmount = 0
    End Sub

    Private Sub txtItem5_TextChanged(sender As Object, e As EventArgs) Handles txtItem5.TextChanged
        lTotel5.Text = CalcTotal(txtItem5.Text, lItem5.Text)
        If IsNumeric(txtItem5.Text) Then cItems.cLight(5).iAmount = txtItem5.Text Else cItems.cLight(5).iAmount = 0
    End Sub

    Private Sub txtItem6_TextChanged(sender As Object, e As EventArgs) Handles txtItem6.TextChanged
        lTotel6.Text = CalcTotal(txtItem6.Text, lItem6.Text)
        If IsNumeric(txtItem6.Text) Then cItems.cLight(6).iAmount = txtItem6.Text Else cItems.cLight(6).iAmount = 0
    End Sub

    Private Sub txtItem7_TextChanged(sender As Object, e As EventArgs) Handles txtItem7.TextChanged
        lTotel7.Text = CalcTotal(txtItem7.Text, lItem7.Text)
        If IsNumeric(txtItem7.Text) Then cItems.cLight(7).iAmount = txtItem7.Text Else cItems.cLight(7).iAmount = 0
    End Sub

    Private Sub txtItem8_TextChanged(sender As Object, e As EventArgs) Handles txtItem8.TextChanged
        lTotel8.Text = CalcTotal(txtItem8.Text, lItem8.Text)
        If IsNumeric(txtItem8.Text) Then cItems.cLight(8).iAmount = txtItem8.Text Else cItems.cLight(8).iAmount = 0
    End Sub

    Private Sub txtItem9_TextChanged(sender As Object, e As EventArgs) Handles txtItem9.TextChanged
        lTotel9.Text = CalcTotal(txtItem9.Text, lItem9.Text)
        If IsNumeric(txtItem9.Text) Then cItems.cLight(9).iAmount = txtItem9.Text Else cItems.cLight(9).iAmount = 0
    End Sub

    Private Sub txtItem10_TextChanged(sender As Object, e As EventArgs) Handles txtItem10.TextChanged
        lTotel10.Text = CalcTotal(txtItem10.Text, lItem10.Text)
        If IsNumeric(txtItem10.Text) Then cItems.cLight(10).iAmount = txtItem10.Text Else cItems.cLight(10).iAmount = 0
    End Sub
    ''' <summary>
    ''' A non-numeric amount counts as 0, so an empty box gives 0. CInt rounds a decimal amount such
    ''' as "2.5" to 2 before the multiplication. The price text is converted by the multiplication
    ''' itself.
    ''' </summary>
    Private Function CalcTotal(sAmount As String, sPrice As String) As Integer
        Dim iAmount As Integer
        If IsNumeric(sAmount) Then
            iAmount = CInt(sAmount)
        Else
            iAmount = 0
        End If
        Return iAmount * sPrice
    End Function
    ''' <summary>
    ''' Totals the raw contents of the ten amount boxes and skips any box that is not numeric. Boxes
    ''' holding 2 and 3 give 5.
    ''' </summary>
    Private Function CalcAmount() As Integer
        iAmount = 0
        If IsNumeric(txtItem1.Text) Then iAmount += txtItem1.Text
        If IsNumeric(txtItem2.Text) Then iAmount += txtItem2.Text
        If IsNumeric(txtItem3.Text) Then iAmount += txtItem3.Text
        If IsNumeric(txtItem4.Text) Then iAmount += txtItem4.Text
        If IsNumeric(txtItem5.Text) Then iAmount += txtItem5.Text
        If IsNumeric(txtItem6.Text) Then iAmount += txtItem6.Text
        If IsNumeric(txtItem7.Text) Then iAmount += txtItem7.Text
        If IsNumeric(txtItem8.Text) Then iAmount += txtItem8.Text
        If IsNumeric(txtItem9.Text) Then iAmount += txtItem9.Text
        If IsNumeric(txtItem10.Text) Then iAmount += txtItem10.Text

        Return iAmount
    End Function

    ''' <summary>
    ''' Sums the line-total labels rather than recalculating them, so it relies on the TextChanged
    ''' handlers having already updated each label. Totals of 75 and 40 give 115.
    ''' </summary>
    Private Sub Calc()

        iSum = 0
        If IsNumeric(lTotel1.Text) Then iSum += lTotel1.Text
        If IsNumeric(lTotel2.Text) Then iSum += lTotel2.Text
        If IsNumeric(lTotel3.Text) Then iSum += lTotel3.Text
        If IsNumeric(lTotel4.Text) Then iSum += lTotel4.Text
        If IsNumeric(lTotel5.Text) Then iSum += lTotel5.Text
        If IsNumeric(lTotel6.Text) Then iSum += lTotel6.Text
        If IsNumeric(lTotel7.Text) Then iSum += lTotel7.Text
        If IsNumeric(lTotel8.Text) Then iSum += lTotel8.Text
        If IsNumeric(lTotel9.Text) Then iSum += lTotel9.Text
        If IsNumeric(lTotel10.Text) Then iSum += lTotel10.Text

        lSumTotal.Text = iSum
    End Sub

    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click
        Calc()
    End Sub
    ''' <summary>
    ''' Calc runs first so that iSum holds the current total before it is copied.
    ''' </summary>
    Private Sub BackToMain()
        Calc()
        cOrderDetails.iLightSumBefore = iSum
        ' The count is the total number of units across all rows, not the number of rows that have
        ' an amount.
        cOrderDetails.iLightItemCount = CalcAmount()
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Dim frm As New UpdateLightning
        ' ShowDialog blocks until the update form closes, so the refresh below always sees its
        ' changes.
        frm.Activate() : frm.ShowDialog()
        ' Writing the amount boxes again fires their handlers, so the line totals pick up any
        ' changed prices. lSumTotal stays unchanged until Calc runs.
        UpdateFields()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' The order values are written before bOK is set and the form closes.
        BackToMain()
        bOK = True
        Me.Close()
    End Sub

    Private Sub LightningItems_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
        ' Reloads names, prices and amounts from cItems whenever the form regains focus, so
        ' changes to cItems made elsewhere are shown.
        UpdateFields()
    End Sub
End Class
