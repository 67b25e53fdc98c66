''' <summary>
''' The program's shared objects, used by every form.
''' </summary>
Module glbls
    Public cItems As New clsItems
    Public cDiscountDetails As New DiscountDetails
    Public cOrderDetails As New orderDetails

    ''' <summary>
    ''' Set True by the item forms' OK and the Departments dialog's Back; each resets it on load.
    ''' </summary>
    Public bOK As Boolean

    ''' <summary>
    ''' The new department discount that CategoryChange hands to ItemPickCategories.
    ''' </summary>
    Public iCatChange As Integer

    ''' <summary>
    ''' True when s is numeric and CInt can take it, that is, it lies within the Integer range.
    ''' </summary>
    Public Function FitsInteger(s As String) As Boolean
        Return IsNumeric(s) AndAlso Math.Abs(CDbl(s)) <= Integer.MaxValue
    End Function
End Module
