''' <summary>
''' Checks the Set Discounts dialog's refusals and the totals that Calculate shows on the main page,
''' using the real forms. Each test starts a fresh main page and places an order through the
''' Departments dialog. It then presses btnCalc and compares the sum, discount and total labels.
''' </summary>
Public Class CalculateTests

    ''' <summary>
    ''' Set Discounts with first percentage and count, second percentage and count, and membership
    ''' percentage; closes the dialog when a message refuses them, and returns that message.
    ''' </summary>
    Private Shared Function EnterDiscounts(main As mainPage, ParamArray values() As String) As String
        Dim refused As String = Nothing
        ' The answer is set up before SetItemNumber is clicked, because that click waits inside
        ' the modal dialog until the timer answers it.
        Answer(Of SetDiscounts)(Sub(s)
                                    s.txtLimit1Percent.Text = values(0) : s.txtlimit1amount.Text = values(1)
                                    s.txtLimit2Percent.Text = values(2) : s.txtlimit2amount.Text = values(3)
                                    s.txtMembershipPercent.Text = values(4)
                                    refused = Message(AddressOf s.btnOK.PerformClick)
                                    ' A refused entry leaves the dialog open, so closing it here
                                    ' lets the click on SetItemNumber return.
                                    If refused IsNot Nothing Then s.Close()
                                End Sub)
        main.SetItemNumber.PerformClick()
        Return refused
    End Function

    Private Shared Function Totals(main As mainPage) As String()
        main.btnCalc.PerformClick()
        Return {main.sum.Text, main.discount.Text, main.SumAfterDiscount.Text}
    End Function

    <Fact>
    Sub SetDiscountsRefusesBadEntriesAndShowsGoodOnes()
        Using main = StartMain()
            ' The three refused calls each break one rule: a non-numeric count, a first count of 9
            ' above the second count of 8, and membership at 60, above the 50% cap.
            Assert.Equal("Please enter numbers only", EnterDiscounts(main, "5", "three", "10", "8", "10"))
            Assert.Equal("High Limit should be higher than Low Limit", EnterDiscounts(main, "5", "9", "10", "8", "10"))
            Assert.Equal("Maximum Discount Allowed: 50%", EnterDiscounts(main, "5", "3", "10", "8", "60"))
            ' After the refusals the value still equals its starting 5, so none of the refused
            ' entries was stored.
            Assert.Equal(5, cDiscountDetails.iItemsLowThreshold)
            Assert.Null(EnterDiscounts(main, "5", "3", "10", "8", "10"))
            Assert.Equal("5% discount for over 3 Items", main.NumberOfItemsOne.Text)
            Assert.Equal("10% discount for over 8 Items", main.NumberOfItemsDiscountTwo.Text)
        End Using
    End Sub

    <Fact>
    Sub CalculateTakesTheItemCountPercentageOfItsTier()
        Using main = StartMain()
            EnterDiscounts(main, "5", "3", "10", "8", "10")
            Answer(Of ItemPickCategories)(Sub(d)
                                              ' Four of Lighting's fifth item, which costs 155
                                              ' each (OrderTests shows two of them cost 310), give
                                              ' the 620 sum.
                                              Buy(Of LightningItems)(d.Lighting, 5, "4")
                                              d.Back.PerformClick()
                                          End Sub)
            main.SetCategories.PerformClick()
            ' Four items pass the first tier's count of 3 but not the second tier's count of 8.
            Assert.Equal({"Sum: 620", "Discount: 89", "Total: 531"}, Totals(main))
            Assert.Equal("Number of Items: 4", main.ItemNumber.Text)
            ' Both tiers at the same percentage still give it.
            EnterDiscounts(main, "5", "3", "5", "8", "10")
            Assert.Equal({"Sum: 620", "Discount: 89", "Total: 531"}, Totals(main))
        End Using
    End Sub

    <Fact>
    Sub CalculateAddsMembershipOnTopOfTheOtherDiscounts()
        Using main = OrderTests.StartWithFansAndWrenches()
            ' The sum of 1920 is 1560 for three fans plus 360 for two wrenches.
            Assert.Equal({"Sum: 1920", "Discount: 278", "Total: 1642"}, Totals(main))
            main.membership.Checked = True
            ' The discount grows by 164, which is 10% of the 1642 left after the other discounts,
            ' with the fraction dropped.
            Assert.Equal({"Sum: 1920", "Discount: 442", "Total: 1478"}, Totals(main))
        End Using
    End Sub

    <Fact>
    Sub CalculateWithASpecialSaleTakesOnlyItsPercentage()
        Using main = OrderTests.StartWithFansAndWrenches()
            DiscountDialogTests.SetSpecial(main, True, "15")
            ' The discount is 1920 × 15% = 288, so the special sale alone gives the whole
            ' discount. The special labels show the same three values.
            Assert.Equal({"sum: 1920", "Discount: 288", "Total: 1632"}, Totals(main))
            Assert.Equal({"sum: 1920", "Discount: 288", "Total: 1632"}, {main.lSumSpecial.Text, main.lDiscountSpecial.Text, main.lTotalSpecial.Text})
        End Using
    End Sub

    <Fact>
    Sub CalculateCountsAnEmptyRegularItemCountAsNone()
        Using main = OrderTests.StartWithFansAndWrenches()
            ' With the regular item count blank, the expected totals match those of an untouched
            ' order.
            main.txtRegAmount.Text = ""
            Assert.Equal({"Sum: 1920", "Discount: 278", "Total: 1642"}, Totals(main))
        End Using
    End Sub
End Class
