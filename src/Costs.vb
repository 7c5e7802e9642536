''' <summary>
''' The cost rates and the pump. Its values live for the whole run, since UpdateCosts and the
''' currency and unit code read them, so closing the window only hides it.
''' </summary>
Public Class Costs

    ''' <summary>
    ''' Keeps the values in the boxes as the ones last applied, which Cancel puts back.
    ''' </summary>
    Friend Sub KeepValues()
        PumpRP1.Text = PumpRP.Text
        HeadRP1.Text = HeadRP.Text
        LandO1.Text = LandO.Text
        Energy1.Text = Energy.Text
        WaterCost1.Text = WaterCost.Text
        Abrasive1.Text = Abrasive.Text
        PumpGPM1.Text = PumpGPM.Text
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        KeepValues()
        RalbeRelCalculator.Formulas()
        Me.Hide()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        PumpRP.Text = PumpRP1.Text
        HeadRP.Text = HeadRP1.Text
        LandO.Text = LandO1.Text
        Energy.Text = Energy1.Text
        WaterCost.Text = WaterCost1.Text
        Abrasive.Text = Abrasive1.Text
        PumpGPM.Text = PumpGPM1.Text
        Me.Hide()
    End Sub

    Private Sub Costs_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    Private Sub Pump_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pump.SelectionChangeCommitted
        With RalbeRelCalculator
            .CurrentHP.Text = Pump.SelectedItem
            .UpdateCosts()
        End With
    End Sub

End Class
