Imports System.Drawing
Imports WindowsApplication1
Imports Xunit

''' <summary>
''' Each test shows a Form1 as the program does, after putting its inputs into My.Settings.
''' All tests sit in one class so that xunit runs them one at a time on the shared My.Settings.
''' </summary>
Public Class Form1Tests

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
        Return String.Join(" | ", Enumerable.Range(0, 5).Select(Function(c) CStr(form.DataGridView1.Rows(row).Cells(c).Value)))
    End Function

    <Fact>
    Public Sub Start_ShowsTheSavedInputsAndFillsTheTable()
        Using form = ShowForm("10", "20000", "2000", "3000", True, True)
            Assert.Equal({"10", "10000", "20000", "2000", "3000"},
                         {form.txtCommission.Text, form.TextBox3.Text, form.txtSellPrice.Text, form.txtDeliverySeller.Text, form.txtDeliveryCustomer.Text})
            Assert.True(form.RadioButton_Seller.Checked)
            Assert.False(form.RadioButton_Customer.Checked)
            Assert.True(form.chkWindowForm.Checked)
            Assert.True(form.TopMost)
            ' 20000 * 0.9 - 2000 = 16000; 16000 - 10000 = 6000; 6000 / 10000 = 60 %.
            Assert.Equal("1개 짜리 | 16,000 | 20,000 | 6,000 | 60.00%", RowText(form, 0))
        End Using
    End Sub
End Class
