''' <summary>
''' Checks the main page's state on a fresh start and the About box. The defaults checked are the
''' title, Lighting's 10%, the low threshold of 5, membership of 10 and the first Lighting item's
''' name.
''' </summary>
Public Class StartTests

    <Fact>
    Sub StartShowsTheWindowWithItsDefaultDiscounts()
        Using main = StartMain()
            Assert.Equal("Retail Discount Calculator", main.Text)
            Assert.Equal("10%", main.LightingDiscount.Text)
            Assert.Equal(5, cDiscountDetails.iItemsLowThreshold)
            Assert.Equal(10, cDiscountDetails.iMembership)
            Assert.Equal("Ceiling fan with light", cItems.cLight(1).sItem)
        End Using
    End Sub

    <Fact>
    Sub AboutShowsNameAndVersionAndOkClosesIt()
        Using main = StartMain()
            Dim name = "", version = ""
            Answer(Of AboutBox1)(Sub(a)
                                     name = a.lName.Text : version = a.lVersion.Text
                                     a.btnOK.PerformClick()
                                 End Sub)
            main.AboutToolStripMenuItem.PerformClick()
            Assert.Equal("Retail Discount Calculator", name)
            ' AboutBox1 writes "Version " followed by the assembly version, so only the leading
            ' 1.0 is checked.
            Assert.StartsWith("Version 1.0", version)
            ' Pressing OK must leave no About box open.
            Assert.Empty(Application.OpenForms.OfType(Of AboutBox1)())
        End Using
    End Sub
End Class
