''' <summary>
''' The Store Coupons tab, clicked through Form1 shown, against the back-office stand-in.
''' </summary>
Public Class CouponTests

    ''' <summary>
    ''' Application.DoEvents handles the queued window messages from showing the form and switching
    ''' tabs before a test sets fields or clicks.
    ''' </summary>
    Private Function Shown(ByVal form As Form1) As Form1
        form.Show()
        form.tcMenuOptions.SelectedTab = form.TabPage_StoreCoupons
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Joins six parts with single spaces: number, description, price, a letter for the first radio
    ''' pair, a letter for the second pair, and status. A pair gives "" when neither button is
    ''' checked, so a cleared form gives five spaces.
    ''' </summary>
    Private Function Coupon(ByVal form As Form1) As String
        Return String.Join(" ", form.TextBox_CpnNumber.Text, form.TextBox_CpnDesc.Text, form.TextBox_CpnPrice.Text,
            If(form.rbStoreCpnPricingFdTxY.Checked, "Y", "") & If(form.rbStoreCpnPricingFdTxN.Checked, "N", ""),
            If(form.rbStoreCpnPricingBvTxY.Checked, "Y", "") & If(form.rbStoreCpnPricingBvTxN.Checked, "N", ""),
            form.TextBox_CPNStatus.Text)
    End Function

    <Fact>
    Public Sub LookUpShowsEachCouponsOwnValues()
        ' Looking up two numbers in turn shows that each lookup replaces every field instead of
        ' keeping the last coupon's values.
        Using server As BackOfficeServer = BackOffice.Start(), form As Form1 = Shown(New Form1)
            form.TextBox_CpnNumber.Text = "5"
            form.Button_CpnLookup.PerformClick()
            Assert.Equal("5 CPN 5 1.25 Y N Found", Coupon(form))
            form.TextBox_CpnNumber.Text = "6"
            form.Button_CpnLookup.PerformClick()
            Assert.Equal("6 CPN 6 1.50 N Y Found", Coupon(form))
        End Using
    End Sub

    <Fact>
    Public Sub NextAndPreviousStayWithinOneTo99()
        Using server As BackOfficeServer = BackOffice.Start(), form As Form1 = Shown(New Form1)
            Dim walked As New List(Of String)
            form.TextBox_CpnNumber.Text = "97"
            ' Starting at 97, three clicks on Next give 98, 99 and 99, so the upper end holds at
            ' 99; each step also loads that coupon's description.
            For i As Integer = 1 To 3
                form.Button_CpnNext.PerformClick()
                walked.Add(form.TextBox_CpnNumber.Text & " " & form.TextBox_CpnDesc.Text)
            Next
            form.TextBox_CpnNumber.Text = "3"
            ' Starting at 3, three clicks on Prev give 2, 1 and 1, so the lower end holds at 1.
            For i As Integer = 1 To 3
                form.Button_CpnPrev.PerformClick()
                walked.Add(form.TextBox_CpnNumber.Text & " " & form.TextBox_CpnDesc.Text)
            Next
            Assert.Equal({"98 CPN 98", "99 CPN 99", "99 CPN 99", "2 CPN 2", "1 CPN 1", "1 CPN 1"}, walked)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateWritesPriceDescriptionAndBothTaxes()
        Using server As BackOfficeServer = BackOffice.Start(), form As Form1 = Shown(New Form1)
            form.TextBox_CpnNumber.Text = "5"
            form.Button_CpnLookup.PerformClick()
            form.TextBox_CpnDesc.Text = "FIVE OFF"
            form.TextBox_CpnPrice.Text = "7.75"
            form.rbStoreCpnPricingFdTxN.Checked = True
            form.rbStoreCpnPricingBvTxY.Checked = True
            form.Button_CpnUpdate.PerformClick()
            Assert.Equal("Updated", form.TextBox_CPNStatus.Text)
            form.Button_CpnClear.PerformClick()
            ' Clear empties all six parts, so Coupon returns only the five joining spaces.
            Assert.Equal("     ", Coupon(form))
            form.TextBox_CpnNumber.Text = "5"
            form.Button_CpnLookup.PerformClick()
            Assert.Equal("5 FIVE OFF 7.75 N Y Found", Coupon(form))
            Assert.Equal(7.75D, CDec(BackOffice.Query(server, "SELECT plpr_nPrice FROM PLUPrice WHERE plu_nPLU = @p0 AND plpr_nPriceLevel = 1", 5)))
            Assert.Equal("FIVE OFF", BackOffice.Query(server, "SELECT plu_sDescription FROM PLU WHERE plu_nPLU = @p0", 5))
            ' The first radio pair set to N is stored as plu_bUseTax1 False, and the second pair
            ' set to Y as plu_bUseTax2 True.
            Assert.Equal(False, BackOffice.Query(server, "SELECT plu_bUseTax1 FROM PLU WHERE plu_nPLU = @p0", 5))
            Assert.Equal(True, BackOffice.Query(server, "SELECT plu_bUseTax2 FROM PLU WHERE plu_nPLU = @p0", 5))
            Assert.Contains("Updating Price for PLU #: 5 to 7.75", BackOffice.LogText())
            Assert.Contains("Updating Description for PLU #: 5 to FIVE OFF", BackOffice.LogText())
        End Using
    End Sub

    <Fact>
    Public Sub AnInvalidNumberOrPriceReadsAndWritesNothing()
        Using server As BackOfficeServer = BackOffice.Start(), form As Form1 = Shown(New Form1)
            ' An empty value, a value that is not a number, 0 and 100 each leave the four value
            ' parts empty and set status to Invalid. For "" the expected text is five spaces
            ' followed by "Invalid".
            For Each number As String In {"", "abc", "0", "100"}
                form.TextBox_CpnNumber.Text = number
                form.Button_CpnLookup.PerformClick()
                Assert.Equal(number & "     Invalid", Coupon(form))
            Next
            form.TextBox_CpnNumber.Text = "5"
            ' A valid number with a price that is not a number is refused. No "PLU #: " text in
            ' the log shows that none of these lookups or updates reached the data calls that
            ' write those lines.
            form.TextBox_CpnPrice.Text = "free"
            form.Button_CpnUpdate.PerformClick()
            Assert.Equal("Invalid", form.TextBox_CPNStatus.Text)
            Assert.DoesNotContain("PLU #: ", BackOffice.LogText())
        End Using
    End Sub

End Class
