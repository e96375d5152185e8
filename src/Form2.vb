Imports System.Data.Sql
Imports System.Data.Sqlclient
Public Class Form2

    ''' <summary>
    ''' Load copies Form1's total, currency and USD values into this form, and the calculate buttons
    ''' then read those copies rather than Form1 itself.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The measure list for cbMeasure comes from this fill.
        Me.Gold_PriceTableAdapter.Fill(Me.GoldpricesqlDataSet.Gold_Price)
        txtTotal.Text = Form1.TotalTextBox.Text
        txtCurrency.Text = Form1.CurrencyTextBox.Text
        lblUSD.Text = Form1.USDTextBox.Text
        ' Each Timer1 tick runs Timer1_Tick, which rewrites lblTime with the current date and
        ' time.
        Timer1.Start()

        ' Setting Text selects the matching item, so the default karat is 14.
        lstListBox1.text = "14"
    End Sub

    Private Sub btnCalculator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculator.Click
        ' SelectedItem is converted to Double so Select Case can compare it as a number: 24 takes
        ' the pure-gold branch, and any lower karat is scaled.
        Dim k As Double = lstListBox1.SelectedItem
        ' Quantity text that is not numeric becomes 0 instead of raising a conversion error, so
        ' the prices come out 0.
        Dim quantity As Double = If(IsNumeric(txtValue.Text), CDbl(txtValue.Text), 0)
        Select Case k
            Case 24
                lblPrice.Text = Math.Round(quantity * txtTotal.Text, 3)
                ' For example, a 24-karat total of 2000 with quantity 1 gives 2000 / 31.1034768 ≈
                ' 64.302 per gram.
                lblGram.Text = Math.Round(lblPrice.Text / 31.1034768, 3)
            Case Is < 24
                ' The karat scales the ounce price by karat/24, then the quantity multiplies it.
                ' For example, a total of 2000 at 18 karat gives 2000 / (24 / 18) = 1500, and 1500
                ' / 31.1034768 ≈ 48.226 per gram.
                lblPrice.Text = Math.Round((txtTotal.Text / (24 / lstListBox1.SelectedItem)) * quantity, 3)
                lblGram.Text = Math.Round(lblPrice.Text / 31.1034768, 3)
            Case Else
                MsgBox("Select Karat", MsgBoxStyle.Critical, "Karat Select")
        End Select


        ' The colour checks run after the Select Case, so they read the lblGram just written; when
        ' Case Else fired, lblGram keeps its earlier value.
        If txtTotal.Text <= 0 Then
            MsgBox("Enter a Total", MsgBoxStyle.Critical, "Total")
        ElseIf txtCurrency.Text = "Ounce" And lblGram.Text > 20 Then
            ' With currency Ounce, a per-gram value above 20 is shown red and one below 20 blue;
            ' exactly 20, or any other currency, falls through to black.
            lblGram.ForeColor = Color.Red
        ElseIf txtCurrency.Text = "Ounce" And lblGram.Text < 20 Then
            lblGram.ForeColor = Color.Blue
        Else
            lblGram.ForeColor = Color.Black


        End If
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Clearing resets the quantity to 1, not 0, and reloads the totals from Form1 as Load did.
        txtValue.Text = "1"
        lblPrice.Text = "0"
        lblGram.Text = "0"
        txtTotal.Text = Form1.TotalTextBox.Text
        txtCurrency.Text = Form1.CurrencyTextBox.Text

        ' This uses the same USD rule as cbMeasure_SelectedIndexChanged, so after clearing, the
        ' total still matches the chosen measure.
        If cbMeasure.Text = "USD" Then
            txtTotal.Text = Form1.TotalTextBox1.Text
        Else


        End If

    End Sub

    ''' <summary>
    ''' This is the same karat and per-gram calculation as btnCalculator_Click, with each price also
    ''' multiplied by result. For example, quantity 1, 24 karat, total 1000 and EUR give 1000 ×
    ''' 1.95583 = 1955.83, which is about 62.881 per gram.
    ''' </summary>
    Private Sub btnBGN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBGN.Click
        Dim result As Double
        Dim k As Double = lstListBox1.SelectedItem
        Dim quantity As Double = If(IsNumeric(txtValue.Text), CDbl(txtValue.Text), 0)
        ' The fixed leva-per-euro rate.
        Dim levaPerEuro As Double = 1.95583
        If cbMeasure.Text = "EUR" Then
            ' When the measure is neither EUR nor USD, result stays 0, so both prices come out 0.
            result = levaPerEuro
        ElseIf cbMeasure.Text = "USD" Then
            ' The USD rate comes from lblUSD, which Load filled from Form1.USDTextBox.
            result = lblUSD.Text
        End If
        Select Case k
            Case 24
                lblPrice.Text = Math.Round(quantity * txtTotal.Text * result, 3)
                ' Divides by 31.1034768 grams per troy ounce, as the EUR/USD button does.
                lblGram.Text = Math.Round(lblPrice.Text / 31.1034768, 3)
            Case Is < 24
                lblPrice.Text = Math.Round(((txtTotal.Text / (24 / lstListBox1.SelectedItem)) * quantity * result), 3)
                lblGram.Text = Math.Round(lblPrice.Text / 31.1034768, 3)
            Case Else
                MsgBox("Select Karat", MsgBoxStyle.Critical, "Karat Select")
        End Select
        ' Unlike btnCalculator_Click, this check tests the quantity instead of the total, and the
        ' Ounce colour threshold is 40 rather than 20.
        If quantity <= 0 Then
            MsgBox("Enter a Value", MsgBoxStyle.Critical, "Value")
        ElseIf txtCurrency.Text = "Ounce" And lblGram.Text > 40 Then
            lblGram.ForeColor = Color.Red
        ElseIf txtCurrency.Text = "Ounce" And lblGram.Text < 40 Then
            lblGram.ForeColor = Color.Blue
        Else
            lblGram.ForeColor = Color.Black


        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.close()
    End Sub

    Private Sub lblTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTime.Click

        ' Clicking the label shows the time of day, but the next Timer1 tick overwrites it with
        ' Now.
        lblTime.Text = Format(TimeOfDay, "")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblTime.Text = Now
    End Sub

    Private Sub cbMeasure_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMeasure.SelectedIndexChanged
        ' The USD measure takes its total from a different Form1 box.
        If cbMeasure.Text = "USD" Then
            txtTotal.Text = Form1.TotalTextBox1.Text
        Else
            ' Any other measure, EUR included, takes its total from Form1.TotalTextBox, the same
            ' box Load used.
            txtTotal.Text = Form1.TotalTextBox.Text
        End If

    End Sub
End Class
