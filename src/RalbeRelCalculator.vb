Partial Public Class RalbeRelCalculator
    Inherits System.Windows.Forms.Form

    Friend WithEvents SaveNotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevertToSavedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevertCustomizedFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevertNotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AveragePanel As System.Windows.Forms.Panel
    Friend WithEvents FairPanel As System.Windows.Forms.Panel
    Friend WithEvents GoodPanel As System.Windows.Forms.Panel
    Friend WithEvents PoorPanel As System.Windows.Forms.Panel
    Friend WithEvents ExcellentPanel As System.Windows.Forms.Panel
    Friend WithEvents ToolStripDropDownButton10 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents OverrideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvalidONCombo As System.Windows.Forms.Label
    Friend WithEvents AF_OB As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RevertInputsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevertAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveInputsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents TitlePanel As System.Windows.Forms.Panel
    Friend WithEvents LegalNoticeLabel As System.Windows.Forms.Label
    Friend WithEvents PrintToMSNotePadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator

    Private Sub RalbeRelCalculator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden while settings are restored and is shown before the legal notice
        ' opens.
        Me.Visible = False

        'be careful over-writting (restoring) changes if Im going to delete ONcombobox and run off changes such as .FEEDrate values
        NozzlePower.Text += 1

        NozzlePower.Text -= 1
        My.Settings.Reload()
        NotePad.Visible = True ' code to make the NotePad displayed dnt know how to explain
        NotePad.Visible = False ' code to make the NotePad invisible
        NotePad.Text = My.Settings.NotePad
        ' An empty HeadRP setting is taken to mean nothing has been saved yet, so the current
        ' values are saved. Otherwise the saved values are restored.
        If My.Settings.HeadRP = "" Then
            For i = 1 To 15
                SaveSettings(0)
            Next

        Else
            For i = 1 To 15
                RevertToSaved(0)
            Next

        End If
        Me.Visible = True
        ' The count is raised only after this check, so the notice shows on the first two loads.
        If My.Settings.ApplicationLoadCount < 2 Then
            LegalNotice.Show()
        End If
        My.Settings.ApplicationLoadCount += 1
        My.Settings.Save()

        ' Val turns empty text into 0, so this pair ends at 0 and does not fail. Each change of
        ' Text raises TextChanged.
        Abrasive.Text = Val(Abrasive.Text) + 1
        Abrasive.Text = Val(Abrasive.Text) - 1
        ApplicationLoadCount.Text = My.Settings.ApplicationLoadCount
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Shell("explorer.exe http://www.waterjet-parts.example", vbMinimizedFocus)
    End Sub

    Private Sub TitleLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleLabel.Click
        Shell("explorer.exe http://www.waterjet-parts.example", vbMinimizedFocus)
    End Sub

    Private Sub CostsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CostsButton.Click
        With Costs
            .Show()
        End With
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AddMaterial.Show()
    End Sub

    Private Sub LegalNoticeLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LegalNoticeLabel.Click
        LegalNotice.Show()
    End Sub

    Private Sub PressureOB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PressureOB.Click
        MoreInfo.Show()
    End Sub

    Private Sub WARNING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WARNING.Click
        MoreInfo.Show()
    End Sub

    Private Sub CurrentHP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentHP.Click
        With Costs
            .BackColor = Me.BackColor
            .Show()
            .HOLDchanges.Text = "False"
            .KeepValues()
        End With
    End Sub

    Private Sub InvalidONCombo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvalidONCombo.Click
        MoreInfo.Show()
    End Sub

    Private Sub AF_OB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AF_OB.Click
        MoreInfo.Show()
    End Sub

    Public Sub Formulas()
        Dim orifice, Nozzle, Thickness, Pressure, Abrasive As Decimal 'Variables that represent the Values held inside the textboxes
        Dim WaterGPM, NozzleHP As Decimal
        With Me    'don't think the with Me does anything

            If .Metric.Checked = True Then

                orifice = Val(.Orifice.Text)
                Nozzle = Val(.Nozzle.Text)
                ' Metric inputs are converted to inches, psi, pounds and HP so one set of formulas
                ' serves both modes. Orifice and nozzle are read unconverted in both branches.
                Thickness = Val(.Thickness.Text) / 25.4
                Pressure = Val(.Pressure.Text) / 0.068947572932 'psi
                Abrasive = Val(.Abrasive.Text) / 0.45359237
            Else
                orifice = Val(.Orifice.Text)
                Nozzle = Val(.Nozzle.Text)
                Thickness = Val(.Thickness.Text)
                Pressure = Val(.Pressure.Text)
                Abrasive = Val(.Abrasive.Text)
            End If
        End With
        ' A zero orifice or nozzle is flagged by InvalidONCombo and would divide by zero below.
        If orifice = 0 Or Nozzle = 0 Then Exit Sub

        With Me
            ' Thickness1 must hold inches of at least 0.06 because the formulas below read it. For
            ' example, 1 mm becomes 0.0394 in and is held at 0.06. In inch mode, values from 0.06
            ' up are left as typed.
            If Thickness < 0.06 Then
                .Thickness1.Text = 0.06
            ElseIf .Metric.Checked = True Then
                .Thickness1.Text = Thickness
            End If
            '****************************FOR LOOP TO MAKE THE CALCULATIONS

            For k = 1 To 5
                Dim QualityDivisor, V8, Kerf, Taper, Affex As Decimal 'variables that represent the outputted numbers
                Dim ID, IDlog, StandOFFlog, cfig, FeedRate As Decimal
                '*****FORMULAS*****'
                WaterGPM = Val(.OrificeNumberComboBox.Text) * 19.9 * (orifice ^ 2) * (Math.Sqrt(Pressure)) 'GPM
                ' Water flow and power are written in inch units on every pass, so the metric
                ' conversion below is applied once to each final value and never compounds.
                .CuttingWaterGPM.Text = RoundingModule.Roundto2Dec(WaterGPM)
                NozzleHP = (WaterGPM * Pressure) / 1714
                .NozzlePower.Text = RoundingModule.Roundto2Dec(NozzleHP)

                ' Quality divisor: k = 1 gives 1, and each later level adds 0.4 + t/(1+t). For t =
                ' 1 in, k = 5 gives 1 + 4 × 0.9 = 4.6, so level 5 cuts at 1/4.6 of the level 1
                ' feed.
                QualityDivisor = 1 + (k - 1) * (0.4 + (((Val(.Thickness1.Text)) / (1 + (Val(.Thickness1.Text))))))

                ' This is orifice^0.45. The orifice and nozzle sizes must be above zero for the
                ' logarithms here and in StandOFFlog.
                Taper = Math.Exp((0.45 * Math.Log(orifice)))

                V8 = 1 + (Abrasive / (2000 * Math.Sqrt(Pressure / 1000) * (Nozzle ^ 2) * Taper))

                Kerf = 0.2 + (0.7 / V8)

                Affex = 5391 * (orifice ^ 2) * Math.Sqrt(Pressure / 1000) + Abrasive

                ID = 2000000 * (orifice ^ 2) * (Pressure / 1000) / Affex

                IDlog = Math.Log(Val(.Thickness1.Text)) * -1.16 + Math.Log(Kerf * ID) * 2.2
                StandOFFlog = IDlog + Math.Log((orifice / Nozzle)) * 0.3


                cfig = 0.982127632920226D
                FeedRate = cfig * 2.1E-08 * Val(.MachIndex.Text) * Abrasive * Math.Exp(StandOFFlog) / (QualityDivisor * Nozzle) 'Feedrate    1in stream
                ' Together with cfig, this makes an overall factor of about 1.0116.
                FeedRate = FeedRate * 1.03

                Dim ThinFeedRate As Decimal
                ' Below 0.06 in the feed is raised by a factor of 1 + 5 × (0.06 − t) / 0.06, e.g.
                ' t = 0.03 gives 3.5 times and t = 0 gives 6 times. The base feed still comes from
                ' Thickness1, which is held at 0.06.
                ThinFeedRate = ((5 * (0.06 - (Thickness)) / 0.06) * FeedRate) + FeedRate
                If Thickness < 0.06 Then
                    If k = 1 Then
                        .CuttingFeedrate1.Text = RoundingModule.VarRounding2(ThinFeedRate)
                    ElseIf k = 2 Then
                        .CuttingFeedrate2.Text = RoundingModule.VarRounding2(ThinFeedRate)
                    ElseIf k = 3 Then
                        .CuttingFeedrate3.Text = RoundingModule.VarRounding2(ThinFeedRate)
                    ElseIf k = 4 Then
                        .CuttingFeedrate4.Text = RoundingModule.VarRounding2(ThinFeedRate)
                    ElseIf k = 5 Then
                        .CuttingFeedrate5.Text = RoundingModule.VarRounding2(ThinFeedRate)
                    End If

                Else

                    ' Above 6 in the feed is scaled by (6/t)^0.7, e.g. 12 in gives 0.5^0.7 ≈ 0.62.
                    ' Thickness1 is in inches in both unit modes.
                    If Thickness > 6 Then
                        Dim Multiplication As Decimal

                        Multiplication = (6 / .Thickness1.Text) ^ 0.7

                        FeedRate = Multiplication * FeedRate

                    End If
                    If k = 1 Then
                        .CuttingFeedrate1.Text = RoundingModule.VarRounding2(FeedRate)
                    ElseIf k = 2 Then
                        .CuttingFeedrate2.Text = RoundingModule.VarRounding2(FeedRate)
                    ElseIf k = 3 Then
                        .CuttingFeedrate3.Text = RoundingModule.VarRounding2(FeedRate)
                    ElseIf k = 4 Then
                        .CuttingFeedrate4.Text = RoundingModule.VarRounding2(FeedRate)
                    ElseIf k = 5 Then
                        .CuttingFeedrate5.Text = RoundingModule.VarRounding2(FeedRate)
                    End If
                End If

                If .Metric.Checked = True Then
                    ' The metric outputs convert the rounded text back to L/min, kW and mm/min, so
                    ' rounding happens both before and after the conversion.
                    .CuttingWaterGPM.Text = RoundingModule.Roundto2Dec(Val(.CuttingWaterGPM.Text) * 3.785411784)
                    .NozzlePower.Text = RoundingModule.Roundto2Dec(Val(.NozzlePower.Text) * 0.745699871582)

                    If k = 1 Then
                        .CuttingFeedrate1.Text = RoundingModule.VarRounding2(Val(.CuttingFeedrate1.Text) * 25.4)
                    ElseIf k = 2 Then
                        .CuttingFeedrate2.Text = RoundingModule.VarRounding2(Val(.CuttingFeedrate2.Text) * 25.4)
                    ElseIf k = 3 Then
                        .CuttingFeedrate3.Text = RoundingModule.VarRounding2(Val(.CuttingFeedrate3.Text) * 25.4)
                    ElseIf k = 4 Then
                        .CuttingFeedrate4.Text = RoundingModule.VarRounding2(Val(.CuttingFeedrate4.Text) * 25.4)
                    ElseIf k = 5 Then
                        .CuttingFeedrate5.Text = RoundingModule.VarRounding2(Val(.CuttingFeedrate5.Text) * 25.4)
                    End If
                End If
            Next
        End With

        UpdateCosts()
    End Sub

    Private Sub MatType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatType.SelectedIndexChanged
        ' Machinability holds each material's index in step with MatType. A revert clears the
        ' list first, which leaves no material to read.
        If MatType.SelectedIndex < 0 Then Exit Sub
        MachIndex.Text = Machinability.Items(MatType.SelectedIndex)
        Formulas()
    End Sub

    ''' <summary>
    ''' The five quality buttons, Poor to Excellent, in the order of CuttingFeedrate1 to 5.
    ''' </summary>
    Private Function Qualities() As RadioButton()
        Return New RadioButton() {Poor, Fair, Average, Good, Excellent}
    End Function

    ''' <summary>
    ''' Fills the cost panel from the rates in the Costs window, money rounded to two decimals.
    ''' The length unit and the currency are those shown.
    ''' </summary>
    Public Sub UpdateCosts()
        Dim FeedRates() As Label = {CuttingFeedrate1, CuttingFeedrate2, CuttingFeedrate3, CuttingFeedrate4, CuttingFeedrate5}
        Dim Quality As Integer = Array.FindIndex(Qualities(), Function(q) q.Checked)
        Dim PumpKW, PerHour As Decimal

        ' The pump rating is in HP in English units and in kW in metric.
        PumpKW = Val(CurrentHP.Text)
        If English.Checked = True Then PumpKW = PumpKW * 0.745699871582
        With Costs
            RPCost.Text = Roundto2Dec(Val(.PumpRP.Text) + Val(.HeadRP.Text))
            EnergyCost.Text = Roundto2Dec(PumpKW * Val(.Energy.Text))
            WaterCost.Text = Roundto2Dec((Val(CuttingWaterGPM.Text) + Val(.PumpGPM.Text)) * 60 * Val(.WaterCost.Text))
            AbrasiveCost.Text = Roundto2Dec(Val(Abrasive.Text) * 60 * Val(.Abrasive.Text))
            LandO.Text = Roundto2Dec(Val(.LandO.Text))
        End With
        CostPerHour.Text = Roundto2Dec(Val(RPCost.Text) + Val(EnergyCost.Text) + Val(WaterCost.Text) + Val(AbrasiveCost.Text) + Val(LandO.Text))

        If Quality >= 0 Then PerHour = Val(FeedRates(Quality).Text) * 60
        InchesPerHour.Text = Roundto2Dec(PerHour)
        If PerHour = 0 Then
            CostPerInch.Text = 0
        Else
            CostPerInch.Text = Roundto2Dec(Val(CostPerHour.Text) / PerHour)
        End If
    End Sub

    Public Sub ChangeToEnglish()
        Call ChangeUnits(False)
    End Sub

    Public Sub ChangeToMetric()
        Call ChangeUnits(True)
    End Sub

    ''' <summary>
    ''' Converts the values on screen once, when the unit shown in length1 is not the one asked
    ''' for, then writes every caption in that unit and the currency in use and recalculates.
    ''' </summary>
    Private Sub ChangeUnits(ByVal ToMetric As Boolean)
        Dim Units(), Pumps() As String
        Dim Way As Integer ' 1 converts English values to metric, -1 metric to English
        Dim Currency As String = " (" & CurrencyStatus.Text & ")"
        If ToMetric = True Then
            Units = New String() {"mm", "bar", "kg/min", "L/min", "kW", "L", "kg"}
            Pumps = New String() {"22.4", "37.3", "55.9", "74.6", "111.9"}
            Way = 1
        Else
            Units = New String() {"in", "psi", "lb/min", "GPM", "HP", "gal", "lb"}
            Pumps = New String() {"30", "50", "75", "100", "150"}
            Way = -1
        End If

        If length1.Text <> Units(0) Then
            ' The pair writes a suggested abrasive when it changes, so the flow is read first and
            ' written after it. A changed list item can change the text too, so it is read first.
            Dim Flow As String = Abrasive.Text
            Dim Pair As String = ONComboBox.Text
            Thickness.Text = ConvertUnit(Thickness.Text, 25.4 ^ Way)
            For i = 0 To ONComboBox.Items.Count - 1
                ONComboBox.Items(i) = ConvertPair(ONComboBox.Items(i), 25.4 ^ Way)
            Next
            ONComboBox.Text = ConvertPair(Pair, 25.4 ^ Way)
            Abrasive.Text = ConvertUnit(Flow, 0.45359237 ^ Way)
            Pressure.Text = ConvertUnit(Pressure.Text, 0.068947572932 ^ Way)
            ' One decimal in kW and none in HP, so the pump ratings come back as they were.
            CurrentHP.Text = Math.Round(Val(CurrentHP.Text) * 0.745699871582 ^ Way, (Way + 1) \ 2)
            With Costs
                .WaterCost.Text = ConvertUnit(.WaterCost.Text, 3.785411784 ^ -Way)
                .WaterCost1.Text = ConvertUnit(.WaterCost1.Text, 3.785411784 ^ -Way)
                .Abrasive.Text = ConvertUnit(.Abrasive.Text, 0.45359237 ^ -Way)
                .Abrasive1.Text = ConvertUnit(.Abrasive1.Text, 0.45359237 ^ -Way)
                .PumpGPM.Text = ConvertUnit(.PumpGPM.Text, 3.785411784 ^ Way)
                .PumpGPM1.Text = ConvertUnit(.PumpGPM1.Text, 3.785411784 ^ Way)
            End With
        End If

        length1.Text = Units(0)
        length2.Text = Units(0)
        PressureLabel.Text = Units(1)
        AbrFlowLabel.Text = Units(2)
        For Each FRLabel As Label In New Label() {FRLabel1, FRLabel2, FRLabel3, FRLabel4, FRLabel5}
            FRLabel.Text = Units(0) & "/min"
        Next
        CuttingWaterLabel.Text = "Cutting Water (" & Units(3) & ")"
        NozzlePowerLabel.Text = "Nozzle Power (" & Units(4) & ")"
        CurrentPowerLabel.Text = "Pump Power (" & Units(4) & ")"
        InchesPerHourLabel.Text = Replace(Units(0), "in", "inch") & " / Hour"
        CostPerInchLabel.Text = "Cost / " & Replace(Units(0), "in", "inch") & Currency
        CostPerHourLabel.Text = "Cost / Hour" & Currency
        HourlyCostsLabel.Text = "Hourly Costs" & Currency
        With Costs
            .WaterCostLabel.Text = "Water (per " & Units(5) & ")"
            .AbrasiveLabel.Text = "Abrasive (per " & Units(6) & ")"
            .PumpGPMLabel.Text = "Pump Water (" & Units(3) & ")"
            .PumpLabel.Text = "Pump (" & Units(4) & ")"
            .Pump.Items.Clear()
            .Pump.Items.AddRange(Pumps)
        End With
        Call Formulas()
    End Sub

    ''' <summary>
    ''' Converts a value to eight significant digits, so that converting it back gives the value
    ''' typed.
    ''' </summary>
    Private Function ConvertUnit(ByVal Value As String, ByVal Factor As Double) As String
        Return CDbl(Format(Val(Value) * Factor, "G8"))
    End Function

    ''' <summary>
    ''' Converts both sizes of an orifice/nozzle pair; text that is not a pair is left as it is.
    ''' </summary>
    Private Function ConvertPair(ByVal Pair As String, ByVal Factor As Double) As String
        Dim Sizes() As String = Split(Pair, "/")
        If UBound(Sizes) <> 1 Then Return Pair
        Return ConvertUnit(Sizes(0), Factor) & "/" & ConvertUnit(Sizes(1), Factor)
    End Function

    Private Function JoinItems(ByVal List As ComboBox) As String
        Dim Items(List.Items.Count - 1) As String
        List.Items.CopyTo(Items, 0)
        Return Join(Items, vbTab)
    End Function

    ''' <summary>
    ''' Saves to My.Settings: 1 the inputs, 2 the notes, 3 the customized form, 0 all.
    ''' </summary>
    Public Sub SaveSettings(ByVal Part As Integer)
        With My.Settings
            If Part = 0 Or Part = 1 Then
                .Materials = JoinItems(MatType)
                .Machinabilities = JoinItems(Machinability)
                .Material = MatType.SelectedIndex
                .Thickness = Thickness.Text
                .OrificeNozzle = ONComboBox.Text
                .Pressure = Pressure.Text
                .Abrasive = Abrasive.Text
                .Orifices = OrificeNumberComboBox.Text
                .Quality = Array.FindIndex(Qualities(), Function(q) q.Checked)
                .Metric = Metric.Checked
                .OtherCurrency = OtherCurrency.Checked
                .CurrencyName = OtherCurrency.Text
                .OCCnvRt = OCCnvRt.Text
                .CurrentCnvRt = CurrentCnvRt.Text
                .CurrentHP = CurrentHP.Text
                .PumpRP = Costs.PumpRP.Text
                .HeadRP = Costs.HeadRP.Text
                .LandO = Costs.LandO.Text
                .Energy = Costs.Energy.Text
                .WaterRate = Costs.WaterCost.Text
                .AbrasiveRate = Costs.Abrasive.Text
                .PumpGPM = Costs.PumpGPM.Text
            End If
            If Part = 0 Or Part = 2 Then
                .NotePad = NotePad.Text
            End If
            If Part = 0 Or Part = 3 Then
                .BackColor = Me.BackColor
                .Font = Me.Font
                .Opacity = Me.Opacity
                .NotesShown = NotePad.Visible
            End If
            .Save()
        End With
    End Sub

    ''' <summary>
    ''' Puts the saved values back, with the same codes as SaveSettings, and recalculates.
    ''' </summary>
    Public Sub RevertToSaved(ByVal Part As Integer)
        With My.Settings
            If Part = 0 Or Part = 1 Then
                ' The units come first, since a change of units converts the values on screen.
                If .Metric = True Then MetricToolStrip() Else EnglishToolStrip()
                ' The rates are set before the currency is chosen, so its handlers convert the
                ' costs by 1; the saved costs are written after it.
                OtherCurrency.Text = .CurrencyName
                OtherToolStripMenuItem.Text = .CurrencyName
                PrevCnvRt.Text = .CurrentCnvRt
                CurrentCnvRt.Text = .CurrentCnvRt
                OCCnvRt.Text = .OCCnvRt
                If .OtherCurrency = True Then OtherToolStrip() Else USDollarsToolStrip()
                Costs.PumpRP.Text = .PumpRP
                Costs.HeadRP.Text = .HeadRP
                Costs.LandO.Text = .LandO
                Costs.Energy.Text = .Energy
                Costs.WaterCost.Text = .WaterRate
                Costs.Abrasive.Text = .AbrasiveRate
                Costs.PumpGPM.Text = .PumpGPM
                Costs.KeepValues()
                CurrentHP.Text = .CurrentHP

                MatType.Items.Clear()
                Machinability.Items.Clear()
                MatType.Items.AddRange(Split(.Materials, vbTab))
                Machinability.Items.AddRange(Split(.Machinabilities, vbTab))
                MatType.SelectedIndex = .Material
                Thickness.Text = .Thickness
                ' A typed pair raises no SelectedIndexChanged, and the pair writes a suggested
                ' abrasive, so the saved abrasive comes after it.
                ONComboBox.Text = .OrificeNozzle
                ONComboBox_SelectedIndexChanged(ONComboBox, EventArgs.Empty)
                Abrasive.Text = .Abrasive
                Pressure.Text = .Pressure
                OrificeNumberComboBox.Text = .Orifices
                InvokeOnClick(Qualities()(.Quality), EventArgs.Empty)
                ' Writes the captions with the currency now in use, and recalculates.
                If Metric.Checked = True Then ChangeToMetric() Else ChangeToEnglish()
            End If
            If Part = 0 Or Part = 2 Then
                NotePad.Text = .NotePad
            End If
            If Part = 0 Or Part = 3 Then
                Me.BackColor = .BackColor
                AddChangeCurrency.BackColor = .BackColor
                AddMaterial.BackColor = .BackColor
                Costs.BackColor = .BackColor
                FontDialog1.Font = .Font
                FontChange(0)
                Me.Opacity = .Opacity
                NotePad.Visible = .NotesShown
            End If
        End With
    End Sub

    ''' <summary>
    ''' 1 shows FontDialog1 and applies the chosen font on OK; 0 applies FontDialog1.Font as it
    ''' is (its Apply button). The font goes to the same forms as the form colour.
    ''' </summary>
    Public Sub FontChange(ByVal Choose As Integer)
        With FontDialog1
            If Choose = 1 Then
                .Font = Me.Font
                If .ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            End If
            Me.Font = .Font
            AddChangeCurrency.Font = .Font
            AddMaterial.Font = .Font
            Costs.Font = .Font
        End With
    End Sub

End Class
