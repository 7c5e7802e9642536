''' <summary>
''' Checks the main window's feed-rate calculation for five quality levels, along with water flow
''' and nozzle power. It also covers the input filters, range warnings, added materials and the
''' quality display. Most tests start from ReferenceWindow so the expected numbers are fixed.
''' </summary>
Public Class FeedRateTests

    ''' <summary>
    ''' Sets the reference inputs: 1 in, 0.014/0.040, 60000 psi, 1 lb/min, one orifice.
    ''' </summary>
    Private Function ReferenceWindow() As RalbeRelCalculator
        Dim W = NewWindow()
        W.Thickness.Text = "1"
        ' Index 5 must stay the 0.014/0.040 entry, or every expected number in these tests shifts.
        W.ONComboBox.SelectedIndex = 5
        W.Pressure.Text = "60000"
        W.Abrasive.Text = "1"
        W.OrificeNumberComboBox.Text = "1"
        W.OverrideToolStripMenuItem.PerformClick()
        Return W
    End Function

    <Fact>
    Sub WindowComputesFeedRatesAtStart()
        Dim W = NewWindow()
        Dim Feeds = {W.CuttingFeedrate1, W.CuttingFeedrate2, W.CuttingFeedrate3, W.CuttingFeedrate4, W.CuttingFeedrate5}
        ' Straight after Show, each quality's feed must be strictly above the next, from Poor (1)
        ' down to Excellent (5).
        For k = 1 To 4
            Assert.True(Val(Feeds(k - 1).Text) > Val(Feeds(k).Text), "quality " & k)
        Next
        Assert.True(Val(W.CuttingFeedrate5.Text) > 0)
        Assert.True(Val(W.CostPerHour.Text) > 0)
    End Sub

    <Fact>
    Sub MaterialAndInputsGiveFeedRatesWaterAndPower()
        Dim W = ReferenceWindow()
        W.MatType.SelectedItem = "Mild Steel"
        ' An index of 1 gives about 6.5 in/min at Poor for the reference inputs.
        Assert.InRange(Val(W.CuttingFeedrate1.Text), 6.3 * Val(W.MachIndex.Text), 6.7 * Val(W.MachIndex.Text))
        Dim MildSteel = Val(W.CuttingFeedrate1.Text)
        W.MatType.SelectedItem = "Glass"
        ' Feed scales with the machinability index, and Mild Steel's index is 0.6. Glass's feed
        ' over Mild Steel's therefore equals Glass's index / 0.6, to one decimal.
        Assert.Equal(Val(W.MachIndex.Text) / 0.6, Val(W.CuttingFeedrate1.Text) / MildSteel, 1)
        ' 19.9 × 0.014² × √60000 = 0.955 GPM, and 0.955 × 60000 / 1714 = 33.44 HP.
        Assert.Equal("0.96", W.CuttingWaterGPM.Text)
        Assert.Equal("33.44", W.NozzlePower.Text)
        Assert.Equal("33.44", W.NozzlePowerStatus1.Text)
        ' Two orifices double the unrounded flow: 2 × 0.955 = 1.91, not 2 × 0.96 = 1.92.
        W.OrificeNumberComboBox.Text = "2"
        Assert.Equal("1.91", W.CuttingWaterGPM.Text)
    End Sub

    <Fact>
    Sub FiltersTrimWhatIsNotANumber()
        Dim W = NewWindow()
        ' Filters run on each text change and cut the text at the first bad character, including a
        ' second point. An orifice count over 6 becomes 6.
        W.Thickness.Text = "1a2"
        Assert.Equal("1", W.Thickness.Text)
        W.Thickness.Text = "1.2.3"
        Assert.Equal("1.2", W.Thickness.Text)
        W.Pressure.Text = "5x"
        Assert.Equal("5", W.Pressure.Text)
        W.ONComboBox.Text = "0.014/0.04/"
        Assert.Equal("0.014/0.04", W.ONComboBox.Text)
        W.OrificeNumberComboBox.Text = "9"
        Assert.Equal("6", W.OrificeNumberComboBox.Text)
        W.Thickness.Text = "0"
        Assert.True(W.ThicknessOB.Visible)
    End Sub

    <Fact>
    Sub TypedPairIsCheckedWhenTheBoxIsLeft()
        Dim W = ReferenceWindow()
        Dim Before = W.CuttingFeedrate1.Text
        ' The typed pair is parsed only on leaving the box, and it then sets the nozzle from the
        ' part after the slash and the abrasive rate from the orifice.
        W.ONComboBox.Text = "0.012/0.036"
        Raise(W.ONComboBox, "OnLeave")
        Assert.Equal("0.036", W.Nozzle.Text)
        Assert.Equal("1", W.Abrasive.Text) ' 0.012^1.71 × 1972.5 − 0.01 ≈ 1.01
        Assert.NotEqual(Before, W.CuttingFeedrate1.Text)
        Assert.False(W.InvalidONCombo.Visible)
        W.ONComboBox.Text = "0.010" ' no slash, so the orifice reads as 0
        Raise(W.ONComboBox, "OnLeave")
        Assert.True(W.InvalidONCombo.Visible)
        Assert.Equal("0", W.Abrasive.Text)
        W.ONComboBox.Text = "0.020/0.025"
        Raise(W.ONComboBox, "OnLeave")
        Assert.True(W.InvalidONCombo.Visible)
        W.ONComboBox.Text = "0.002/0.040"
        Raise(W.ONComboBox, "OnLeave")
        Assert.True(W.InvalidONCombo.Visible)
    End Sub

    <Fact>
    Sub AbrasiveOutOfRangeShowsTheRange()
        Dim W = ReferenceWindow()
        Assert.False(W.AF_OB.Visible)
        ' For the reference pair the accepted abrasive range is 0.57 to 2.23; a value past either
        ' end shows it, and 2 hides it again.
        W.Abrasive.Text = "5"
        Assert.True(W.AF_OB.Visible)
        Assert.Equal("AF RANGE = 0.57 TO 2.23", W.AF_OB.Text)
        W.Abrasive.Text = "0.2"
        Assert.True(W.AF_OB.Visible)
        W.Abrasive.Text = "2"
        Assert.False(W.AF_OB.Visible)
    End Sub

    <Fact>
    Sub WarningForPumpOverCapacityOrPressure()
        Dim W = ReferenceWindow()
        Assert.False(W.WARNING.Visible)
        W.CurrentHP.Text = "30" ' 0.96 GPM is more than a 30 HP pump's 0.7
        Assert.True(W.WARNING.Visible)
        W.CurrentHP.Text = "50"
        Assert.False(W.WARNING.Visible)
        ' The reference pressure of 60000 gives no warning but 60001 does, so the warning starts
        ' just above 60000.
        W.Pressure.Text = "60001"
        Assert.True(W.WARNING.Visible)
    End Sub

    <Fact>
    Sub AddMaterialAddsAndSelectsItOrRefusesAnEmptyName()
        Dim W = ReferenceWindow()
        Raise(W.Button1)
        Dim Form = MyProject.Forms.AddMaterial
        Dim Count = W.MatType.Items.Count
        Form.Index.Text = "2"
        Raise(Form.AddButton)
        Assert.True(Form.Message.Visible)
        Assert.Equal(Count, W.MatType.Items.Count)
        Form.MaterialName.Text = "Copper"
        ' After the empty name is refused, an index of 0 is not added either.
        Form.Index.Text = "0"
        Raise(Form.AddButton)
        Assert.Equal(Count, W.MatType.Items.Count)
        Form.Index.Text = "2"
        Raise(Form.AddButton)
        Assert.Equal("Copper", W.MatType.Text)
        Assert.Equal("2", W.MachIndex.Text)
        ' An index of 2 doubles the reference feed of about 6.5, hence 12.6 to 13.4.
        Assert.InRange(Val(W.CuttingFeedrate1.Text), 12.6, 13.4)
    End Sub

    <Fact>
    Sub QualityMarksItsPanelAndPictureZooms()
        Dim W = ReferenceWindow()
        Raise(W.Excellent)
        Assert.Equal(BorderStyle.FixedSingle, W.ExcellentPanel.BorderStyle)
        Assert.Equal(BorderStyle.None, W.PoorPanel.BorderStyle)
        Assert.False(W.Poor.Checked)
        Assert.Equal(Val(W.CuttingFeedrate5.Text) * 60, Val(W.InchesPerHour.Text), 2)
        Dim Mouse As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
        ' IQZoom shows only while the mouse is held down on the picture and hides on release.
        Raise(W.PictureBox6, "OnMouseDown", Mouse)
        Assert.True(MyProject.Forms.IQZoom.Visible)
        Assert.NotNull(MyProject.Forms.IQZoom.BackgroundImage)
        Raise(W.PictureBox6, "OnMouseUp", Mouse)
        Assert.False(MyProject.Forms.IQZoom.Visible)
    End Sub

End Class
