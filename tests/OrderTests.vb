''' <summary>
''' Checks that orders made in the Departments dialog reach the main page's per-department summary.
''' Orders go through item forms opened by department buttons, and Back hands them to the main page.
''' Summary collects the count, sum, discount and total labels for Lighting and Plumbing, and count
''' and sum for Carpentry.
''' </summary>
Public Class OrderTests

    ''' <summary>
    ''' In the Departments dialog: 3 × "Ceiling fan with light" in Lighting and 2 × "Wrench" in
    ''' Plumbing, then Back.
    ''' </summary>
    Private Shared Sub OrderFansAndWrenches(d As ItemPickCategories)
        ' Three of Lighting's item 1 and two of Plumbing's item 4.
        Buy(Of LightningItems)(d.Lighting, 1, "3")
        Buy(Of PlumbingItems)(d.Plumbing, 4, "2")
        d.Back.PerformClick()
    End Sub

    ''' <summary>
    ''' Starts the main page and orders fans and wrenches through Select Items.
    ''' </summary>
    Friend Shared Function StartWithFansAndWrenches() As mainPage
        Dim main = StartMain()
        ' The answer must be set up before the click, since SetCategories shows the dialog
        ' modally.
        Answer(Of ItemPickCategories)(AddressOf OrderFansAndWrenches)
        main.SetCategories.PerformClick()
        Return main
    End Function

    Private Shared Function Summary(main As mainPage) As String()
        Return {main.LightingItems.Text, main.LightingSum.Text, main.LightingDiscount.Text, main.LightingTotal.Text,
                main.PlumbingItems.Text, main.PlumbingSum.Text, main.PlumbingDiscount.Text, main.PlumbingTotal.Text,
                main.CarpentryItems.Text, main.CarpentrySum.Text}
    End Function

    <Fact>
    Sub SelectItemsHandsTheOrderToTheMainPage()
        Using main = StartWithFansAndWrenches()
            ' Lighting: 3 × 520 = 1560, less 10% = 1404. Plumbing: 2 × 180 = 360, less 10% = 324.
            ' Carpentry was not touched, so its count and sum are 0.
            Assert.Equal({"3", "1560", "10%", "1404", "2", "360", "10%", "324", "0", "0"}, Summary(main))
        End Using
    End Sub

    <Fact>
    Sub ByDepartmentMenuTakesAChangedDiscountOnBack()
        Using main = StartWithFansAndWrenches()
            Answer(Of ItemPickCategories)(Sub(d)
                                              Answer(Of CategoryChange)(Sub(c)
                                                                            c.txtDiscount.Text = "20"
                                                                            c.btnOK.PerformClick()
                                                                        End Sub)
                                              d.LightingChange.PerformClick()
                                              d.Back.PerformClick()
                                          End Sub)
            ' The By Department menu opens the same dialog. The order already placed stays, and
            ' only the Lighting percentage changes.
            main.ByDepartmentToolStripMenuItem.PerformClick()
            ' 20% of 1560 is 312, leaving 1248, while Plumbing keeps 10%.
            Assert.Equal({"3", "1560", "20%", "1248", "2", "360", "10%", "324", "0", "0"}, Summary(main))
        End Using
    End Sub

    <Fact>
    Sub ClosingTheDepartmentsDialogLeavesTheMainPageAsItWas()
        Using main = StartMain()
            Answer(Of ItemPickCategories)(Sub(d)
                                              Buy(Of LightningItems)(d.Lighting, 1, "3")
                                              ' Closing the dialog, rather than pressing Back,
                                              ' drops the purchase, so every count and sum stays
                                              ' at 0.
                                              d.Close()
                                          End Sub)
            main.SetCategories.PerformClick()
            Assert.Equal({"0", "0", "10%", "0", "0", "0", "10%", "0", "0", "0"}, Summary(main))
        End Using
    End Sub

    <Fact>
    Sub ItemFormTotalsLinesAndHandsCountAndSumToTheOrder()
        Using main = StartMain()
            Dim items As New LightningItems
            ' Show, unlike ShowDialog, does not block, so the form is driven directly without a
            ' timer.
            items.Show()
            items.txtItem1.Text = "3"
            items.txtItem2.Text = "abc"
            items.txtItem5.Text = "2"
            ' Line totals follow the typed text: 3 × 520 = 1560, the non-numeric "abc" gives 0,
            ' and 2 × 155 = 310.
            Assert.Equal({"1560", "0", "310"}, {items.lTotel1.Text, items.lTotel2.Text, items.lTotel5.Text})
            items.btnCalc.PerformClick()
            Assert.Equal("1870", items.lSumTotal.Text)
            items.btnOK.PerformClick()
            Assert.Equal(1870, cOrderDetails.iLightSumBefore)
            ' The count of 5 is 3 + 2, and the "abc" line adds no items.
            Assert.Equal(5, cOrderDetails.iLightItemCount)
            Assert.True(bOK)
        End Using
    End Sub

    <Fact>
    Sub ClearingAQuantityTakesTheItemOutOfTheStoredOrder()
        Using main = StartMain()
            For Each items As Form In {New LightningItems, New CarpentaryItems, New PlumbingItems}
                items.Show()
                items.Controls("txtItem1").Text = "3"
                ' Blanking a quantity after entering 3 must reset the stored amount, not keep the
                ' 3.
                items.Controls("txtItem1").Text = ""
                items.Close()
            Next
            Assert.Equal({0UI, 0UI, 0UI}, {cItems.cLight(1).iAmount, cItems.cCarpentry(1).iAmount, cItems.cPlumnbing(1).iAmount})
        End Using
    End Sub
End Class
