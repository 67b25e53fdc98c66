''' <summary>
''' Plain record for one catalogue item: name, department, whole-number price and unsigned quantity.
''' </summary>
Public Class clsSingleItem

    Public sItem, sDepartment As String
    Public iPrice As Integer
    Public iAmount As UInteger

    Sub New()

    End Sub



End Class
