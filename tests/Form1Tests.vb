Imports System.Drawing
Imports WindowsApplication1
Imports Xunit

''' <summary>
''' Each test shows a Form1 as the program does, after putting its inputs into My.Settings.
''' All tests sit in one class so that xunit runs them one at a time on the shared My.Settings.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' The form reads its inputs from My.Settings when it is shown, so all six settings must be
    ''' written before construction; freeShipping sets RadioButton_Seller, and Show rather than
    ''' ShowDialog returns control at once, leaving disposal to each test's Using.
    ''' </summary>
    Private Shared Function ShowForm(rate As String, sellPrice As String, seller As String, customer As String,
                                     freeShipping As Boolean, onTop As Boolean) As Form1
        With WindowsApplication1.My.Settings
            .Rate = rate
            .SellPrice = sellPrice
            .DeliverySeller = seller
            .DeliveryCustomer = customer
            .RadioButton_Seller = freeShipping
            .chkWindowForm = onTop
        End With
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Private Shared Function RowText(form As Form1, row As Integer) As String
        ' Joins the first five cells of a row with " | " so a whole row compares as one string;
        ' CStr turns an empty cell into "", which shows as nothing between two separators.
        Return String.Join(" | ", Enumerable.Range(0, 5).Select(Function(c) CStr(form.DataGridView1.Rows(row).Cells(c).Value)))
    End Function

    <Fact>
    Public Sub Start_ShowsTheSavedInputsAndFillsTheTable()
        Using form = ShowForm("10", "20000", "2000", "3000", True, True)
            ' ShowForm never sets a purchase price, yet the box shows 10000, and the 60 % margin
            ' in the last assertion is worked from that same 10000.
            Assert.Equal({"10", "10000", "20000", "2000", "3000"},
                         {form.txtCommission.Text, form.txtPurchasePrice.Text, form.txtSellPrice.Text, form.txtDeliverySeller.Text, form.txtDeliveryCustomer.Text})
            Assert.True(form.RadioButton_Seller.Checked)
            Assert.False(form.RadioButton_Customer.Checked)
            Assert.True(form.chkWindowForm.Checked)
            Assert.True(form.TopMost)
            ' 20000 * 0.9 - 2000 = 16000; 16000 - 10000 = 6000; 6000 / 10000 = 60 %.
            Assert.Equal("1개 짜리 | 16,000 | 20,000 | 6,000 | 60.00%", RowText(form, 0))
        End Using
    End Sub

    <Fact>
    Public Sub Table_PurchasePriceRefillsAllTenRowsWithRedAndGreenMargins()
        Using form = ShowForm("12", "12000", "1800", "2500", True, False)
            ' 12000 * 0.88 - 1800 = 8760 to spend on a bundle; at 4380 a unit, 2 break even.
            form.txtPurchasePrice.Text = "4380"
            ' Changing the purchase price text alone rebuilds the table, one row for each bundle
            ' size from 1 to 10. Row 9 is 8760 / 10 = 876 a unit and 8760 - 10 * 4380 = -35040,
            ' which is -80 % of 43800.
            Assert.Equal(10, form.DataGridView1.Rows.Count)
            Assert.Equal("1개 짜리 | 8,760 | 12,000 | 4,380 | 100.00%", RowText(form, 0))
            ' A profit of exactly zero shows as an empty cell, while its margin still reads 0.00%.
            Assert.Equal("2개 짜리 | 4,380 | 12,000 |  | 0.00%", RowText(form, 1))
            Assert.Equal("10개 짜리 | 876 | 12,000 | -35,040 | -80.00%", RowText(form, 9))
            ' Column 4 is green for the 100 % and 0 % rows and red for the -80 % row, so a zero
            ' margin counts as green.
            Assert.Equal({Color.Green, Color.Green, Color.Red},
                         {0, 1, 9}.Select(Function(r) form.DataGridView1.Rows(r).Cells(4).Style.ForeColor))
        End Using
    End Sub

    <Fact>
    Public Sub Shipping_PaidShippingAddsTheCustomerFeeAndOnlyOneChoiceIsChecked()
        Using form = ShowForm("12", "12000", "1800", "2500", True, False)
            ' With the seller paying shipping, row 0 is 8760. PerformClick runs the handlers as a
            ' user's click would, and choosing the customer adds the 2500 fee to give 11260.
            Assert.Equal("8,760", form.DataGridView1.Rows(0).Cells(1).Value)
            form.RadioButton_Customer.PerformClick()
            Assert.Equal("11,260", form.DataGridView1.Rows(0).Cells(1).Value)
            Assert.Equal({False, True}, {form.RadioButton_Seller.Checked, form.RadioButton_Customer.Checked})
            form.RadioButton_Seller.PerformClick()
            Assert.Equal("8,760", form.DataGridView1.Rows(0).Cells(1).Value)
            Assert.Equal({True, False}, {form.RadioButton_Seller.Checked, form.RadioButton_Customer.Checked})
        End Using
    End Sub

    <Fact>
    Public Sub Table_EmptyOrNonNumericBoxesCountAsZeroAndZeroPurchasePriceDoesNotThrow()
        ' "x" for the rate and "" for the sell price are both read as zero.
        Using form = ShowForm("x", "", "1800", "2500", True, False)
            form.txtPurchasePrice.Text = "0"
            ' 0 * (1 - 0) - 1800 = -1800, and the margin divides by a zero cost.
            Assert.StartsWith("1개 짜리 | -1,800 |  | -1,800 | ", RowText(form, 0))
            ' A negative profit is red even when the margin has no cost to divide by.
            Assert.Equal(Color.Red, form.DataGridView1.Rows(0).Cells(4).Style.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub Remember_ClosingSavesEveryInputAndANewFormShowsThem()
        Using form = ShowForm("12", "12000", "1800", "2500", True, True)
            form.txtCommission.Text = "15"
            form.txtSellPrice.Text = "30000"
            form.txtDeliverySeller.Text = "2000"
            form.txtDeliveryCustomer.Text = "3000"
            form.RadioButton_Customer.PerformClick()
            form.chkWindowForm.Checked = False
            ' Closing is the step that writes the inputs back into My.Settings; disposal by Using
            ' follows afterwards.
            form.Close()
        End Using
        With WindowsApplication1.My.Settings
            Assert.Equal({"15", "30000", "2000", "3000"}, {.Rate, .SellPrice, .DeliverySeller, .DeliveryCustomer})
            ' RadioButton_Seller is False because the customer choice was the one left checked.
            Assert.Equal({False, False}, {.RadioButton_Seller, .chkWindowForm})
        End With
        ' A second form, built only from the saved settings, shows that the values survive between
        ' forms.
        Using form As New Form1()
            form.Show()
            Assert.Equal({"15", "30000", "2000", "3000"},
                         {form.txtCommission.Text, form.txtSellPrice.Text, form.txtDeliverySeller.Text, form.txtDeliveryCustomer.Text})
            Assert.Equal({False, True, False}, {form.RadioButton_Seller.Checked, form.RadioButton_Customer.Checked, form.chkWindowForm.Checked})
        End Using
    End Sub

    <Fact>
    Public Sub AlwaysOnTop_TickingAndUntickingSetsAndClearsTopMost()
        Using form = ShowForm("12", "12000", "1800", "2500", True, False)
            Assert.False(form.TopMost)
            ' Setting Checked in code has the same effect as ticking the box, so TopMost follows
            ' it both ways.
            form.chkWindowForm.Checked = True
            Assert.True(form.TopMost)
            form.chkWindowForm.Checked = False
            Assert.False(form.TopMost)
        End Using
    End Sub
End Class
