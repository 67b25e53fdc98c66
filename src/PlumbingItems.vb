''' <summary>
''' Lets the user set quantities for the ten entries at indices 1 to 10 of cItems.cPlumnbing,
''' showing each line's total and a grand total, then hands the totals to cOrderDetails. On load and
''' on regaining focus, UpdateFields copies each entry's name, price and stored quantity into the
''' labels and text boxes. Each keystroke in a quantity box recomputes that line's total label and
''' writes the quantity back to the shared entry. The grand total is summed from the line-total
''' labels, so it depends on the TextChanged handlers having run first. Pressing OK recomputes it,
''' stores it and the item count in cOrderDetails, sets bOK and closes.
''' </summary>
Public Class PlumbingItems

    ''' <summary>
    ''' Grand total of the line-total labels, written by Calc and read by BackToMain right after
    ''' Calc runs.
    ''' </summary>
    Dim iSum As Integer
    ''' <summary>
    ''' Running quantity total for CalcAmount; CalcTotal declares a local of the same name, so that
    ''' function never touches this field.
    ''' </summary>
    Dim iAmount As Integer

    ''' <summary>
    ''' Assigning a text box's Text raises its TextChanged handler whenever the value differs, so
    ''' this also refreshes each line total and writes the amount back into cItems.
    ''' </summary>
    Private Sub UpdateFields()

        lName1.Text = cItems.cPlumnbing(1).sItem
        lItem1.Text = cItems.cPlumnbing(1).iPrice
        txtItem1.Text = cItems.cPlumnbing(1).iAmount

        lName2.Text = cItems.cPlumnbing(2).sItem
        lItem2.Text = cItems.cPlumnbing(2).iPrice
        txtItem2.Text = cItems.cPlumnbing(2).iAmount

        lName3.Text = cItems.cPlumnbing(3).sItem
        lItem3.Text = cItems.cPlumnbing(3).iPrice
        txtItem3.Text = cItems.cPlumnbing(3).iAmount

        lName4.Text = cItems.cPlumnbing(4).sItem
        lItem4.Text = cItems.cPlumnbing(4).iPrice
        txtItem4.Text = cItems.cPlumnbing(4).iAmount

        lName5.Text = cItems.cPlumnbing(5).sItem
        lItem5.Text = cItems.cPlumnbing(5).iPrice
        txtItem5.Text = cItems.cPlumnbing(5).iAmount

        lName6.Text = cItems.cPlumnbing(6).sItem
        lItem6.Text = cItems.cPlumnbing(6).iPrice
        txtItem6.Text = cItems.cPlumnbing(6).iAmount

        lName7.Text = cItems.cPlumnbing(7).sItem
        lItem7.Text = cItems.cPlumnbing(7).iPrice
        txtItem7.Text = cItems.cPlumnbing(7).iAmount

        lName8.Text = cItems.cPlumnbing(8).sItem
        lItem8.Text = cItems.cPlumnbing(8).iPrice
        txtItem8.Text = cItems.cPlumnbing(8).iAmount

        lName9.Text = cItems.cPlumnbing(9).sItem
        lItem9.Text = cItems.cPlumnbing(9).iPrice
        txtItem9.Text = cItems.cPlumnbing(9).iAmount

        lName10.Text = cItems.cPlumnbing(10).sItem
        lItem10.Text = cItems.cPlumnbing(10).iPrice
        txtItem10.Text = cItems.cPlumnbing(10).iAmount

    End Sub
    ''' <summary>
    ''' The line total is refreshed on every keystroke. Cleared or invalid text shows a total of 0
    ''' and stores a quantity of 0.
    ''' </summary>
    Private Sub txtItem1_TextChanged(sender As Object, e As EventArgs) Handles txtItem1.TextChanged

        lTotel1.Text = CalcTotal(txtItem1.Text, lItem1.Text)
        If IsNumeric(txtItem1.Text) Then cItems.cPlumnbing(1).iAmount = txtItem1.Text Else cItems.cPlumnbing(1).iAmount = 0


    End Sub
    ''' <summary>
    ''' Same logic as the first handler, applied to row 2; each remaining handler repeats it for its
    ''' own row and index.
    ''' </summary>
    Private Sub txtItem2_TextChanged(sender As Object, e As EventArgs) Handles txtItem2.TextChanged

        lTotel2.Text = CalcTotal(txtItem2.Text, lItem2.Text)
        If IsNumeric(txtItem2.Text) Then cItems.cPlumnbing(2).iAmount = txtItem2.Text Else cItems.cPlumnbing(2).iAmount = 0

    End Sub
    Private Sub txtItem3_TextChanged(sender As Object, e As EventArgs) Handles txtItem3.TextChanged

        lTotel3.Text = CalcTotal(txtItem3.Text, lItem3.Text)
        If IsNumeric(txtItem3.Text) Then cItems.cPlumnbing(3).iAmount = txtItem3.Text Else cItems.cPlumnbing(3).iAmount = 0

    End Sub
    Private Sub txtItem4_TextChanged(sender As Object, e As EventArgs) Handles txtItem4.TextChanged

        lTotel4.Text = CalcTotal(txtItem4.Text, lItem4.Text)
        If IsNumeric(txtItem4.Text) Then cItems.cPlumnbing(4).iAmount = txtItem4.Text Else cItems.cPlumnbing(4).iAmount = 0

    End Sub
    Private Sub txtItem5_TextChanged(sender As Object, e As EventArgs) Handles txtItem5.TextChanged

        lTotel5.Text = CalcTotal(txtItem5.Text, lItem5.Text)
        If IsNumeric(txtItem5.Text) Then cItems.cPlumnbing(5).iAmount = txtItem5.Text Else cItems.cPlumnbing(5).iAmount = 0

    End Sub
    Private Sub txtItem6_TextChanged(sender As Object, e As EventArgs) Handles txtItem6.TextChanged

        lTotel6.Text = CalcTotal(txtItem6.Text, lItem6.Text)
        If IsNumeric(txtItem6.Text) Then cItems.cPlumnbing(6).iAmount = txtItem6.Text Else cItems.cPlumnbing(6).iAmount = 0

    End Sub
    Private Sub txtItem7_TextChanged(sender As Object, e As EventArgs) Handles txtItem7.TextChanged

        lTotel7.Text = CalcTotal(txtItem7.Text, lItem7.Text)
        If IsNumeric(txtItem7.Text) Then cItems.cPlumnbing(7).iAmount = txtItem7.Text Else cItems.cPlumnbing(7).iAmount = 0


    End Sub
    Private Sub txtItem8_TextChanged(sender As Object, e As EventArgs) Handles txtItem8.TextChanged

        lTotel8.Text = CalcTotal(txtItem8.Text, lItem8.Text)
        If IsNumeric(txtItem8.Text) Then cItems.cPlumnbing(8).iAmount = txtItem8.Text Else cItems.cPlumnbing(8).iAmount = 0


    End Sub
    Private Sub txtItem9_TextChanged(sender As Object, e As EventArgs) Handles txtItem9.TextChanged

        lTotel9.Text = CalcTotal(txtItem9.Text, lItem9.Text)
        If IsNumeric(txtItem9.Text) Then cItems.cPlumnbing(9).iAmount = txtItem9.Text Else cItems.cPlumnbing(9).iAmount = 0


    End Sub
    Private Sub txtItem10_TextChanged(sender As Object, e As EventArgs) Handles txtItem10.TextChanged

        lTotel10.Text = CalcTotal(txtItem10.Text, lItem10.Text)
        If IsNumeric(txtItem10.Text) Then cItems.cPlumnbing(10).iAmount = txtItem10.Text Else cItems.cPlumnbing(10).iAmount = 0


    End Sub

    ''' <summary>
    ''' The price is read back from the label text that UpdateFields filled. For example, amount "3"
    ''' with price "25" returns 75, while amount "abc" or an empty box gives 0 times the price,
    ''' which is 0.
    ''' </summary>
    Private Function CalcTotal(sAmount As String, sPrice As String) As Integer

        Dim iAmount As Integer
        If IsNumeric(sAmount) Then
            iAmount = sAmount
        Else
            iAmount = 0
        End If
        CalcTotal = iAmount * sPrice

    End Function
    ''' <summary>
    ''' Counts items by adding up the raw quantities typed in the boxes rather than the values
    ''' stored in cItems; for example, 2, 3 and an empty box give 5.
    ''' </summary>
    Private Function CalcAmount() As Integer

        ' The field is reset on every call, so repeated calls do not accumulate.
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

        CalcAmount = iAmount


    End Function
    ''' <summary>
    ''' Adds up the line totals as displayed, so a line only counts once its TextChanged handler has
    ''' filled its label.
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

        ' The grand-total label changes only when Calc runs, meaning on the Calc button or on OK,
        ' not while quantities are typed.
        lSumTotal.Text = iSum

    End Sub

    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click

        Calc()

    End Sub
    ''' <summary>
    ''' Calc must run first so iSum holds the current grand total before it is copied into
    ''' cOrderDetails.
    ''' </summary>
    Private Sub BackToMain()

        Calc()
        cOrderDetails.iPlumbingBefore = iSum
        cOrderDetails.iPlumbingItemCount = CalcAmount()

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        BackToMain()
        ' Set after the totals are stored and before Close, so within this form it is True only
        ' when the dialog ends through OK.
        bOK = True
        Me.Close()

    End Sub

    Private Sub PlumbingItems_Load(sender As Object, e As EventArgs) Handles Me.Load

        UpdateFields()
        ' Cleared on each load, so closing the form any other way leaves it False.
        bOK = False

    End Sub

    ''' <summary>
    ''' Reloads the fields from cItems each time the form regains focus; invalid text, already
    ''' stored as 0, is shown as 0.
    ''' </summary>
    Private Sub PlumbingItems_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus

        UpdateFields()

    End Sub

End Class
