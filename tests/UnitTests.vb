''' <summary>
''' Checks switching between English and metric units: the labels, converted inputs and outputs, and
''' that switching back restores the English texts exactly.
''' </summary>
Public Class UnitTests

    <Fact>
    Sub MetricShowsConvertedValuesAndEnglishBringsThemBack()
        Dim W = NewWindow()
        Dim Feeds = {W.CuttingFeedrate1, W.CuttingFeedrate3, W.CuttingFeedrate5}
        Dim English = Array.ConvertAll(Feeds, Function(f) f.Text)
        Dim Water = Val(W.CuttingWaterGPM.Text), Power = Val(W.NozzlePower.Text)
        W.MetricToolStripMenuItem.PerformClick()
        Assert.True(W.Metric.Checked)
        Assert.True(W.MetricToolStripMenuItem.Checked)
        Assert.False(W.EnglishToolStripMenuItem.Checked)
        Assert.Equal("Metric", W.MeasureStatus.Text)
        ' Conversions seen here: 1 in to 25.4 mm, 0.014/0.040 to 0.3556/1.016, 50 HP to 37.3 kW,
        ' GPM × 3.785 to litres, HP × 0.7457 to kW.
        Assert.Equal("25.4", W.Thickness.Text)
        Assert.Equal("0.3556/1.016", W.ONComboBox.Text)
        Assert.Equal("mm", W.length1.Text)
        Assert.Equal("bar", W.PressureLabel.Text)
        Assert.Equal("mm/min", W.FRLabel1.Text)
        Assert.Equal("37.3", W.CurrentHP.Text)
        For i = 0 To 2
            Assert.InRange(Val(Feeds(i).Text) / Val(English(i)), 25.4 * 0.99, 25.4 * 1.01)
        Next
        Assert.InRange(Val(W.CuttingWaterGPM.Text), Water * 3.785 - 0.02, Water * 3.785 + 0.02)
        Assert.InRange(Val(W.NozzlePower.Text), Power * 0.7457 - 0.02, Power * 0.7457 + 0.02)
        Raise(W.English)
        Assert.Equal("English", W.MeasureStatus.Text)
        Assert.Equal("1", W.Thickness.Text)
        Assert.Equal("60000", W.Pressure.Text)
        Assert.Equal("50", W.CurrentHP.Text)
        Assert.Equal("1.25", W.Abrasive.Text)
        Assert.Equal(English, Array.ConvertAll(Feeds, Function(f) f.Text))
    End Sub

    <Fact>
    Sub ChangeToMetricInMetricConvertsNothing()
        Dim W = NewWindow()
        W.Metric.Checked = True
        ' Checking Metric has already converted the values, so this call must not convert them
        ' again, or 25.4 would become 645.16.
        W.ChangeToMetric()
        Assert.Equal("25.4", W.Thickness.Text)
        Assert.Equal("37.3", W.CurrentHP.Text)
    End Sub

    <Fact>
    Sub PumpOverCapacityInMetric()
        Dim W = NewWindow()
        W.Metric.Checked = True
        W.Pressure.Text = "4000"
        Assert.False(W.WARNING.Visible)
        ' With Metric on, pressure is in bar and power in kW; 22.4 / 0.7457 ≈ 30 HP, the same
        ' over-capacity case as in English.
        W.CurrentHP.Text = "22.4" ' 3.6 L/min is more than the 2.65 of a 22.4 kW pump
        Assert.True(W.WARNING.Visible)
    End Sub

End Class
