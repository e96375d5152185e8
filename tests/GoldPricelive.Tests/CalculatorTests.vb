Imports Gold_Price_live

' Form1 and Form2 against the stub rows: EUR total 2000.00, USD total 2160.00, USD rate 1.08.
Public Class CalculatorTests
    Implements IDisposable

    ''' <summary>
    ''' Disposes every open window so the next test gets fresh default forms showing the stub prices
    ''' again.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Opens Form2 through Form1's button and sets measure, karat and amount; the measure is picked
    ''' by its exact display text.
    ''' </summary>
    Private Shared Function Calculator(ByVal measure As String, ByVal karat As String, ByVal value As String) As Form2
        Dim calc As Form2 = OpenForm2()
        calc.cbMeasure.SelectedIndex = calc.cbMeasure.FindStringExact(measure)
        calc.lstListBox1.SelectedItem = karat
        calc.txtValue.Text = value
        Return calc
    End Function

    <Fact>
    Public Sub Form1ShowsThePricesFromTheDatabase()
        Dim main As Form1 = OpenForm1()
        Assert.Equal("2000.00", main.TotalTextBox.Text)
        Assert.Equal("Ounce", main.CurrencyTextBox.Text)
        Assert.Equal("1.08", main.USDTextBox.Text)
        Assert.Equal("2160.00", main.TotalTextBox1.Text)
    End Sub

    <Fact>
    Public Sub CalculatorOpensWithForm1sPrices()
        Dim calc As Form2 = OpenForm2()
        Assert.True(calc.Visible)
        Assert.Equal("2000.00", calc.txtTotal.Text)
        Assert.Equal("Ounce", calc.txtCurrency.Text)
        Assert.Equal("1.08", calc.lblUSD.Text)
        Assert.Equal({"EUR", "USD"}, calc.cbMeasure.Items.Cast(Of Object).Select(Function(i) calc.cbMeasure.GetItemText(i)).OrderBy(Function(m) m).ToArray())
        Assert.Equal("14", calc.lstListBox1.SelectedItem)
        Assert.True(calc.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub EurUsdPricesPerOunceAndGram()
        ' EUR total 2000 at 18 karat for 1 unit: 2000 × 18 / 24 = 1500; the gram label holds 1500
        ' / 31.1034768 to three decimals, about 48.226.
        Dim calc As Form2 = Calculator("EUR", "18", "1")
        calc.btnCalculator.PerformClick()
        Assert.Equal("1500", calc.lblPrice.Text)
        Assert.Equal(Math.Round(1500 / 31.1034768, 3), CDbl(calc.lblGram.Text))
        Assert.Equal(Color.Red, calc.lblGram.ForeColor)

        ' At 24 karat the full total applies: 2000 × 0.25 = 500, and the gram label turns blue
        ' instead of red.
        calc.lstListBox1.SelectedItem = "24"
        calc.txtValue.Text = "0.25"
        calc.btnCalculator.PerformClick()
        Assert.Equal("500", calc.lblPrice.Text)
        Assert.Equal(Color.Blue, calc.lblGram.ForeColor)

        calc.txtValue.Text = ""
        calc.btnCalculator.PerformClick()
        Assert.Equal("0", calc.lblPrice.Text)
    End Sub

    <Fact>
    Public Sub EurUsdAsksForATotalWhenItIsZero()
        Dim calc As Form2 = Calculator("EUR", "24", "1")
        ' A zero total must raise one message box captioned "Total"; Captions closes it so
        ' PerformClick can return.
        calc.txtTotal.Text = "0"
        Assert.Equal({"Total"}, Captions(Sub() calc.btnCalculator.PerformClick()))
    End Sub

    <Fact>
    Public Sub BgnPricesFromEuroAndFromDollar()
        Dim calc As Form2 = Calculator("EUR", "24", "1")
        calc.btnBGN.PerformClick()
        ' BGN from EUR: 2000 × 1.95583 = 3911.66; the gram value is then derived from that
        ' displayed price.
        Assert.Equal(Math.Round(2000 * 1.95583, 3), CDbl(calc.lblPrice.Text))
        Assert.Equal(Math.Round(CDbl(calc.lblPrice.Text) / 31.1034768, 3), CDbl(calc.lblGram.Text))
        Assert.Equal(Color.Red, calc.lblGram.ForeColor)

        calc.cbMeasure.SelectedIndex = calc.cbMeasure.FindStringExact("USD")
        calc.lstListBox1.SelectedItem = "12"
        calc.txtValue.Text = "0.02"
        calc.btnBGN.PerformClick()
        ' BGN from USD at 12 karat and 0.02 units: 2160 / 2 = 1080, × 0.02 = 21.6, × the 1.08 rate
        ' = 23.328.
        Assert.Equal(Math.Round(2160 / 2 * 0.02 * 1.08, 3), CDbl(calc.lblPrice.Text))
        Assert.Equal(Color.Blue, calc.lblGram.ForeColor)

        ' Zero and non-numeric amounts each raise exactly one box captioned "Value".
        calc.txtValue.Text = "0"
        Assert.Equal({"Value"}, Captions(Sub() calc.btnBGN.PerformClick()))
        calc.txtValue.Text = "one"
        Assert.Equal({"Value"}, Captions(Sub() calc.btnBGN.PerformClick()))
    End Sub

    <Fact>
    Public Sub MeasureSwitchAndClear()
        ' Choosing USD shows the 2160.00 total; Clear resets amount to 1 and both results to 0 but
        ' keeps the total.
        Dim calc As Form2 = Calculator("USD", "24", "3")
        Assert.Equal("2160.00", calc.txtTotal.Text)
        calc.btnCalculator.PerformClick()
        calc.btnClear.PerformClick()
        Assert.Equal({"1", "0", "0", "2160.00"}, {calc.txtValue.Text, calc.lblPrice.Text, calc.lblGram.Text, calc.txtTotal.Text})

        calc.cbMeasure.SelectedIndex = calc.cbMeasure.FindStringExact("EUR")
        Assert.Equal("2000.00", calc.txtTotal.Text)
    End Sub

    <Fact>
    Public Sub ClockTicksShowsTimeOfDayAndExitCloses()
        Dim calc As Form2 = OpenForm2()
        ' Pumps messages for up to three seconds so a timer tick can replace the "Time"
        ' placeholder with the current time.
        Dim until As Date = Now.AddSeconds(3)
        Do While calc.lblTime.Text = "Time" AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.InRange(CDate(calc.lblTime.Text), Now.AddSeconds(-5), Now)

        ' Labels have no PerformClick, so the protected OnClick is invoked by reflection; the
        ' click must switch the label to a time-of-day string.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(calc.lblTime, {EventArgs.Empty})
        Assert.InRange(TimeSpan.Parse(calc.lblTime.Text), Now.TimeOfDay.Add(TimeSpan.FromSeconds(-5)), Now.TimeOfDay)

        ' Exit must leave the calculator window no longer visible.
        calc.btnExit.PerformClick()
        Assert.False(calc.Visible)
    End Sub
End Class
