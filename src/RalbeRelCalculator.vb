Partial Public Class RalbeRelCalculator
    Inherits System.Windows.Forms.Form

    Friend WithEvents SaveNotesToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevertToSavedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevertCustomizedFormToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevertNotesToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AveragePanel As System.Windows.Forms.Panel
    Friend WithEvents FairPanel As System.Windows.Forms.Panel
    Friend WithEvents GoodPanel As System.Windows.Forms.Panel
    Friend WithEvents PoorPanel As System.Windows.Forms.Panel
    Friend WithEvents ExcellentPanel As System.Windows.Forms.Panel
    Friend WithEvents ToolStripDropDownButton10 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents OverrideToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvalidONCombo As System.Windows.Forms.Label
    Friend WithEvents AF_OB As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RevertInputsStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevertAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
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
                SaveSettings(CInt(0))
            Next

        Else
            For i = 1 To 15
                RevertToSaved(CInt(0))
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
            .PumpRP1.Text = .PumpRP.Text
            .PumpGPM1.Text = .PumpGPM.Text
            .HeadRP1.Text = .HeadRP.Text
            .LandO1.Text = .LandO.Text
            .Energy1.Text = .Energy.Text
            .WaterCost1.Text = .WaterCost.Text
            .Abrasive1.Text = .Abrasive.Text
        End With
    End Sub

    Private Sub InvalidONCombo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvalidONCombo.Click
        MoreInfo.Show()
    End Sub

    Private Sub AF_OB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AF_OB.Click
        MoreInfo.Show()
    End Sub

    Public Sub Formulas()
        Dim MachIndex, orifice, Nozzle, Thickness, Pressure, Abrasive As Decimal 'Variables that represent the Values held inside the textboxes
        Dim ONunits, ONunitsGPM As Decimal
        With Me    'don't think the with Me does anything

            If .Metric.Checked = True Then

                orifice = Val(.Orifice.Text)
                Nozzle = Val(.Nozzle.Text)
                ' Metric inputs are converted to inches, psi, pounds and HP so one set of formulas
                ' serves both modes. Orifice and nozzle are read unconverted in both branches.
                Thickness = Val(.Thickness.Text) / 25.4
                Pressure = Val(.Pressure.Text) / 0.068947572932 'psi
                Abrasive = Val(.Abrasive.Text) / 0.45359237
                MachIndex = Val(.CurrentHP.Text) / 0.745699871582 'HP
            Else
                orifice = Val(.Orifice.Text)
                Nozzle = Val(.Nozzle.Text)
                Thickness = Val(.Thickness.Text)
                Pressure = Val(.Pressure.Text)
                Abrasive = Val(.Abrasive.Text)
                MachIndex = Val(.CurrentHP.Text)
            End If
        End With

        With Me
            ' Thickness1 must hold inches of at least 0.06 because the formulas below read it. For
            ' example, 1 mm becomes 0.0394 in and is held at 0.06. In inch mode, values from 0.06
            ' up are left as typed.
            If Thickness * 1 < 0.06 Then
                .Thickness1.Text = 0.06
            ElseIf .Metric.Checked = True Then
                .Thickness1.Text = Thickness
            End If
            '****************************FOR LOOP TO MAKE THE CALCULATIONS

            For k = 1 To 5
                Dim xover, V8, Kerf, Taper, Affex As Decimal 'variables that represent the outputted numbers
                Dim ID, IDlog, StandOFFlog, cfig, FeedRate As Decimal
                Dim ONnum As Integer
                '*****FORMULAS*****'
                ONunits = Val(.OrificeNumberComboBox.Text) * 19.9 * (orifice ^ 2) * (Math.Sqrt(Pressure)) 'GPM
                ' Water flow and power are written in inch units on every pass, so the metric
                ' conversion below is applied once to each final value and never compounds.
                .CuttingWaterGPM.Text = RoundingModule.Roundto2Dec(ONunits)
                ONunitsGPM = (ONunits * Pressure) / 1714
                .NozzlePower.Text = RoundingModule.Roundto2Dec(ONunitsGPM)

                ' Quality divisor: k = 1 gives 1, and each later level adds 0.4 + t/(1+t). For t =
                ' 1 in, k = 5 gives 1 + 4 × 0.9 = 4.6, so level 5 cuts at 1/4.6 of the level 1
                ' feed.
                xover = 1 + (k - 1) * (0.4 + (((Val(.Thickness1.Text)) / (1 + (Val(.Thickness1.Text))))))

                ' This is orifice^0.45. The orifice and nozzle sizes must be above zero for the
                ' logarithms here and at 176.
                Taper = Math.Exp((0.45 * Math.Log(orifice)))

                V8 = 1 + (Abrasive / (2000 * Math.Sqrt(Pressure / 1000) * (Nozzle ^ 2) * Taper))

                Kerf = 0.2 + (0.7 / V8)

                Affex = 5391 * (orifice ^ 2) * Math.Sqrt(Pressure / 1000) + Abrasive

                ID = 2000000 * (orifice ^ 2) * (Pressure / 1000) / Affex

                IDlog = Math.Log(Val(.Thickness1.Text)) * -1.16 + Math.Log(Kerf * ID) * 2.2
                StandOFFlog = IDlog + Math.Log((orifice / Nozzle)) * 0.3


                ONnum = Val(.OrificeNumberComboBox.Text)
                cfig = 0.982127632920226D
                FeedRate = cfig * 2.1E-08 * Val(.MachIndex.Text) * Abrasive * Math.Exp(StandOFFlog) / (xover * Nozzle) 'Feedrate    1in stream
                ' Together with cfig, this makes an overall factor of about 1.0116.
                FeedRate = FeedRate * 1.03
                Dim FeedRate25MM As Decimal
                FeedRate25MM = FeedRate

                Dim FeedRateForThickness25MM As Decimal
                ' Below 0.06 in the feed is raised by a factor of 1 + 5 × (0.06 − t) / 0.06, e.g.
                ' t = 0.03 gives 3.5 times and t = 0 gives 6 times. The base feed still comes from
                ' Thickness1, which is held at 0.06.
                FeedRateForThickness25MM = ((5 * (0.06 - (Thickness)) / 0.06) * FeedRate25MM) + FeedRate25MM
                If Thickness < 0.06 Then
                    If k = 1 Then
                        .CuttingFeedrate1.Text = RoundingModule.VarRounding2(FeedRateForThickness25MM)
                    ElseIf k = 2 Then
                        .CuttingFeedrate2.Text = RoundingModule.VarRounding2(FeedRateForThickness25MM)
                    ElseIf k = 3 Then
                        .CuttingFeedrate3.Text = RoundingModule.VarRounding2(FeedRateForThickness25MM)
                    ElseIf k = 4 Then
                        .CuttingFeedrate4.Text = RoundingModule.VarRounding2(FeedRateForThickness25MM)
                    ElseIf k = 5 Then
                        .CuttingFeedrate5.Text = RoundingModule.VarRounding2(FeedRateForThickness25MM)
                    End If

                Else

                    ' Above 6 in the feed is scaled by (6/t)^0.7, e.g. 12 in gives 0.5^0.7 ≈ 0.62.
                    ' Thickness1 is in inches in both unit modes.
                    If Thickness * 1 > 6 Then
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

End Class
