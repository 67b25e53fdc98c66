''' <summary>
''' Lets the user set quantities for ten carpentry entries held in the shared cItems.cCarpentry
''' slots 1 to 10, showing each row's price times quantity and a grand total. UpdateFields copies
''' name, price and stored quantity into the labels and boxes on load and on focus. Each box's
''' TextChanged handler recomputes its row total and writes the quantity back into its slot. Calc
''' adds the row-total labels into iSum and lSumTotal, and CalcAmount adds the quantity boxes. On
''' OK, BackToMain hands both sums to cOrderDetails, bOK is set True and the form closes; Load
''' resets bOK to False first.
''' </summary>
Public Class CarpentaryItems
    ''' <summary>
    ''' Grand total from the last Calc run; BackToMain reads it right after calling Calc, so it is
    ''' current there.
    ''' </summary>
    Private iSum As Integer
    ''' <summary>
    ''' Quantity total, rebuilt from zero on each CalcAmount call.
    ''' </summary>
    Private iAmount As Integer
    ''' <summary>
    ''' For each slot the price label is filled before the quantity box, because setting the box's
    ''' Text can raise its TextChanged handler, which reads that label through CalcTotal; in reverse
    ''' order the handler would multiply by the previous price.
    ''' </summary>
    Private Sub UpdateFields()
        lName1.Text = cItems.cCarpentry(1).sItem
        lItem1.Text = cItems.cCarpentry(1).iPrice
        txtItem1.Text = cItems.cCarpentry(1).iAmount
        lName2.Text = cItems.cCarpentry(2).sItem
        lItem2.Text = cItems.cCarpentry(2).iPrice
        txtItem2.Text = cItems.cCarpentry(2).iAmount
        lName3.Text = cItems.cCarpentry(3).sItem
        lItem3.Text = cItems.cCarpentry(3).iPrice
        txtItem3.Text = cItems.cCarpentry(3).iAmount
        lName4.Text = cItems.cCarpentry(4).sItem
        lItem4.Text = cItems.cCarpentry(4).iPrice
        txtItem4.Text = cItems.cCarpentry(4).iAmount
        lName5.Text = cItems.cCarpentry(5).sItem
        lItem5.Text = cItems.cCarpentry(5).iPrice
        txtItem5.Text = cItems.cCarpentry(5).iAmount
        lName6.Text = cItems.cCarpentry(6).sItem
        lItem6.Text = cItems.cCarpentry(6).iPrice
        txtItem6.Text = cItems.cCarpentry(6).iAmount
        lName7.Text = cItems.cCarpentry(7).sItem
        lItem7.Text = cItems.cCarpentry(7).iPrice
        txtItem7.Text = cItems.cCarpentry(7).iAmount
        lName8.Text = cItems.cCarpentry(8).sItem
        lItem8.Text = cItems.cCarpentry(8).iPrice
        txtItem8.Text = cItems.cCarpentry(8).iAmount
        lName9.Text = cItems.cCarpentry(9).sItem
        lItem9.Text = cItems.cCarpentry(9).iPrice
        txtItem9.Text = cItems.cCarpentry(9).iAmount
        lName10.Text = cItems.cCarpentry(10).sItem
        lItem10.Text = cItems.cCarpentry(10).iPrice
        txtItem10.Text = cItems.cCarpentry(10).iAmount
    End Sub
    ''' <summary>
    ''' Runs on each keystroke and also when UpdateFields sets the box, so the row total and the
    ''' stored quantity follow the box.
    ''' </summary>
    Private Sub txtItem1_TextChanged(sender As Object, e As EventArgs) Handles txtItem1.TextChanged
        lTotel1.Text = CalcTotal(txtItem1.Text, lItem1.Text)
        ' Clearing or mistyping the box stores 0, as the line total shows.
        If IsNumeric(txtItem1.Text) Then cItems.cCarpentry(1).iAmount = txtItem1.Text Else cItems.cCarpentry(1).iAmount = 0
    End Sub
    Private Sub txtItem2_TextChanged(sender As Object, e As EventArgs) Handles txtItem2.TextChanged
        lTotel2.Text = CalcTotal(txtItem2.Text, lItem2.Text)
        If IsNumeric(txtItem2.Text) Then cItems.cCarpentry(2).iAmount = txtItem2.Text Else cItems.cCarpentry(2).iAmount = 0
    End Sub
    Private Sub txtItem3_TextChanged(sender As Object, e As EventArgs) Handles txtItem3.TextChanged
        lTotel3.Text = CalcTotal(txtItem3.Text, lItem3.Text)
        If IsNumeric(txtItem3.Text) Then cItems.cCarpentry(3).iAmount = txtItem3.Text Else cItems.cCarpentry(3).iAmount = 0
    End Sub
    Private Sub txtItem4_TextChanged(sender As Object, e As EventArgs) Handles txtItem4.TextChanged
        lTotel4.Text = CalcTotal(txtItem4.Text, lItem4.Text)
        If IsNumeric(txtItem4.Text) Then cItems.cCarpentry(4).iAmount = txtItem4.Text Else cItems.cCarpentry(4).iAmount = 0
    End Sub
    Private Sub txtItem5_TextChanged(sender As Object, e As EventArgs) Handles txtItem5.TextChanged
        lTotel5.Text = CalcTotal(txtItem5.Text, lItem5.Text)
        If IsNumeric(txtItem5.Text) Then cItems.cCarpentry(5).iAmount = txtItem5.Text Else cItems.cCarpentry(5).iAmount = 0
    End Sub
    Private Sub txtItem6_TextChanged(sender As Object, e As EventArgs) Handles txtItem6.TextChanged
        lTotel6.Text = CalcTotal(txtItem6.Text, lItem6.Text)
        If IsNumeric(txtItem6.Text) Then cItems.cCarpentry(6).iAmount = txtItem6.Text Else cItems.cCarpentry(6).iAmount = 0
    End Sub
    Private Sub txtItem7_TextChanged(sender As Object, e As EventArgs) Handles txtItem7.TextChanged
        lTotel7.Text = CalcTotal(txtItem7.Text, lItem7.Text)
        If IsNumeric(txtItem7.Text) Then cItems.cCarpentry(7).iAmount = txtItem7.Text Else cItems.cCarpentry(7).iAmount = 0
    End Sub
    Private Sub txtItem8_TextChanged(sender As Object, e As EventArgs) Handles txtItem8.TextChanged
        lTotel8.Text = CalcTotal(txtItem8.Text, lItem8.Text)
        If IsNumeric(txtItem8.Text) Then cItems.cCarpentry(8).iAmount = txtItem8.Text Else cItems.cCarpentry(8).iAmount = 0
    End Sub
    Private Sub txtItem9_TextChanged(sender As Object, e As EventArgs) Handles txtItem9.TextChanged
        lTotel9.Text = CalcTotal(txtItem9.Text, lItem9.Text)
        If IsNumeric(txtItem9.Text) Then cItems.cCarpentry(9).iAmount = txtItem9.Text Else cItems.cCarpentry(9).iAmount = 0
    End Sub
    Private Sub txtItem10_TextChanged(sender As Object, e As EventArgs) Handles txtItem10.TextChanged
        lTotel10.Text = CalcTotal(txtItem10.Text, lItem10.Text)
        If IsNumeric(txtItem10.Text) Then cItems.cCarpentry(10).iAmount = txtItem10.Text Else cItems.cCarpentry(10).iAmount = 0
    End Sub
    ''' <summary>
    ''' Row total: a non-numeric quantity counts as 0, the quantity is rounded to an Integer,
    ''' multiplied by the price, and the product rounded again. For example "3" and "2.5" give 3 *
    ''' 2.5 = 7.5, which CInt rounds to 8; "abc" and "2.5" give 0.
    ''' </summary>
    Private Function CalcTotal(ByVal sAmount As String, ByVal sPrice As String) As Integer
        Dim iAmount As Integer
        Dim dPrice As Double
        If IsNumeric(sAmount) Then
            iAmount = CInt(sAmount)
        Else
            iAmount = 0
        End If
        ' The price text is converted with no IsNumeric check, so the price label must hold a
        ' number, as UpdateFields leaves it.
        dPrice = sPrice
        Return CInt(iAmount * dPrice)
    End Function
    ''' <summary>
    ''' Counts items from the boxes themselves rather than from cCarpentry, skipping any box that is
    ''' empty or not a number; boxes holding 2 and 3 with the rest blank give 5.
    ''' </summary>
    Private Function CalcAmount() As Integer
        iAmount = 0
        If IsNumeric(txtItem1.Text) Then
            iAmount = iAmount + txtItem1.Text
        End If
        If IsNumeric(txtItem2.Text) Then
            iAmount = iAmount + txtItem2.Text
        End If
        If IsNumeric(txtItem3.Text) Then
            iAmount = iAmount + txtItem3.Text
        End If
        If IsNumeric(txtItem4.Text) Then
            iAmount = iAmount + txtItem4.Text
        End If
        If IsNumeric(txtItem5.Text) Then
            iAmount = iAmount + txtItem5.Text
        End If
        If IsNumeric(txtItem6.Text) Then
            iAmount = iAmount + txtItem6.Text
        End If
        If IsNumeric(txtItem7.Text) Then
            iAmount = iAmount + txtItem7.Text
        End If
        If IsNumeric(txtItem8.Text) Then
            iAmount = iAmount + txtItem8.Text
        End If
        If IsNumeric(txtItem9.Text) Then
            iAmount = iAmount + txtItem9.Text
        End If
        If IsNumeric(txtItem10.Text) Then
            iAmount = iAmount + txtItem10.Text
        End If
        Return iAmount
    End Function
    ''' <summary>
    ''' Sums the row-total labels, which hold already rounded per-row products, so the grand total
    ''' is a sum of rounded values; labels that are not numeric, such as before any row was edited,
    ''' are skipped.
    ''' </summary>
    Private Sub Calc()
        iSum = 0
        If IsNumeric(lTotel1.Text) Then
            iSum = iSum + lTotel1.Text
        End If
        If IsNumeric(lTotel2.Text) Then
            iSum = iSum + lTotel2.Text
        End If
        If IsNumeric(lTotel3.Text) Then
            iSum = iSum + lTotel3.Text
        End If
        If IsNumeric(lTotel4.Text) Then
            iSum = iSum + lTotel4.Text
        End If
        If IsNumeric(lTotel5.Text) Then
            iSum = iSum + lTotel5.Text
        End If
        If IsNumeric(lTotel6.Text) Then
            iSum = iSum + lTotel6.Text
        End If
        If IsNumeric(lTotel7.Text) Then
            iSum = iSum + lTotel7.Text
        End If
        If IsNumeric(lTotel8.Text) Then
            iSum = iSum + lTotel8.Text
        End If
        If IsNumeric(lTotel9.Text) Then
            iSum = iSum + lTotel9.Text
        End If
        If IsNumeric(lTotel10.Text) Then
            iSum = iSum + lTotel10.Text
        End If
        ' Shown here as well as kept in iSum, so btnCalc lets the user see the total without
        ' leaving the form.
        lSumTotal.Text = iSum
    End Sub
    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click
        Calc()
    End Sub
    Private Sub BackToMain()
        ' Calc must run before iSum is read so the handed-over total matches the boxes as they are
        ' now.
        Calc()
        cOrderDetails.iCarpenterBefore = iSum
        cOrderDetails.iCapenterItemCount = CalcAmount()
    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        BackToMain()
        ' Marks that the form closed through OK; Load set it False, so any other way of closing
        ' leaves it False.
        bOK = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Re-reads cCarpentry whenever the form regains focus, so the boxes show what the shared slots
    ''' hold at that moment.
    ''' </summary>
    Private Sub CarpentaryItems_GotFocus(sender As Object, e As EventArgs) Handles MyBase.GotFocus
        UpdateFields()
    End Sub

    Private Sub CarpentaryItems_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UpdateFields()
        bOK = False
    End Sub
End Class
