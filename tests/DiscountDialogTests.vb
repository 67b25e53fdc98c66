''' <summary>
''' Checks the Special Sale dialog and the department Change dialog through their main-page effects.
''' Each helper answers the modal dialogs from a timer, set up before the click that opens them. If
''' a message refuses the entry, the helper cancels the dialog and returns the message text.
''' </summary>
Public Class DiscountDialogTests

    ''' <summary>
    ''' Set Special Discount with the check box and percentage given, then OK, or Cancel when a
    ''' message refuses the entry; returns that message.
    ''' </summary>
    Friend Shared Function SetSpecial(main As mainPage, special As Boolean, percent As String) As String
        Dim refused As String = Nothing
        Answer(Of SetSale)(Sub(s)
                               s.chkSpecial.Checked = special : s.txtSpecialPercent.Text = percent
                               refused = Message(AddressOf s.btnOK.PerformClick)
                               ' Cancel, rather than Close, is what ends the modal dialog after a
                               ' refused entry here.
                               If refused IsNot Nothing Then s.btnCancel.PerformClick()
                           End Sub)
        ' SetSpecial opens the dialog modally, so this call returns only after the timer's answer
        ' has closed it.
        main.SetSpecial.PerformClick()
        Return refused
    End Function

    <Fact>
    Sub SpecialSaleShowsOnTheMainPageAndRefusesNonNumbers()
        Using main = StartMain()
            Assert.Null(SetSpecial(main, True, "15"))
            Assert.Equal("15%", main.SpecialDiscount.Text)

            ' A refused entry stores nothing, so the label and the stored 15 stay as they were.
            Assert.Equal("Please enter numbers only", SetSpecial(main, True, "abc"))
            Assert.Equal("15%", main.SpecialDiscount.Text)
            Assert.Equal(15, cDiscountDetails.iSpecialDiscount)

            SetSpecial(main, False, "15")
            ' When the box is unchecked, the label reads "no" whatever percentage is typed.
            Assert.Equal("no", main.SpecialDiscount.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Select Items, Change on Lighting with the given text (Cancel when refused), then Back;
    ''' returns the message, if any, and the Lighting label in the Departments dialog.
    ''' </summary>
    Private Function ChangeLighting(main As mainPage, percent As String) As String()
        Dim refused As String = Nothing, label = ""
        Answer(Of ItemPickCategories)(Sub(d)
                                          ' This inner answer is set up inside the Departments
                                          ' dialog, before LightingChange opens CategoryChange on
                                          ' top of it.
                                          Answer(Of CategoryChange)(Sub(c)
                                                                        c.txtDiscount.Text = percent
                                                                        refused = Message(AddressOf c.btnOK.PerformClick)
                                                                        If refused IsNot Nothing Then c.btnCancel.PerformClick()
                                                                    End Sub)
                                          d.LightingChange.PerformClick()
                                          ' The label is read while the Departments dialog is
                                          ' still open, after the Change dialog has closed.
                                          label = d.LightingDiscount.Text
                                          d.Back.PerformClick()
                                      End Sub)
        main.SetCategories.PerformClick()
        Return {refused, label}
    End Function

    <Fact>
    Sub DepartmentChangeSetsTheDiscountAndRefusesNonNumbers()
        Using main = StartMain()
            Assert.Equal({Nothing, "20%"}, ChangeLighting(main, "20"))
            Assert.Equal(20, cDiscountDetails.iLightingDiscount)
            ' In the newly opened dialog the test expects the label to read 10% while the stored
            ' Lighting discount stays 20.
            Assert.Equal({"Please enter numbers only", "10%"}, ChangeLighting(main, "x"))
            Assert.Equal(20, cDiscountDetails.iLightingDiscount)
        End Using
    End Sub
End Class
