''' <summary>
''' Computes a layered order bill from counts and sums that arrive as strings. It applies
''' per-department percentage discounts, builds a grand total, applies either a general item
''' discount or a special discount, and ends with a membership discount. The methods share fields,
''' so the call order matters: SetDepartments first, then SetGenTotal or SetGeneral, then SetItems
''' and/or SetSpecials, and finally SetMember. SetMember reads the iMidTotal and iMidDiscountSum
''' left by the earlier steps.
''' </summary>
Public Class orderDetails
    Public iGenItemCount, iGenItemSum, iLightItemCount, iPlumbingItemCount, iCapenterItemCount As Integer
    Public iLightSumBefore, iPlumbingBefore, iCarpenterBefore As Integer
    Public iSumNoDiscount, iLightningDiscount, iPlumbingDiscount, iCarpenterDiscount As Integer
    Public iLightSumAfter, iPlumbingAfter, iCarpenterAfter As Integer
    Public iTotalItemCount As Integer

    Private iSumAfterDepartmentDiscount As Integer
    Public iDepartmentDiscount, iItemsDiscount, iItemDiscountSum, iSumAfterItemDiscount As Integer
    Public iSpecialDiscountSum, iSumAfterSpecialDiscount, iMidDiscountSum, iMidTotal As Integer
    Public iMembershipDiscount, iTotalDiscount, iSumAfterDiscount As Integer



    Sub New()
    End Sub

    ''' <summary>
    ''' The strings are converted implicitly to Integer, so each one must hold a number. iCS comes
    ''' before iPS in the parameter list, but iCS drives the carpentry discount and iPS the plumbing
    ''' discount.
    ''' </summary>
    Sub SetDepartments(sLightSum As String, sPlumbSum As String, sCarpSum As String, sLightCount As String, sPlumbCount As String, sCarpCount As String, iLS As Integer, iCS As Integer, iPS As Integer)
        iLightSumBefore = sLightSum
        iPlumbingBefore = sPlumbSum
        iCarpenterBefore = sCarpSum

        iLightItemCount = sLightCount
        iPlumbingItemCount = sPlumbCount
        iCapenterItemCount = sCarpCount

        ' This uses /, so the product is a Double that is rounded to even when stored. For
        ' example, 250 * 15 / 100 = 37.5 becomes 38, whereas the \ used in later methods would
        ' give 37.
        iLightningDiscount = iLightSumBefore * iLS / 100
        iPlumbingDiscount = iPlumbingBefore * iPS / 100
        iCarpenterDiscount = iCarpenterBefore * iCS / 100

        iLightSumAfter = iLightSumBefore - iLightningDiscount
        iPlumbingAfter = iPlumbingBefore - iPlumbingDiscount
        iCarpenterAfter = iCarpenterBefore - iCarpenterDiscount
        iDepartmentDiscount = iLightningDiscount + iPlumbingDiscount + iCarpenterDiscount

    End Sub

    Sub SetGenTotal(sReg As String)
        If (IsNumeric(sReg)) Then
            ' A non-numeric sReg leaves all totals unchanged. The Double sum is rounded when it is
            ' stored.
            iSumNoDiscount = CDbl(sReg) + iLightSumBefore + iPlumbingBefore + iCarpenterBefore
            iSumAfterDepartmentDiscount = CDbl(sReg) + iLightSumAfter + iCarpenterAfter + iPlumbingAfter
            iMidTotal = iSumAfterDepartmentDiscount
        End If
    End Sub

    ''' <summary>
    ''' Overwrites the totals set by SetGenTotal but, unlike it, does not set iMidTotal. A
    ''' non-numeric count becomes 0, while sGenSum is converted without a check and must be numeric.
    ''' </summary>
    Sub SetGeneral(sGenSum As String, sGencount As String)
        If IsNumeric(sGencount) Then iGenItemCount = sGencount Else iGenItemCount = 0
        iGenItemSum = sGenSum

        iSumNoDiscount = iGenItemSum + iLightSumBefore + iPlumbingBefore + iCarpenterBefore
        iSumAfterDepartmentDiscount = iGenItemSum + iLightSumAfter + iPlumbingAfter + iCarpenterAfter

        iTotalItemCount = iGenItemCount + iLightItemCount + iCapenterItemCount + iPlumbingItemCount
    End Sub

    Sub SetItems(iItDis As Integer, bSpecial As Boolean)
        ' This branch sets neither iMidTotal nor iMidDiscountSum and leaves both to SetSpecials.
        If bSpecial Then
            iItemDiscountSum = 0
            iSumAfterItemDiscount = iSumNoDiscount
        Else
            ' Integer division truncates, so 1990 * 10 \ 100 gives 199.
            iItemDiscountSum = iSumAfterDepartmentDiscount * iItDis \ 100
            iMidDiscountSum = iDepartmentDiscount + iItemDiscountSum
            iSumAfterItemDiscount = iSumAfterDepartmentDiscount - iItemDiscountSum
            iMidTotal = iSumAfterItemDiscount
        End If
    End Sub

    Sub SetSpecials(iSpDis As Integer)
        ' The discount is taken from the undiscounted sum, so department discounts are replaced
        ' rather than stacked.
        iSpecialDiscountSum = iSumNoDiscount * iSpDis \ 100
        iSumAfterSpecialDiscount = iSumNoDiscount - iSpecialDiscountSum
        iMidDiscountSum = iSpecialDiscountSum
        iMidTotal = iSumAfterSpecialDiscount
    End Sub

    Sub SetMember(bIsMember As Boolean, iMemeberDiscount As Integer)
        If bIsMember Then
            ' With iMidTotal 950 and a 5 percent rate, 950 * 5 \ 100 = 47, leaving 903.
            iMembershipDiscount = iMidTotal * iMemeberDiscount \ 100
            iSumAfterDiscount = iMidTotal - iMembershipDiscount
            iTotalDiscount = iMidDiscountSum + iMembershipDiscount
        Else
            iMembershipDiscount = 0
            iTotalDiscount = iMidDiscountSum
            iSumAfterDiscount = iMidTotal
        End If
    End Sub

End Class
