''' <summary>
''' Store the discounts you get applied to you from the PELLAVAN
''' </summary>
Public Class DiscountDetails
    ''' <summary>
    ''' Is there a special item this month that applies to you
    ''' </summary>
    Public bHasSpecial As Boolean

    ''' <summary>
    ''' %age discount for buying the above item
    ''' </summary>
    Public iSpecialDiscount As Integer

    ''' <summary>
    ''' %age discount for buying any item from the PELLAVAN's lighting department
    ''' </summary>
    Public iLightingDiscount As Integer

    ''' <summary>
    ''' %age discount for buying any item from the PELLAVAN's carpentry department
    ''' </summary>
    Public iCarpenteryDiscount As Integer

    ''' <summary>
    ''' %age discount for buying any item from the PELLAVAN's plumbing department
    ''' </summary>
    Public iPlumbingDiscount As Integer

    ''' <summary>
    ''' Do you have a membership that applies to you
    ''' </summary>
    Public bMembership As Boolean

    ''' <summary>
    ''' You get this %age discount with a membership regardless where you buy item
    ''' </summary>
    Public iMembership As Integer

    ''' <summary>
    ''' Low threshold for items
    ''' </summary>
    Public iItemsLowThreshold As Integer

    ''' <summary>
    ''' Discount for buying items at or above iItemsLowThreshold
    ''' </summary>
    Public iItemsLowDiscount As Integer

    ''' <summary>
    ''' High threshold for items 
    ''' </summary>
    Public iItemsHighThreshold As Integer

    ''' <summary>
    ''' Discount for buying items at or above iItemsHighThreshold
    ''' </summary>
    Public iItemHighDiscount As Integer

    Public iItemDiscount As Integer

    ''' <summary>
    ''' Returns 0 when there is no trailing "%" or the rest is not numeric; "15%" gives 15 and "%"
    ''' gives 0. CInt rounds halves to even, so "12.5%" gives 12. Values beyond the Integer range
    ''' throw OverflowException.
    ''' </summary>
    Public Function NoPrecentMark(s As String) As Integer
        ' check that the string ends with a percent mark "%" and if not returns 0
        'if it does, removes the percent mark and returns the string as an integer
        If s.EndsWith("%") Then
            s = s.Substring(0, s.Length - 1)
            If IsNumeric(s) = True Then
                Return CInt(s)
            Else
                Return 0
            End If
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Returns the text before the first space, e.g. "Red lamp" gives "Red". A single word with no
    ''' space gives "", as does text with a leading space.
    ''' </summary>
    Public Function GetFirstWord(s As String) As String
        ' find the index of the first word and return the first word
        If s.Length = 0 Then
            Return ""
        End If
        If s.Contains(" ") Then
            Dim space = s.IndexOf(" ")
            Return Mid(s, 1, space)
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Compares the current iItemDiscount against the tiers and overwrites it; anything below
    ''' iItemsLowThreshold becomes 0.
    ''' </summary>
    Public Sub SetItemDiscount()
        'set the discount for the item
        If iItemDiscount < iItemsLowThreshold Then
            iItemDiscount = 0
        ElseIf iItemDiscount < iItemsHighThreshold Then
            iItemDiscount = iItemsLowDiscount
        Else
            iItemDiscount = iItemHighDiscount
        End If
    End Sub

    ''' <summary>
    ''' Checks that the item discount has been set correctly
    ''' </summary>
    ''' <param name="iItemCount"></param>
    ''' <returns>
    ''' 1 if the high threshold or high discount is less than the low one
    ''' 2 if an %age is greater than 50
    ''' 3 if the item discount has been set correctly</returns>
    Public Function CheckItemDiscount(iItemCount As Integer) As Integer
        Dim check = True

        'if the high discount threshold is zero or the high discount is zero
        'make them equal to the low threshold and the low discount
        If iItemsHighThreshold = 0 Or iItemHighDiscount = 0 Then
            iItemsHighThreshold = iItemsLowThreshold
            iItemHighDiscount = iItemsLowDiscount
        End If

        'if the high threshold is less than the low threshold
        'or the high discount is less than the low discount set check to 1
        If iItemsHighThreshold < iItemsLowThreshold Or iItemHighDiscount < iItemsLowDiscount Then
            check = False
            CheckItemDiscount = 1
        End If

        'if the low discount is greater than 50% or the high discount is greater than 50%
        'or membership is greater than 50% set check to 2
        If iItemsLowDiscount > 50 Or iItemHighDiscount > 50 Or iMembership > 50 Then
            check = False
            CheckItemDiscount = 2
        End If

        'if check hasn't changed work out the item discount
        If check = True Then
            CheckItemDiscount = 3

            If iItemCount < iItemsLowThreshold Then
                iItemDiscount = 0
            ElseIf iItemCount < iItemsHighThreshold Then
                iItemDiscount = iItemsLowDiscount
            Else
                iItemDiscount = iItemHighDiscount
            End If
        End If
        Return CheckItemDiscount

    End Function
End Class
