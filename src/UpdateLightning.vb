''' <summary>
''' Lets the user edit the names and prices in slots 1 to 10 of cItems.cLight through ten pairs of
''' text boxes. On load, each slot's name and price go into its text boxes and into two private
''' buffer arrays. The TextChanged handlers keep each buffer entry in step with its box as the user
''' types. Nothing is written back to cItems.cLight until OK, which copies all ten buffered pairs
''' and closes; Cancel closes without writing, so any edits are dropped.
''' </summary>
Public Class UpdateLightning
    ''' <summary>
    ''' Staging copy of the ten names, indexed 1 to 10 to match tName1 to tName10. The bound of 10
    ''' also creates element 0, which is never read or written.
    ''' </summary>
    Private sItem(10) As String
    ''' <summary>
    ''' Staging copy of the ten prices, indexed like sItem. Each entry holds the last value that
    ''' passed FitsInteger, or the loaded value if no edit has passed.
    ''' </summary>
    Private iPrice(10) As Integer
    ''' <summary>
    ''' Setting each Text property can raise that box's TextChanged handler, which writes the buffer
    ''' too. The buffer assignment that follows still matters when the text is unchanged and no
    ''' event fires. Each Integer price is turned into text implicitly, so 25 shows as "25".
    ''' </summary>
    Private Sub SetInitialFields()
        tName1.Text = cItems.cLight(1).sItem
        sItem(1) = cItems.cLight(1).sItem
        tPrice1.Text = cItems.cLight(1).iPrice
        iPrice(1) = cItems.cLight(1).iPrice
        tName2.Text = cItems.cLight(2).sItem
        sItem(2) = cItems.cLight(2).sItem
        tPrice2.Text = cItems.cLight(2).iPrice
        iPrice(2) = cItems.cLight(2).iPrice
        tName3.Text = cItems.cLight(3).sItem
        sItem(3) = cItems.cLight(3).sItem
        tPrice3.Text = cItems.cLight(3).iPrice
        iPrice(3) = cItems.cLight(3).iPrice
        tName4.Text = cItems.cLight(4).sItem
        sItem(4) = cItems.cLight(4).sItem
        tPrice4.Text = cItems.cLight(4).iPrice
        iPrice(4) = cItems.cLight(4).iPrice
        tName5.Text = cItems.cLight(5).sItem
        sItem(5) = cItems.cLight(5).sItem
        tPrice5.Text = cItems.cLight(5).iPrice
        iPrice(5) = cItems.cLight(5).iPrice
        tName6.Text = cItems.cLight(6).sItem
        sItem(6) = cItems.cLight(6).sItem
        tPrice6.Text = cItems.cLight(6).iPrice
        iPrice(6) = cItems.cLight(6).iPrice
        tName7.Text = cItems.cLight(7).sItem
        sItem(7) = cItems.cLight(7).sItem
        tPrice7.Text = cItems.cLight(7).iPrice
        iPrice(7) = cItems.cLight(7).iPrice
        tName8.Text = cItems.cLight(8).sItem
        sItem(8) = cItems.cLight(8).sItem
        tPrice8.Text = cItems.cLight(8).iPrice
        iPrice(8) = cItems.cLight(8).iPrice
        tName9.Text = cItems.cLight(9).sItem
        sItem(9) = cItems.cLight(9).sItem
        tPrice9.Text = cItems.cLight(9).iPrice
        iPrice(9) = cItems.cLight(9).iPrice
        tName10.Text = cItems.cLight(10).sItem
        sItem(10) = cItems.cLight(10).sItem
        tPrice10.Text = cItems.cLight(10).iPrice
        iPrice(10) = cItems.cLight(10).iPrice
    End Sub
    ''' <summary>
    ''' Load is the only caller, so the buffers match cItems.cLight each time the form opens.
    ''' </summary>
    Private Sub UpdateLightning_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetInitialFields()
    End Sub
    ''' <summary>
    ''' Each change to a name is stored exactly as typed, an empty string included, with no check.
    ''' The handlers for boxes 2 to 10 do the same for their own slot.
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
    ''' <summary>
    ''' Non-numeric text, or a number outside the Integer range, keeps the last numeric value, so
    ''' typing "12" then "12a", or clearing the box, still saves 12.
    ''' </summary>
    Private Sub tPrice1_TextChanged(sender As Object, e As EventArgs) Handles tPrice1.TextChanged
        If FitsInteger(tPrice1.Text) Then
            ' CInt rounds to the nearest even integer on a tie: "12.5" gives 12, "13.5" gives 14.
            iPrice(1) = CInt(tPrice1.Text)
        End If
    End Sub
    ''' <summary>
    ''' Follows the same rule as tPrice1, for slot 2. Slots 3 to 10 repeat it with their own box and
    ''' index.
    ''' </summary>
    Private Sub tPrice2_TextChanged(sender As Object, e As EventArgs) Handles tPrice2.TextChanged
        If FitsInteger(tPrice2.Text) Then
            iPrice(2) = CInt(tPrice2.Text)
        End If
    End Sub
    Private Sub tPrice3_TextChanged(sender As Object, e As EventArgs) Handles tPrice3.TextChanged
        If FitsInteger(tPrice3.Text) Then
            iPrice(3) = CInt(tPrice3.Text)
        End If
    End Sub
    Private Sub tPrice4_TextChanged(sender As Object, e As EventArgs) Handles tPrice4.TextChanged
        If FitsInteger(tPrice4.Text) Then
            iPrice(4) = CInt(tPrice4.Text)
        End If
    End Sub
    Private Sub tPrice5_TextChanged(sender As Object, e As EventArgs) Handles tPrice5.TextChanged
        If FitsInteger(tPrice5.Text) Then
            iPrice(5) = CInt(tPrice5.Text)
        End If
    End Sub
    Private Sub tPrice6_TextChanged(sender As Object, e As EventArgs) Handles tPrice6.TextChanged
        If FitsInteger(tPrice6.Text) Then
            iPrice(6) = CInt(tPrice6.Text)
        End If
    End Sub
    Private Sub tPrice7_TextChanged(sender As Object, e As EventArgs) Handles tPrice7.TextChanged
        If FitsInteger(tPrice7.Text) Then
            iPrice(7) = CInt(tPrice7.Text)
        End If
    End Sub
    Private Sub tPrice8_TextChanged(sender As Object, e As EventArgs) Handles tPrice8.TextChanged
        If FitsInteger(tPrice8.Text) Then
            iPrice(8) = CInt(tPrice8.Text)
        End If
    End Sub
    Private Sub tPrice9_TextChanged(sender As Object, e As EventArgs) Handles tPrice9.TextChanged
        If FitsInteger(tPrice9.Text) Then
            iPrice(9) = CInt(tPrice9.Text)
        End If
    End Sub
    Private Sub tPrice10_TextChanged(sender As Object, e As EventArgs) Handles tPrice10.TextChanged
        If FitsInteger(tPrice10.Text) Then
            iPrice(10) = CInt(tPrice10.Text)
        End If
    End Sub
    ''' <summary>
    ''' Writes all ten slots, changed or not, so a slot the user never edited is written back with
    ''' the value it was loaded with. The loop runs from 1 to 10, which skips the unused element 0.
    ''' </summary>
    Private Sub SetNewItems()
        For f = 1 To 10
            cItems.cLight(f).sItem = sItem(f)
            cItems.cLight(f).iPrice = iPrice(f)
        Next f
    End Sub
    ''' <summary>
    ''' Closing without calling SetNewItems leaves cItems.cLight as it was, and the buffered edits
    ''' go away with the form.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Copies whatever the buffers hold with no further check. A price box left with bad text
        ' therefore commits its last accepted number, not an error.
        SetNewItems()
        Me.Close()
    End Sub
End Class
