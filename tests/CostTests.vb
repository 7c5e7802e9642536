''' <summary>
''' Drives the Costs dialog and the currency dialog from the main window and checks the cost panel
''' they fill. Each test starts from NewWindow, which resets the default form instances and
''' settings. It then sets text or raises events with Raise and reads the labels back as numbers
''' with Val.
''' </summary>
Public Class CostTests

    ''' <summary>
    ''' Boxes are filled in this fixed order, so Rates needs at least seven entries; a shorter list
    ''' throws at Rates(i).
    ''' </summary>
    Private Sub SetRates(ByVal Form As Costs, ParamArray Rates() As String)
        Dim Boxes = {Form.PumpRP, Form.HeadRP, Form.LandO, Form.Energy, Form.WaterCost, Form.Abrasive, Form.PumpGPM}
        For i = 0 To 6
            Boxes(i).Text = Rates(i)
        Next
    End Sub

    <Fact>
    Sub RatesInCostsFillTheCostPanel()
        Dim W = NewWindow()
        Raise(W.CostsButton)
        Dim Form = MyProject.Forms.Costs
        ' With the window's default 50 HP, 0.96 GPM and 1.25 abrasive, these rates give the costs
        ' below, and 5 + 7.46 + 0.44 + 18.75 + 30 = 61.65 per hour.
        SetRates(Form, "4", "1", "30", "0.2", "0.005", "0.25", "0.5")
        Raise(Form.OK)
        Assert.False(Form.Visible)
        Assert.Equal("0.96", W.CuttingWaterGPM.Text)
        Assert.Equal("5", W.RPCost.Text)
        Assert.Equal("7.46", W.EnergyCost.Text) ' 50 HP × 0.7457 × 0.2
        Assert.Equal("0.44", W.WaterCost.Text) ' (0.96 + 0.5) × 60 × 0.005
        Assert.Equal("18.75", W.AbrasiveCost.Text) ' 1.25 × 60 × 0.25
        Assert.Equal("30", W.LandO.Text)
        Assert.Equal("61.65", W.CostPerHour.Text)
        Dim PerHour = Val(W.CuttingFeedrate1.Text) * 60
        Assert.Equal(PerHour, Val(W.InchesPerHour.Text), 2)
        Assert.Equal(Math.Round(61.65 / PerHour, 2), Val(W.CostPerInch.Text), 2)
        ' Committing a pump size updates the window at once: 75 × 0.7457 × 0.2 = 11.1855, shown as
        ' 11.19.
        Form.Pump.SelectedItem = "75"
        Raise(Form.Pump, "OnSelectionChangeCommitted")
        Assert.Equal("75", W.CurrentHP.Text)
        Assert.Equal("11.19", W.EnergyCost.Text)
    End Sub

    <Fact>
    Sub CancelPutsBackTheValuesLastApplied()
        Dim W = NewWindow()
        Raise(W.CurrentHP)
        Dim Form = MyProject.Forms.Costs
        Dim LandO = Form.LandO.Text
        Form.LandO.Text = "99"
        Raise(Form.Cancel)
        Assert.Equal(LandO, Form.LandO.Text)
        Assert.False(Form.Visible)
    End Sub

    <Fact>
    Sub CurrencyRoundTripConvertsEveryCost()
        Dim W = NewWindow()
        Dim Costs = {W.RPCost, W.EnergyCost, W.WaterCost, W.AbrasiveCost, W.LandO, W.CostPerHour}
        ' Dollar values are taken before conversion; the ±0.03 bands below absorb two-place
        ' rounding, e.g. 7.46 × 0.8 = 5.968 shown as 5.97.
        Dim Dollars = Array.ConvertAll(Costs, Function(c) Val(c.Text))
        W.AddCurrencyToolStripMenuItem.PerformClick()
        With MyProject.Forms.AddChangeCurrency
            .CurrName.Text = "Euro"
            .ConvRate.Text = "0.8"
            Raise(.OK)
        End With
        Assert.True(W.OtherCurrency.Checked)
        Assert.True(W.OtherToolStripMenuItem.Checked)
        Assert.False(W.USDollarsToolStripMenuItem.Checked)
        Assert.Equal("Euro", W.CurrencyStatus.Text)
        Assert.Equal("Cost / Hour (Euro)", W.CostPerHourLabel.Text)
        For i = 0 To 5
            Assert.InRange(Val(Costs(i).Text), Dollars(i) * 0.8 - 0.03, Dollars(i) * 0.8 + 0.03)
        Next
        W.USDollarsToolStripMenuItem.PerformClick()
        Assert.True(W.USDollar.Checked)
        Assert.True(W.USDollarsToolStripMenuItem.Checked)
        Assert.Equal("US Dollar", W.CurrencyStatus.Text)
        For i = 0 To 5
            Assert.InRange(Val(Costs(i).Text), Dollars(i) - 0.03, Dollars(i) + 0.03)
        Next
    End Sub

    <Fact>
    Sub AddCurrencyRefusesARateOfZero()
        Dim W = NewWindow()
        Dim PerHour = W.CostPerHour.Text
        W.AddCurrencyToolStripMenuItem.PerformClick()
        With MyProject.Forms.AddChangeCurrency
            .CurrName.Text = "Euro"
            ' A zero rate is refused with the dialog's message, and the window keeps dollars and
            ' its cost per hour unchanged.
            .ConvRate.Text = "0"
            Raise(.OK)
            Assert.True(.Message.Visible)
        End With
        Assert.True(W.USDollar.Checked)
        Assert.Equal("US Dollar", W.CurrencyStatus.Text)
        Assert.Equal(PerHour, W.CostPerHour.Text)
    End Sub

End Class
