' Computes, from a selling price, a commission rate and delivery charges, the per-unit break-even
' cost for bundles of 1 to 10 units, and the profit and return that a given purchase cost yields
' for each bundle. The results fill a ten-row grid. The handlers for the price, fee and delivery
' boxes and for both option buttons all call txtSellPrice_TextChanged, which rebuilds the whole
' grid from the current text. Inputs are restored from My.Settings on load and written back on
' closing. A check box keeps the window above other windows.
Imports System.Windows.Forms.DataGridView


Public Class Form1

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Settings keep the raw text of each box, so whatever was typed, numeric or not, comes
        ' back unchanged next time.
        My.Settings.DeliverySeller = txtDeliverySeller.Text
        My.Settings.Rate = txtCommission.Text
        My.Settings.SellPrice = txtSellPrice.Text
        My.Settings.DeliveryCustomer = txtDeliveryCustomer.Text
        My.Settings.RadioButton_Seller = RadioButton_Seller.Checked
        My.Settings.chkWindowForm = chkWindowForm.Checked

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtCommission.Text = My.Settings.Rate
        txtSellPrice.Text = My.Settings.SellPrice
        txtDeliveryCustomer.Text = My.Settings.DeliveryCustomer
        txtDeliverySeller.Text = My.Settings.DeliverySeller
        chkWindowForm.Checked = My.Settings.chkWindowForm
        ' Exactly one option ends up checked; a false saved flag selects the customer option.
        If My.Settings.RadioButton_Seller = True Then
            RadioButton_Seller.Checked = True
        Else
            RadioButton_Customer.Checked = True
        End If
        ' This recompute runs after every restored value and option is in place, so the grid
        ' reflects the final combination rather than whichever box was set last.
        txtSellPrice_TextChanged(sender, e)

        ' One row per bundle size from 1 to 10 units. The five columns hold the bundle label, the
        ' per-unit break-even cost, the selling price, the profit and the return percentage.
        DataGridView1.RowCount = 10
        DataGridView1.ColumnCount = 5
        DataGridView1.Columns(0).Name = "상품구성"
        DataGridView1.Columns(1).Name = "노마진개당매입가(원)"
        DataGridView1.Columns(2).Name = "현재판가(원)"
        DataGridView1.Columns(3).Name = "이익금(원)"
        DataGridView1.Columns(4).Name = "수익률(%)"
        DataGridView1.Columns(0).Width = 80
        DataGridView1.Columns(1).Width = 140
        DataGridView1.Columns(2).Width = 100
        DataGridView1.Columns(3).Width = 80
        DataGridView1.Columns(4).Width = 100

        DataGridView1.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        DataGridView1.RowCount = 10

        ' TopMost mirrors the saved check box here; after this, chkWindowForm_CheckedChanged keeps
        ' the two in step.
        If chkWindowForm.Checked Then
            TopMost = True
        Else
            TopMost = False
        End If
    End Sub


    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Each call recomputes all ten rows from scratch. Every input is read with Val, so empty or
    ''' non-numeric text counts as 0, and text with a leading number such as "12abc" counts as 12.
    ''' </summary>
    Private Sub txtSellPrice_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSellPrice.TextChanged

        ' The grid shape is reset on every call so the row indexes written below exist even when
        ' this runs before Load has configured the grid.
        DataGridView1.RowCount = 10
        DataGridView1.ColumnCount = 5

        Dim myMargin As Double
        Dim i, myFinalProfit, NoMarginPrice As Integer

        ' The net after commission is stored as Integer, so the fraction is rounded away: price
        ' 10,000 at rate 10.8 gives 8,920. The seller option then subtracts the seller delivery
        ' cost (3,000 gives 5,920). The customer option instead adds the customer charge minus the
        ' seller cost (2,500 − 3,000 gives 8,420). With neither checked, no delivery adjustment
        ' applies.
        NoMarginPrice = Val(txtSellPrice.Text) * (1 - Val(txtCommission.Text) / 100)
        '기본 수수료 제한 상태, 운송비용이 포함 되면 여기서 추가 부과
        If ((RadioButton_Seller.Checked = True)) Then
            '--------------------------------------------------------------------
            '판매자배송료 + 판매자고객지불비용
            '--------------------------------------------------------------------
            NoMarginPrice = NoMarginPrice - Val(txtDeliverySeller.Text)
        ElseIf (RadioButton_Customer.Checked = True) Then

            '--------------------------------------------------------------------
            '고객지불금 있음
            '--------------------------------------------------------------------

            NoMarginPrice = NoMarginPrice + (Val(txtDeliveryCustomer.Text) - Val(txtDeliverySeller.Text))
        End If

        '이제 이익금을 구한다
        For i = 1 To 10
            ' Rows are written only once the form reports Created; earlier calls just size the
            ' grid.
            If Me.Created = True Then
                DataGridView1.Rows(i - 1).Cells(0).Value = i.ToString + "개 짜리"
                ' This is the per-unit break-even cost for a bundle of i units: 5,920 / 2 shows as
                ' "2,960". With this all-# pattern, a zero value formats as an empty cell.
                DataGridView1.Rows(i - 1).Cells(1).Value = Format(NoMarginPrice / i, "##,###")
                ' The selling price does not depend on i, so every row shows the same value.
                Dim mysellprice As Integer = Val(txtSellPrice.Text)
                DataGridView1.Rows(i - 1).Cells(2).Value = Format(mysellprice, "##,###")
                ' Profit for the whole bundle, as an Integer: 5,920 − 2,000 × 2 = 1,920.
                myFinalProfit = NoMarginPrice - Val(txtPurchasePrice.Text) * i
                DataGridView1.Rows(i - 1).Cells(3).Value = Format(myFinalProfit, "##,###")
                ' The return is a percentage of the bundle's total purchase cost, kept to two
                ' decimals. For example, 1,920 / 2,000 × 10,000 = 9,600, divided by i = 2 and
                ' rounded gives 4,800, and then dividing by 100 gives 48.
                myMargin = myFinalProfit / Val(txtPurchasePrice.Text) * 10000
                myMargin = Math.Round(myMargin / i, 0)
                myMargin /= 100
                ' Dividing by 100 again turns 48 into 0.48, which the percent pattern shows as
                ' "48.00%".
                DataGridView1.Rows(i - 1).Cells(4).Value = Format(Val(myMargin.ToString) / 100, "0.00%")
                ' Green means break-even or better and red means a loss. The color is set on every
                ' pass, so a row whose sign changes is recolored.
                If myMargin >= 0 Then
                    DataGridView1.Rows(i - 1).Cells(4).Style.ForeColor = Color.Green
                Else
                    DataGridView1.Rows(i - 1).Cells(4).Style.ForeColor = Color.Red
                End If
            End If

        Next
    End Sub

    ''' <summary>
    ''' The commission feeds the net price, so any edit rebuilds the grid.
    ''' </summary>
    Private Sub txtCommission_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCommission.TextChanged
        txtSellPrice_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' The purchase cost feeds the profit and return columns, so it triggers the same full rebuild.
    ''' </summary>
    Private Sub txtPurchasePrice_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtPurchasePrice.TextChanged
        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub RadioButton_Seller_CheckedChanged(sender As System.Object, e As System.EventArgs)
        '상호 배제적 옵션선택시
        If (RadioButton_Customer.Checked = True) Then
            RadioButton_Seller.Checked = False

        End If


        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub RadioButton_Customer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '상호 배제적 옵션선택시
        If (RadioButton_Seller.Checked = True) Then


            RadioButton_Customer.Checked = False
        End If

        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub txtDeliveryCustomer_TextChanged(sender As System.Object, e As System.EventArgs)
        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub txtDeliveryCustomer_TextChanged_1(sender As Object, e As EventArgs)
        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub txtDeliverySeller_TextChanged(sender As Object, e As EventArgs)
        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub RadioButton_Seller_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub RadioButton_Customer_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtSellPrice_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Takes effect immediately; Load reapplies the saved state on the next start.
    ''' </summary>
    Private Sub chkWindowForm_CheckedChanged(sender As Object, e As EventArgs) Handles chkWindowForm.CheckedChanged
        If chkWindowForm.Checked = True Then
            TopMost = True
        Else
            TopMost = False
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Opens the web page in the default browser through the shell.
    ''' </summary>
    Private Sub PictureBox1_Click_1(sender As Object, e As EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("https://coupa.ng/AFFILIATE_LINK_ID")
    End Sub

    ''' <summary>
    ''' Opens two pages, one after the other.
    ''' </summary>
    Private Sub PictureBox2_Click_1(sender As Object, e As EventArgs) Handles PictureBox2.Click
        System.Diagnostics.Process.Start("https://coupa.ng/AFFILIATE_LINK_ID")
        System.Diagnostics.Process.Start("https://wing.coupang.com/login")
    End Sub

    ''' <summary>
    ''' Opens whatever text the label displays, so that text must be something the shell can open.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start(LinkLabel1.Text)
    End Sub

    ''' <summary>
    ''' The seller delivery cost affects both option branches, so every edit recomputes.
    ''' </summary>
    Private Sub txtDeliverySeller_TextChanged_1(sender As Object, e As EventArgs) Handles txtDeliverySeller.TextChanged
        txtSellPrice_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' The customer charge only changes results while the customer option is checked, but every
    ''' edit recomputes anyway.
    ''' </summary>
    Private Sub txtDeliveryCustomer_TextChanged_2(sender As Object, e As EventArgs) Handles txtDeliveryCustomer.TextChanged
        txtSellPrice_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Setting Checked to False raises this handler again, so a single click can recompute the grid
    ''' more than once.
    ''' </summary>
    Private Sub RadioButton_Seller_CheckedChanged_2(sender As Object, e As EventArgs) Handles RadioButton_Seller.CheckedChanged
        '상호 배제적 옵션선택시
        If (RadioButton_Customer.Checked = True) Then
            RadioButton_Seller.Checked = False

        End If


        txtSellPrice_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Checking the customer option clears the seller option. That raises the seller handler and
    ''' its recompute before this handler recomputes.
    ''' </summary>
    Private Sub RadioButton_Customer_CheckedChanged_2(sender As Object, e As EventArgs) Handles RadioButton_Customer.CheckedChanged
        '상호 배제적 옵션선택시
        If (RadioButton_Customer.Checked = True) Then


            RadioButton_Seller.Checked = False
        End If

        txtSellPrice_TextChanged(sender, e)
    End Sub
End Class
