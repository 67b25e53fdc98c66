''' <summary>
''' Lets the user edit the names and prices of the ten cPlumnbing entries in cItems through paired
''' text boxes, holding the edits in private buffers until they are confirmed. On load,
''' SetInitialFields copies each entry into its boxes and buffers. After that, each TextChanged
''' handler keeps its buffer in step with its box; price buffers change only when FitsInteger
''' accepts the text. OK writes all ten buffers back through SetNewItems and closes, while Cancel
''' closes without writing, so cItems changes only on OK.
''' </summary>
Public Class UpdatePlumbing
    ''' <summary>
    ''' Indices 1 to 10 match tName1 to tName10. Slot 0 exists because VB array bounds are upper
    ''' limits, and no code here uses it.
    ''' </summary>
    Private sItem(10) As String
    ''' <summary>
    ''' Holds the last accepted price for each row, indexed 1 to 10 like sItem. A box holding
    ''' rejected text leaves its slot at the previous value, and that value is what OK saves.
    ''' </summary>
    Private iPrice(10) As Integer

    ''' <summary>
    ''' Assigning a box's Text may raise its TextChanged handler. The buffer assignment after each
    ''' box keeps the buffer equal to the stored value whatever that handler did. Each Integer price
    ''' reaches its box as text through implicit conversion.
    ''' </summary>
    Private Sub SetInitialFields()
        tName1.Text = cItems.cPlumnbing(1).sItem : sItem(1) = cItems.cPlumnbing(1).sItem : tPrice1.Text = cItems.cPlumnbing(1).iPrice : iPrice(1) = cItems.cPlumnbing(1).iPrice
        tName2.Text = cItems.cPlumnbing(2).sItem : sItem(2) = cItems.cPlumnbing(2).sItem : tPrice2.Text = cItems.cPlumnbing(2).iPrice : iPrice(2) = cItems.cPlumnbing(2).iPrice
        tName3.Text = cItems.cPlumnbing(3).sItem : sItem(3) = cItems.cPlumnbing(3).sItem : tPrice3.Text = cItems.cPlumnbing(3).iPrice : iPrice(3) = cItems.cPlumnbing(3).iPrice
        tName4.Text = cItems.cPlumnbing(4).sItem : sItem(4) = cItems.cPlumnbing(4).sItem : tPrice4.Text = cItems.cPlumnbing(4).iPrice : iPrice(4) = cItems.cPlumnbing(4).iPrice
        tName5.Text = cItems.cPlumnbing(5).sItem : sItem(5) = cItems.cPlumnbing(5).sItem : tPrice5.Text = cItems.cPlumnbing(5).iPrice : iPrice(5) = cItems.cPlumnbing(5).iPrice
        tName6.Text = cItems.cPlumnbing(6).sItem : sItem(6) = cItems.cPlumnbing(6).sItem : tPrice6.Text = cItems.cPlumnbing(6).iPrice : iPrice(6) = cItems.cPlumnbing(6).iPrice
        tName7.Text = cItems.cPlumnbing(7).sItem : sItem(7) = cItems.cPlumnbing(7).sItem : tPrice7.Text = cItems.cPlumnbing(7).iPrice : iPrice(7) = cItems.cPlumnbing(7).iPrice
        tName8.Text = cItems.cPlumnbing(8).sItem : sItem(8) = cItems.cPlumnbing(8).sItem : tPrice8.Text = cItems.cPlumnbing(8).iPrice : iPrice(8) = cItems.cPlumnbing(8).iPrice
        tName9.Text = cItems.cPlumnbing(9).sItem : sItem(9) = cItems.cPlumnbing(9).sItem : tPrice9.Text = cItems.cPlumnbing(9).iPrice : iPrice(9) = cItems.cPlumnbing(9).iPrice
        tName10.Text = cItems.cPlumnbing(10).sItem : sItem(10) = cItems.cPlumnbing(10).sItem : tPrice10.Text = cItems.cPlumnbing(10).iPrice : iPrice(10) = cItems.cPlumnbing(10).iPrice
    End Sub
    ''' <summary>
    ''' Name boxes accept any text, including an empty string, so the saved name is exactly what the
    ''' box shows.
    ''' </summary>
    Private Sub tName1_TextChanged(sender As Object, e As EventArgs) Handles tName1.TextChanged
        sItem(1) = tName1.Text
    End Sub
    Private Sub tName2_TextChanged(sender As Object, e As EventArgs) Handles tName2.TextChanged
        sItem(2) = tName2.Text
    End Sub
    Private Sub tName3_TextChanged(sender As Object, e As EventArgs) Handles tName3.TextChanged
        sItem(3) = tName3.Text
    End Sub
    Private Sub tName4_TextChanged(sender As Object, e As EventArgs) Handles tName4.TextChanged
        sItem(4) = tName4.Text
    End Sub
    Private Sub tName5_TextChanged(sender As Object, e As EventArgs) Handles tName5.TextChanged
        sItem(5) = tName5.Text
    End Sub
    Private Sub tName6_TextChanged(sender As Object, e As EventArgs) Handles tName6.TextChanged
        sItem(6) = tName6.Text
    End Sub
    Private Sub tName7_TextChanged(sender As Object, e As EventArgs) Handles tName7.TextChanged
        sItem(7) = tName7.Text
    End Sub
    Private Sub tName8_TextChanged(sender As Object, e As EventArgs) Handles tName8.TextChanged
        sItem(8) = tName8.Text
    End Sub
    Private Sub tName9_TextChanged(sender As Object, e As EventArgs) Handles tName9.TextChanged
        sItem(9) = tName9.Text
    End Sub
    Private Sub tName10_TextChanged(sender As Object, e As EventArgs) Handles tName10.TextChanged
        sItem(10) = tName10.Text
    End Sub
    Private Sub tPrice1_TextChanged(sender As Object, e As EventArgs) Handles tPrice1.TextChanged
        ' The same rule holds for all ten price boxes. Text that is not numeric, including an
        ' empty box, or a value outside the Integer range keeps the last accepted price. A numeric
        ' string is converted to Integer with rounding to even, so "12.5" gives 12 and "13.5"
        ' gives 14.
        If FitsInteger(tPrice1.Text) Then iPrice(1) = tPrice1.Text
    End Sub
    ''' <summary>
    ''' Typing "5x" into an emptied box first accepts "5", then rejects "5x". iPrice(2) ends at 5,
    ''' so OK saves 5 while the box still shows "5x".
    ''' </summary>
    Private Sub tPrice2_TextChanged(sender As Object, e As EventArgs) Handles tPrice2.TextChanged
        If FitsInteger(tPrice2.Text) Then iPrice(2) = tPrice2.Text
    End Sub
    Private Sub tPrice3_TextChanged(sender As Object, e As EventArgs) Handles tPrice3.TextChanged
        If FitsInteger(tPrice3.Text) Then iPrice(3) = tPrice3.Text
    End Sub
    Private Sub tPrice4_TextChanged(sender As Object, e As EventArgs) Handles tPrice4.TextChanged
        If FitsInteger(tPrice4.Text) Then iPrice(4) = tPrice4.Text
    End Sub
    Private Sub tPrice5_TextChanged(sender As Object, e As EventArgs) Handles tPrice5.TextChanged
        If FitsInteger(tPrice5.Text) Then iPrice(5) = tPrice5.Text
    End Sub
    Private Sub tPrice6_TextChanged(sender As Object, e As EventArgs) Handles tPrice6.TextChanged
        If FitsInteger(tPrice6.Text) Then iPrice(6) = tPrice6.Text
    End Sub
    Private Sub tPrice7_TextChanged(sender As Object, e As EventArgs) Handles tPrice7.TextChanged
        If FitsInteger(tPrice7.Text) Then iPrice(7) = tPrice7.Text
    End Sub
    Private Sub tPrice8_TextChanged(sender As Object, e As EventArgs) Handles tPrice8.TextChanged
        If FitsInteger(tPrice8.Text) Then iPrice(8) = tPrice8.Text
    End Sub
    Private Sub tPrice9_TextChanged(sender As Object, e As EventArgs) Handles tPrice9.TextChanged
        If FitsInteger(tPrice9.Text) Then iPrice(9) = tPrice9.Text
    End Sub
    Private Sub tPrice10_TextChanged(sender As Object, e As EventArgs) Handles tPrice10.TextChanged
        If FitsInteger(tPrice10.Text) Then iPrice(10) = tPrice10.Text
    End Sub

    ''' <summary>
    ''' Copies every row from the buffers back into cItems.cPlumnbing, changed or not, overwriting
    ''' entries 1 to 10. This is the only place this form writes to cItems.
    ''' </summary>
    Private Sub SetNewItems()
        For i = 1 To 10
            cItems.cPlumnbing(i).sItem = sItem(i)
            cItems.cPlumnbing(i).iPrice = iPrice(i)
        Next
    End Sub

    ''' <summary>
    ''' The buffers start from cItems here, so rows the user never touches are written back
    ''' unchanged on OK.
    ''' </summary>
    Private Sub UpdatePlumbing_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetInitialFields()
    End Sub

    ''' <summary>
    ''' Closing without calling SetNewItems discards every edit, because edits live only in sItem
    ''' and iPrice.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Saving runs before closing. At the click, the buffers hold each name box's current text and
    ''' each price box's last accepted value.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        SetNewItems() : Me.Close()
    End Sub
End Class
