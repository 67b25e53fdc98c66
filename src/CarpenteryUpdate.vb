Public Class CarpenteryUpdate
    ''' <summary>
    ''' Staging copies of the ten item names, filled at Load and changed by the name boxes; slot 0
    ''' is never used, so slot n pairs with tNamen and cItems.cCarpentry(n). Nothing reaches cItems
    ''' until OK runs SetNewItems, so Cancel discards every edit.
    ''' </summary>
    Dim sItem(10) As String
    ''' <summary>
    ''' Staging prices, indexed 1 to 10 like sItem. A slot only changes when its price box holds
    ''' text that passes FitsInteger, so a box left blank or invalid keeps the last accepted price.
    ''' </summary>
    Dim iPrice(10) As Integer
    ''' <summary>
    ''' Copies entries 1 to 10 of cItems.cCarpentry into both the text boxes and the staging arrays.
    ''' Writing each Text raises that box's TextChanged handler, which also writes the same slot.
    ''' The explicit assignment after it then sets the slot straight from the source, whatever the
    ''' handler did.
    ''' </summary>
    Private Sub SetInitialFields()
        tName1.Text = cItems.cCarpentry(1).sItem
        sItem(1) = cItems.cCarpentry(1).sItem
        ' The Integer price is converted to text for the box, so a price of 250 shows as "250".
        tPrice1.Text = cItems.cCarpentry(1).iPrice
        iPrice(1) = cItems.cCarpentry(1).iPrice
        '
        tName2.Text = cItems.cCarpentry(2).sItem
        sItem(2) = cItems.cCarpentry(2).sItem
        tPrice2.Text = cItems.cCarpentry(2).iPrice
        iPrice(2) = cItems.cCarpentry(2).iPrice
        '
        tName3.Text = cItems.cCarpentry(3).sItem
        sItem(3) = cItems.cCarpentry(3).sItem
        tPrice3.Text = cItems.cCarpentry(3).iPrice
        iPrice(3) = cItems.cCarpentry(3).iPrice
        '
        tName4.Text = cItems.cCarpentry(4).sItem
        sItem(4) = cItems.cCarpentry(4).sItem
        tPrice4.Text = cItems.cCarpentry(4).iPrice
        iPrice(4) = cItems.cCarpentry(4).iPrice
        '
        tName5.Text = cItems.cCarpentry(5).sItem
        sItem(5) = cItems.cCarpentry(5).sItem
        tPrice5.Text = cItems.cCarpentry(5).iPrice
        iPrice(5) = cItems.cCarpentry(5).iPrice
        '
        tName6.Text = cItems.cCarpentry(6).sItem
        sItem(6) = cItems.cCarpentry(6).sItem
        tPrice6.Text = cItems.cCarpentry(6).iPrice
        iPrice(6) = cItems.cCarpentry(6).iPrice
        '
        tName7.Text = cItems.cCarpentry(7).sItem
        sItem(7) = cItems.cCarpentry(7).sItem
        tPrice7.Text = cItems.cCarpentry(7).iPrice
        iPrice(7) = cItems.cCarpentry(7).iPrice
        '
        tName8.Text = cItems.cCarpentry(8).sItem
        sItem(8) = cItems.cCarpentry(8).sItem
        tPrice8.Text = cItems.cCarpentry(8).iPrice
        iPrice(8) = cItems.cCarpentry(8).iPrice
        '
        tName9.Text = cItems.cCarpentry(9).sItem
        sItem(9) = cItems.cCarpentry(9).sItem
        tPrice9.Text = cItems.cCarpentry(9).iPrice
        iPrice(9) = cItems.cCarpentry(9).iPrice
        '
        tName10.Text = cItems.cCarpentry(10).sItem
        sItem(10) = cItems.cCarpentry(10).sItem
        tPrice10.Text = cItems.cCarpentry(10).iPrice
        iPrice(10) = cItems.cCarpentry(10).iPrice
    End Sub
    ''' <summary>
    ''' Each name handler copies its box's text into the matching sItem slot on every edit. No check
    ''' is made, so an empty name is staged and later saved as empty.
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
        ' IsNumeric also accepts decimals and exponents, which CInt rounds to even, so 12.5
        ' becomes 12 and 13.5 becomes 14. Blank or non-numeric text, or a number outside the
        ' Integer range, leaves the previous price unchanged.
        If (FitsInteger(tPrice1.Text) = True) Then iPrice(1) = CInt(tPrice1.Text)
    End Sub

    ''' <summary>
    ''' Same rule as tPrice1: only text that FitsInteger accepts replaces the staged price for this
    ''' row.
    ''' </summary>
    Private Sub tPrice2_TextChanged(sender As Object, e As EventArgs) Handles tPrice2.TextChanged
        If (FitsInteger(tPrice2.Text) = True) Then iPrice(2) = CInt(tPrice2.Text)
    End Sub

    Private Sub tPrice3_TextChanged(sender As Object, e As EventArgs) Handles tPrice3.TextChanged
        If (FitsInteger(tPrice3.Text) = True) Then iPrice(3) = CInt(tPrice3.Text)
    End Sub

    Private Sub tPrice4_TextChanged(sender As Object, e As EventArgs) Handles tPrice4.TextChanged
        If (FitsInteger(tPrice4.Text) = True) Then iPrice(4) = CInt(tPrice4.Text)
    End Sub

    Private Sub tPrice5_TextChanged(sender As Object, e As EventArgs) Handles tPrice5.TextChanged
        If (FitsInteger(tPrice5.Text) = True) Then iPrice(5) = CInt(tPrice5.Text)
    End Sub

    Private Sub tPrice6_TextChanged(sender As Object, e As EventArgs) Handles tPrice6.TextChanged
        If (FitsInteger(tPrice6.Text) = True) Then iPrice(6) = CInt(tPrice6.Text)
    End Sub

    Private Sub tPrice7_TextChanged(sender As Object, e As EventArgs) Handles tPrice7.TextChanged
        If (FitsInteger(tPrice7.Text) = True) Then iPrice(7) = CInt(tPrice7.Text)
    End Sub

    Private Sub tPrice8_TextChanged(sender As Object, e As EventArgs) Handles tPrice8.TextChanged
        If (FitsInteger(tPrice8.Text) = True) Then iPrice(8) = CInt(tPrice8.Text)
    End Sub

    Private Sub tPrice9_TextChanged(sender As Object, e As EventArgs) Handles tPrice9.TextChanged
        If (FitsInteger(tPrice9.Text) = True) Then iPrice(9) = CInt(tPrice9.Text)
    End Sub

    Private Sub tPrice10_TextChanged(sender As Object, e As EventArgs) Handles tPrice10.TextChanged
        If (FitsInteger(tPrice10.Text) = True) Then iPrice(10) = CInt(tPrice10.Text)
    End Sub
    ''' <summary>
    ''' Writes all ten staged names and prices back into cItems.cCarpentry, including rows the user
    ''' did not touch. Those rows get back the values they were loaded with, unless a price box was
    ''' edited into text that was later rejected, in which case the last accepted price is stored.
    ''' </summary>
    Private Sub SetNewItems()
        For i = 1 To 10
            cItems.cCarpentry(i).sItem = sItem(i)
            cItems.cCarpentry(i).iPrice = iPrice(i)
        Next i
    End Sub
    ''' <summary>
    ''' Fills the boxes and staging arrays before the user can edit, so the arrays match cItems when
    ''' editing starts.
    ''' </summary>
    Private Sub CarpenteryUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetInitialFields()
    End Sub

    ''' <summary>
    ''' Closes without calling SetNewItems, so cItems.cCarpentry keeps its previous values.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Commits the staged values before closing. Reversing these two calls would not drop the
    ''' commit in itself, but keeping the commit first makes the saved values independent of what
    ''' Close triggers.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        SetNewItems()
        Me.Close()
    End Sub
End Class
