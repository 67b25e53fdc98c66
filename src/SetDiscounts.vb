''' <summary>
''' Lets the user edit the item-count discount tiers and the membership percentage stored in
''' cDiscountDetails. Loading fills the text boxes from cDiscountDetails. OK validates all five
''' boxes and writes them back only if every check passes. It then recomputes the current item
''' discount from cOrderDetails.iGenItemCount and closes the form only on success.
''' </summary>
Public Class SetDiscounts

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If setDiscountClass() = True Then
            Me.Close()
        End If
    End Sub

    Private Sub initFields()
        txtLimit1Percent.Text = cDiscountDetails.iItemsLowDiscount
        txtLimit2Percent.Text = cDiscountDetails.iItemHighDiscount
        txtlimit1amount.Text = cDiscountDetails.iItemsLowThreshold
        txtlimit2amount.Text = cDiscountDetails.iItemsHighThreshold
        txtMembershipPercent.Text = cDiscountDetails.iMembership
    End Sub

    Private Function setDiscountClass() As Boolean
        ' Any value whose box fails FitsInteger stays 0.
        Dim L1D, L2D, L1A, L2A, iMShip As Integer

        ' Despite the name, True means the input is valid; it is returned and decides whether OK
        ' closes the form.
        Dim bError As Boolean = True
        Dim iErrNo As Integer = 0
        If FitsInteger(txtLimit1Percent.Text) = True Then
            L1D = CInt(txtLimit1Percent.Text)
        Else
            bError = False
            iErrNo = 1
        End If

        If FitsInteger(txtLimit2Percent.Text) = True Then
            L2D = CInt(txtLimit2Percent.Text)
        Else
            bError = False
            iErrNo = 1
        End If

        If FitsInteger(txtlimit1amount.Text) = True Then
            L1A = CInt(txtlimit1amount.Text)
        Else
            bError = False
            iErrNo = 1
        End If

        If FitsInteger(txtlimit2amount.Text) = True Then
            L2A = CInt(txtlimit2amount.Text)
        Else
            bError = False
            iErrNo = 1
        End If

        If FitsInteger(txtMembershipPercent.Text) = True Then
            iMShip = CInt(txtMembershipPercent.Text)
        Else
            bError = False
            iErrNo = 1
        End If


        ' Tier order is checked only when every box parsed; equal high and low values pass.
        If ((L2D < L1D) Or (L2A < L1A)) And bError = True Then
            bError = False
            iErrNo = 2
        End If

        ' This check runs even after a parse failure, so its message replaces the others when any
        ' percentage exceeds 50. Thresholds have no cap.
        If L2D > 50 Or L1D > 50 Or iMShip > 50 Then
            bError = False
            iErrNo = 3
        End If

        If bError = False Then
            Select Case iErrNo
                Case 1
                    MsgBox("Please enter numbers only")
                Case 2
                    MsgBox("High Limit should be higher than Low Limit")
                Case 3
                    MsgBox("Maximum Discount Allowed: 50%")
            End Select
        Else
            cDiscountDetails.iItemsLowDiscount = L1D
            cDiscountDetails.iItemHighDiscount = L2D
            cDiscountDetails.iItemsLowThreshold = L1A
            cDiscountDetails.iItemsHighThreshold = L2A
            cDiscountDetails.iMembership = iMShip
            ' Picks the highest tier reached, inclusively. With thresholds 5 and 10 and discounts
            ' 5 and 10, a count of 12 gives 10, 7 gives 5, and 3 gives 0.
            If cOrderDetails.iGenItemCount >= cDiscountDetails.iItemsHighThreshold Then
                cDiscountDetails.iItemDiscount = cDiscountDetails.iItemHighDiscount
            Else
                If cOrderDetails.iGenItemCount >= cDiscountDetails.iItemsLowThreshold Then
                    cDiscountDetails.iItemDiscount = cDiscountDetails.iItemsLowDiscount
                Else
                    cDiscountDetails.iItemDiscount = 0
                End If
            End If
        End If

        Return bError
    End Function

    ''' <summary>
    ''' The boxes start from the stored values, so pressing OK without edits writes the same values
    ''' back.
    ''' </summary>
    Private Sub SetDiscounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        initFields()


    End Sub
End Class
