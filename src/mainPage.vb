''' <summary>
''' Runs a department-store discount calculator. Menu and button handlers open modal dialogs for
''' picking items, setting department categories, item-count discounts and a special sale. After
''' those dialogs close, the handlers copy the shared state in glbls.cDiscountDetails and
''' glbls.cOrderDetails onto labels. The labels then serve as the working copy: SetDiscountClass
''' parses their text back into the shared objects, SetOrderDetails hands department, general, item
''' and special figures to cOrderDetails, and UpdateDepartments and calcDiscount derive totals from
''' both. Load must seed defaults with initializeDiscountClass before SetOrderDetails first reads
''' them.
''' </summary>
Public Class mainPage

    ''' <summary>
    ''' ShowDialog blocks until the categories dialog closes, so ShowOrder only reads the shared
    ''' objects after the dialog is gone.
    ''' </summary>
    Private Sub callCategories()
        Dim categoriesPage As New ItemPickCategories
        categoriesPage.Activate()
        Dim result As DialogResult = categoriesPage.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then ShowOrder() ' only update department descriptions on OK

    End Sub

    ''' <summary>
    ''' Shows the department discounts and the order that the item forms handed to cOrderDetails.
    ''' </summary>
    Private Sub ShowOrder()
        ' The "%" suffix added here is stripped again by NoPrecentMark in SetDiscountClass, so the
        ' two formats must stay in step.
        LightingDiscount.Text = glbls.cDiscountDetails.iLightingDiscount & "%"
        CarpentryDiscount.Text = glbls.cDiscountDetails.iCarpenteryDiscount & "%"
        PlumbingDiscount.Text = glbls.cDiscountDetails.iPlumbingDiscount & "%"
        LightingItems.Text = glbls.cOrderDetails.iLightItemCount 'lighting
        LightingSum.Text = glbls.cOrderDetails.iLightSumBefore
        PlumbingItems.Text = glbls.cOrderDetails.iPlumbingItemCount 'plumbing
        PlumbingSum.Text = glbls.cOrderDetails.iPlumbingBefore
        CarpentryItems.Text = glbls.cOrderDetails.iCapenterItemCount 'carpentry
        CarpentrySum.Text = glbls.cOrderDetails.iCarpenterBefore
        ' UpdateDepartments re-parses the labels written just above, so every label must be filled
        ' before this call.
        UpdateDepartments()
        glbls.cOrderDetails.SetGeneral(txtRegSum.Text, txtRegAmount.Text)
    End Sub

    ''' <summary>
    ''' Unlike callCategories, the outcome is taken from the shared glbls.bOK flag and not from the
    ''' DialogResult.
    ''' </summary>
    Private Sub callItems(frm As Form)
        frm.Activate() : frm.ShowDialog()
        ' The item forms set bOK only when they close with OK.
        If glbls.bOK Then ShowOrder()
    End Sub

    ''' <summary>
    ''' Each menu handler builds a new form instance, so a dialog starts fresh on every opening.
    ''' </summary>
    Private Sub LightingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LightingToolStripMenuItem.Click
        callItems(New LightningItems)
    End Sub

    Private Sub PlumbingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlumbingToolStripMenuItem.Click
        callItems(New PlumbingItems)
    End Sub

    Private Sub CarpernteryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CarpernteryToolStripMenuItem.Click
        callItems(New CarpentaryItems)
    End Sub

    ''' <summary>
    ''' Nothing on the main form is refreshed after an update dialog; the labels keep their values
    ''' until the next ShowOrder.
    ''' </summary>
    Private Sub callUpdate(frm As Form)
        frm.Activate() : frm.ShowDialog()
    End Sub

    Private Sub UpdateLightingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateLightingToolStripMenuItem.Click
        callUpdate(New UpdateLightning)
    End Sub

    Private Sub UpdateCarpenteryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateCarpenteryToolStripMenuItem.Click
        callUpdate(New CarpenteryUpdate)
    End Sub

    Private Sub UpdatePlumbingToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles UpdatePlumbingToolStripMenuItem1.Click
        callUpdate(New UpdatePlumbing)
    End Sub

    Private Sub SetCategories_Click(sender As Object, e As EventArgs) Handles SetCategories.Click
        callCategories()
    End Sub

    ''' <summary>
    ''' UpdateDiscounts runs whatever way the dialog closed, since the result of ShowDialog is not
    ''' checked.
    ''' </summary>
    Private Sub callDiscounts()
        Dim SetDisc As New SetDiscounts
        SetDisc.Activate() : SetDisc.ShowDialog()
        UpdateDiscounts()
    End Sub

    Private Sub SetItemNumber_Click(sender As Object, e As EventArgs) Handles SetItemNumber.Click
        callDiscounts()
    End Sub

    Private Sub callSpecial()
        Dim salePage As New SetSale
        salePage.Activate()
        Dim result As DialogResult = salePage.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then
            ' The "no" written here is the text SetDiscountClass treats as no special. On Cancel
            ' the label keeps its previous value.
            If glbls.cDiscountDetails.bHasSpecial = True Then SpecialDiscount.Text = glbls.cDiscountDetails.iSpecialDiscount & "%" Else SpecialDiscount.Text = "no"

        End If

    End Sub

    ''' <summary>
    ''' SetDiscountClass passes these texts through GetFirstWord and NoPrecentMark to recover the
    ''' percentages, so the percentage must remain the leading word. The thresholds are shown here
    ''' but are never read back from the labels.
    ''' </summary>
    Private Sub UpdateDiscounts()
        NumberOfItemsOne.Text = glbls.cDiscountDetails.iItemsLowDiscount & "% discount for over " & glbls.cDiscountDetails.iItemsLowThreshold & " Items"
        NumberOfItemsDiscountTwo.Text = glbls.cDiscountDetails.iItemHighDiscount & "% discount for over " & glbls.cDiscountDetails.iItemsHighThreshold & " Items"
        Memebership.Text = glbls.cDiscountDetails.iMembership & "% discount for memberships card holders"
    End Sub

    Private Sub SetSpecial_Click(sender As Object, e As EventArgs) Handles SetSpecial.Click
        callSpecial()
    End Sub

    Private Sub ByDepartmentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByDepartmentToolStripMenuItem.Click
        callCategories()
    End Sub

    Private Sub ByItemNumberToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByItemNumberToolStripMenuItem.Click
        callDiscounts()
    End Sub

    Private Sub SpecialSaleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SpecialSaleToolStripMenuItem.Click
        callSpecial()
    End Sub


    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim aboutPage As New AboutBox1
        aboutPage.Activate() : aboutPage.ShowDialog()
    End Sub

#Region "set class variables"

    ''' <summary>
    ''' Copies what the labels show back into the shared objects. Department labels go through
    ''' implicit String to Integer conversion, so non-numeric text there raises
    ''' InvalidCastException.
    ''' </summary>
    Private Sub SetDiscountClass()
        glbls.cDiscountDetails.iLightingDiscount = glbls.cDiscountDetails.NoPrecentMark(LightingDiscount.Text)
        glbls.cDiscountDetails.iPlumbingDiscount = glbls.cDiscountDetails.NoPrecentMark(PlumbingDiscount.Text)
        glbls.cDiscountDetails.iCarpenteryDiscount = glbls.cDiscountDetails.NoPrecentMark(CarpentryDiscount.Text)

        ' Only the register amount is validated: an empty or non-numeric entry counts as 0 items.
        If IsNumeric(txtRegAmount.Text) Then
            glbls.cOrderDetails.iGenItemCount = txtRegAmount.Text
        Else
            glbls.cOrderDetails.iGenItemCount = 0
        End If


        Dim LightingItemCount As Integer
        Dim GenItemCount As Integer
        Dim CarperntryItemCount As Integer
        Dim PlumbingItemCount As Integer

        ' The department counts are read back from the labels that callCategories fills, and the
        ' text is converted implicitly to Integer.
        LightingItemCount = LightingItems.Text
        GenItemCount = glbls.cOrderDetails.iGenItemCount
        CarperntryItemCount = CarpentryItems.Text
        PlumbingItemCount = PlumbingItems.Text
        ' With 3 general, 2 lighting, 1 carpentry and 4 plumbing items, the total is 10, and that
        ' total drives the item-count discount.
        glbls.cOrderDetails.iTotalItemCount = GenItemCount + LightingItemCount + CarperntryItemCount + PlumbingItemCount

        'special
        ' A special is detected only through the label text: "no" or "No" means none. Any other
        ' text is parsed as a percentage, such as "15%" as written by callSpecial.
        If SpecialDiscount.Text = "no" Or SpecialDiscount.Text = "No" Then
            glbls.cDiscountDetails.bHasSpecial = False
            glbls.cDiscountDetails.iSpecialDiscount = 0
        Else
            glbls.cDiscountDetails.bHasSpecial = True
            glbls.cDiscountDetails.iSpecialDiscount = glbls.cDiscountDetails.NoPrecentMark(SpecialDiscount.Text)
        End If


        'member

        glbls.cDiscountDetails.bMembership = membership.Checked
        glbls.cDiscountDetails.iItemsLowDiscount = glbls.cDiscountDetails.NoPrecentMark(glbls.cDiscountDetails.GetFirstWord(NumberOfItemsOne.Text))
        glbls.cDiscountDetails.iItemHighDiscount = glbls.cDiscountDetails.NoPrecentMark(glbls.cDiscountDetails.GetFirstWord(NumberOfItemsDiscountTwo.Text))

        ' The thresholds CheckItemDiscount compares against stay whatever the shared object
        ' already holds, because this method never parses them.
        glbls.cDiscountDetails.CheckItemDiscount(glbls.cOrderDetails.iTotalItemCount)
    End Sub

    ''' <summary>
    ''' Seeds the defaults: 10% for each department, 5% over 5 items, 10% over 10 items, 10%
    ''' membership and no special.
    ''' </summary>
    Private Sub initializeDiscountClass()
        glbls.cDiscountDetails.iLightingDiscount = 10
        glbls.cDiscountDetails.iPlumbingDiscount = 10
        glbls.cDiscountDetails.iCarpenteryDiscount = 10
        glbls.cOrderDetails.iGenItemCount = 0
        glbls.cOrderDetails.iTotalItemCount = 0
        glbls.cDiscountDetails.bHasSpecial = False
        glbls.cDiscountDetails.iSpecialDiscount = 0
        glbls.cDiscountDetails.bMembership = False
        glbls.cDiscountDetails.iItemsLowDiscount = 5
        glbls.cDiscountDetails.iItemHighDiscount = 10
        glbls.cDiscountDetails.iItemsLowThreshold = 5
        glbls.cDiscountDetails.iItemsHighThreshold = 10
        glbls.cDiscountDetails.iMembership = 10
    End Sub

    Private Sub SetOrderDetails()
        'first time its set departments
        glbls.cOrderDetails.SetDepartments(LightingSum.Text, PlumbingSum.Text, CarpentrySum.Text, LightingItems.Text, PlumbingItems.Text, CarpentryItems.Text, glbls.cDiscountDetails.iLightingDiscount, glbls.cDiscountDetails.iCarpenteryDiscount, glbls.cDiscountDetails.iPlumbingDiscount)
        glbls.cOrderDetails.SetGeneral(txtRegSum.Text, txtRegAmount.Text)

        ' iItemDiscount is whatever the last CheckItemDiscount computed; SetItems runs before
        ' SetSpecials.
        glbls.cOrderDetails.SetItems(glbls.cDiscountDetails.iItemDiscount, glbls.cDiscountDetails.bHasSpecial)
        glbls.cOrderDetails.SetSpecials(glbls.cDiscountDetails.iSpecialDiscount)

    End Sub


#End Region


#Region "calc when departments are updated"

    ''' <summary>
    ''' Calls SetDiscountClass and SetOrderDetails first, so the percentages used below are the ones
    ''' freshly parsed from the labels.
    ''' </summary>
    Private Sub UpdateDepartments()

        'dept discount
        SetDiscountClass()
        SetOrderDetails()

        ' The backslash is integer division, so each department discount is truncated to whole
        ' units. A sum of 155 at 10% gives 1550 \ 100 = 15 and a total of 140.
        LightingTotal.Text = LightingSum.Text - (LightingSum.Text * glbls.cDiscountDetails.iLightingDiscount) \ 100
        PlumbingTotal.Text = PlumbingSum.Text - (PlumbingSum.Text * glbls.cDiscountDetails.iPlumbingDiscount) \ 100
        CarpentryTotal.Text = CarpentrySum.Text - (CarpentrySum.Text * glbls.cDiscountDetails.iCarpenteryDiscount) \ 100

        ' The after-discount figures are read back from the labels just written, keeping the
        ' shared values identical to what is shown.
        glbls.cOrderDetails.iLightSumAfter = LightingTotal.Text
        glbls.cOrderDetails.iPlumbingAfter = PlumbingTotal.Text
        glbls.cOrderDetails.iCarpenterAfter = CarpentryTotal.Text

        ' Each department discount is the before figure minus the after figure, such as 155 - 140
        ' = 15.
        glbls.cOrderDetails.iLightningDiscount = glbls.cOrderDetails.iLightSumBefore - glbls.cOrderDetails.iLightSumAfter
        glbls.cOrderDetails.iPlumbingDiscount = glbls.cOrderDetails.iPlumbingBefore - glbls.cOrderDetails.iPlumbingAfter
        glbls.cOrderDetails.iCarpenterDiscount = glbls.cOrderDetails.iCarpenterBefore - glbls.cOrderDetails.iCarpenterAfter

        glbls.cOrderDetails.iDepartmentDiscount = glbls.cOrderDetails.iLightningDiscount + glbls.cOrderDetails.iPlumbingDiscount + glbls.cOrderDetails.iCarpenterDiscount
        glbls.cOrderDetails.SetGeneral(txtRegSum.Text, txtRegAmount.Text)


    End Sub

#End Region

    ''' <summary>
    ''' Recomputes everything from the labels, then follows one of two paths. Without a special,
    ''' department and item-count discounts apply. With a special, only the special is passed on.
    ''' Membership is applied last on both paths.
    ''' </summary>
    Private Sub calcDiscount()
        SetDiscountClass()
        SetOrderDetails()
        ItemNumber.Text = "Number of Items: " & glbls.cOrderDetails.iTotalItemCount

        ' bHasSpecial was just set by SetDiscountClass from the special label's text.
        If glbls.cDiscountDetails.bHasSpecial = False Then
            'specials
            lDiscountSpecial.Text = "" : lSumSpecial.Text = "" : lTotalSpecial.Text = ""
            ' On this path, department totals are recomputed before the item-count discount is
            ' checked.
            UpdateDepartments()
            'get discount by item #

            glbls.cDiscountDetails.CheckItemDiscount(glbls.cOrderDetails.iTotalItemCount)


            ' SetItems must follow CheckItemDiscount so that it receives the discount for the
            ' current total count.
            glbls.cOrderDetails.SetItems(glbls.cDiscountDetails.iItemDiscount, glbls.cDiscountDetails.bHasSpecial)
            glbls.cOrderDetails.SetMember(membership.Checked, glbls.cDiscountDetails.iMembership)

            sum.Text = "Sum: " & glbls.cOrderDetails.iSumNoDiscount
            discount.Text = "Discount: " & glbls.cOrderDetails.iTotalDiscount
            SumAfterDiscount.Text = "Total: " & glbls.cOrderDetails.iSumAfterDiscount

        Else 'special
            ' Clears the general result labels before the special-sale results are written.
            sum.Text = "" : discount.Text = "" : SumAfterDiscount.Text = ""

            glbls.cDiscountDetails.iSpecialDiscount = glbls.cDiscountDetails.NoPrecentMark(SpecialDiscount.Text)

            glbls.cOrderDetails.SetSpecials(glbls.cDiscountDetails.iSpecialDiscount)
            glbls.cOrderDetails.SetMember(membership.Checked, glbls.cDiscountDetails.iMembership)

            ' The special results are written both to the special labels and to the general sum,
            ' discount and total labels.
            lSumSpecial.Text = "sum: " & glbls.cOrderDetails.iSumNoDiscount
            sum.Text = lSumSpecial.Text

            lDiscountSpecial.Text = "Discount: " & glbls.cOrderDetails.iTotalDiscount
            discount.Text = lDiscountSpecial.Text

            lTotalSpecial.Text = "Total: " & glbls.cOrderDetails.iSumAfterDiscount
            SumAfterDiscount.Text = lTotalSpecial.Text


        End If
    End Sub

    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click

        calcDiscount()
    End Sub

    ''' <summary>
    ''' The order matters: defaults must exist before SetOrderDetails reads the discount fields, and
    ''' the item list is prepared afterwards.
    ''' </summary>
    Private Sub mainPage_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        initializeDiscountClass()
        SetOrderDetails()
        glbls.cItems.ItemsInit()
    End Sub

End Class
