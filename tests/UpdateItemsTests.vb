''' <summary>
''' Checks the three update dialogs, which rename items and reprice them in cItems. A change has to
''' reach the item forms and the main page. Cancel must leave the stored items as they were, and a
''' price that is not numeric or too large leaves the last good value in place.
''' </summary>
Public Class UpdateItemsTests

    <Fact>
    Sub UpdatedItemIsSoldThroughThePromotedItemsMenu()
        Using main = StartMain()
            Answer(Of UpdatePlumbing)(Sub(u)
                                          u.tName1.Text = "Copper Pipe 2 Inch" : u.tPrice1.Text = "95"
                                          u.btnOK.PerformClick()
                                      End Sub)
            ' The update dialog opens modally, so its answer is set up before this click.
            main.UpdatePlumbingToolStripMenuItem1.PerformClick()
            Dim shown = {"", "", ""}
            Answer(Of PlumbingItems)(Sub(p)
                                         p.txtItem1.Text = "2"
                                         shown = {p.lName1.Text, p.lItem1.Text, p.lTotel1.Text}
                                         p.btnOK.PerformClick()
                                     End Sub)
            ' This menu opens PlumbingItems, where the renamed item should appear.
            main.PlumbingToolStripMenuItem.PerformClick()
            ' With the new price, 2 × 95 = 190.
            Assert.Equal({"Copper Pipe 2 Inch", "95", "190"}, shown)
            Assert.Equal({"2", "190"}, {main.PlumbingItems.Text, main.PlumbingSum.Text})
        End Using
    End Sub

    <Fact>
    Sub UpdateFormsDropEditsOnCancelAndKeepTheLastNumericPrice()
        Using main = StartMain()
            Answer(Of UpdateLightning)(Sub(u)
                                           u.tName1.Text = "Renamed" : u.tPrice1.Text = "1"
                                           u.btnCancel.PerformClick()
                                       End Sub)
            main.UpdateLightingToolStripMenuItem.PerformClick()
            Assert.Equal("Ceiling fan with light", cItems.cLight(1).sItem)
            ' 520 is the starting price of Lighting's item 1, untouched by the cancelled edit.
            Assert.Equal(520, cItems.cLight(1).iPrice)

            Answer(Of CarpenteryUpdate)(Sub(u)
                                            ' The test expects "9x", which is not numeric, to
                                            ' leave the last numeric entry of 99 as the price.
                                            u.tPrice1.Text = "99" : u.tPrice1.Text = "9x"
                                            u.btnOK.PerformClick()
                                        End Sub)
            main.UpdateCarpenteryToolStripMenuItem.PerformClick()
            Assert.Equal(99, cItems.cCarpentry(1).iPrice)
        End Using
    End Sub

    <Fact>
    Sub UpdateItemsButtonShowsTheNewPriceInTheItemForm()
        Using main = StartMain()
            Dim price = ""
            Answer(Of LightningItems)(Sub(l)
                                          ' Set up inside the item form's answer, because
                                          ' btnUpdate opens UpdateLightning modally over that
                                          ' form.
                                          Answer(Of UpdateLightning)(Sub(u)
                                                                         u.tPrice2.Text = "120"
                                                                         u.btnOK.PerformClick()
                                                                     End Sub)
                                          l.btnUpdate.PerformClick()
                                          price = l.lItem2.Text
                                          l.Close()
                                      End Sub)
            main.LightingToolStripMenuItem.PerformClick()
            Assert.Equal("120", price)
        End Using
    End Sub

    <Fact>
    Sub UpdateFormsKeepThePriceWhenANumberIsTooLarge()
        Using main = StartMain()
            For Each update As Form In {New UpdateLightning, New UpdatePlumbing, New CarpenteryUpdate}
                update.Show()
                ' 99999999999 is beyond Integer.MaxValue (2147483647), so FitsInteger is False for
                ' it and CInt cannot take it.
                update.Controls("tPrice1").Text = "99999999999"
                CType(update.Controls("btnOK"), Button).PerformClick()
            Next
            ' These are the three starting prices, kept unchanged.
            Assert.Equal({520, 75, 75}, {cItems.cLight(1).iPrice, cItems.cPlumnbing(1).iPrice, cItems.cCarpentry(1).iPrice})
        End Using
    End Sub
End Class
