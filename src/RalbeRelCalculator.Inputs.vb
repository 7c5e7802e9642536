' Handles the input controls of the calculator form. Each numeric box filters its text to digits
' and dots, plus a slash for the orifice/nozzle combo, and rejects a bad keystroke by cutting the
' last character. Writing Text re-raises TextChanged, so the handler runs again until the text
' passes. Choosing an orifice/nozzle pair writes the Orifice, Nozzle and Abrasive boxes, and the
' Abrasive write triggers its range check against the nozzle size. Pressure, water flow and HP
' changes lead to PumpOverCapacityTest, and thickness, orifice count and quality changes call
' Formulas; the English/Metric radios set the units for every check.
Partial Public Class RalbeRelCalculator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hint label that is shown while the thickness box holds no positive value.
    ''' </summary>
    Friend WithEvents ThicknessOB As System.Windows.Forms.Label
    ''' <summary>
    ''' Status-strip label that mirrors whatever is in the NozzlePower box.
    ''' </summary>
    Friend WithEvents NozzlePowerStatus1 As System.Windows.Forms.ToolStripStatusLabel

    ''' <summary>
    ''' Sets the hint label, filters the text, and only a positive thickness is copied to Thickness1
    ''' and passed on to Formulas.
    ''' </summary>
    Private Sub Thickness_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Thickness.TextChanged

        ' Val reads the leading number, so "", "." and "0.0" all give 0 and show the hint.
        If Val(Thickness.Text) = 0 Then ThicknessOB.Visible = True

        If Val(Thickness.Text) > 0 Then ThicknessOB.Visible = False


        Dim Maxlength As Integer
        Dim Count As Integer
        Dim DotCount As Integer = 0

        With Me
            MaxLength = Len(.Thickness.Text)

            ' Checks the text one character at a time, taking each character as the last one of
            ' Left(text, Count).
            For Count = 1 To MaxLength

                If InStr(1, "0123456789.", Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(.Thickness.Text, Count), 1)) < 1 Then

                    ' Cutting the final character raises TextChanged again, so the filter repeats
                    ' on the shorter text. Formulas is skipped on this pass because of the Exit
                    ' Sub.
                    .Thickness.Text = Microsoft.VisualBasic.Left(.Thickness.Text, MaxLength - 1)

                    Exit Sub

                ElseIf Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(.Thickness.Text, Count), 1) = "." Then
                    DotCount = DotCount + 1
                End If

                ' A second dot is rejected the same way, so at most one decimal point survives.
                If DotCount > 1 Then

                    .Thickness.Text = Microsoft.VisualBasic.Left(.Thickness.Text, MaxLength - 1)
                    Exit Sub

                End If


            Next Count



            ' A lone dot, an empty box or a zero value leaves Thickness1 as it was and skips
            ' Formulas.
            If .Thickness.Text = "." Then
                Exit Sub
            End If

            If .Thickness.Text = "" Then
                Exit Sub
            End If

            If Val(.Thickness.Text) = 0 Then
                Exit Sub
            End If
            ' Thickness1 only ever receives a text that passed the filter and has a positive
            ' value.
            .Thickness1.Text = .Thickness.Text
        End With
        Formulas()
    End Sub

    ''' <summary>
    ''' Parses the "orifice/nozzle" text, converts it to inches in metric mode, flags pairs outside
    ''' the allowed range, and derives the Abrasive value. This runs both on selection and when
    ''' focus leaves the combo.
    ''' </summary>
    Private Sub ONComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ONComboBox.SelectedIndexChanged, ONComboBox.Leave

        Dim MaxLength As Integer
        Dim count As Integer
        Dim ID As Decimal
        Dim Divider As Integer
        Dim Orifice As Decimal
        Dim Nozzle As Decimal

        With Me
            MaxLength = Len(.ONComboBox.Text)

            ' Any text shorter than 3 characters is replaced by a default pair, so the parsing
            ' below always finds a slash. This write also raises ONComboBox_TextChanged.
            If MaxLength < 3 Then
                .ONComboBox.Text = "0.00001/0.00003"
            End If

            MaxLength = Len(.ONComboBox.Text)
            Divider = 1

            ' Divider ends on the last slash. If there is none it stays 1, Left(text, 0) is empty
            ' and the orifice reads as 0.
            For count = 1 To MaxLength

                If Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(.ONComboBox.Text, count), 1) = "/" Then
                    Divider = count
                End If

            Next count

            ' Example: "0.010/0.030" has its slash at 6, so Orifice = Val("0.010") = 0.01 and
            ' Nozzle = Val("0.030") = 0.03.
            Orifice = Val(Microsoft.VisualBasic.Left(.ONComboBox.Text, Divider - 1))


            Nozzle = Val(Microsoft.VisualBasic.Right(.ONComboBox.Text, MaxLength - Divider) * 1)


            ' Metric entries are in millimetres; dividing by 25.4 gives inches, so every check and
            ' table lookup below works in inches.
            If .Metric.Checked = True Then
                Nozzle = Nozzle / 25.4
                Orifice = Orifice / 25.4
            End If

            'Valid Orifice size check

            If Orifice < 0.004 Then
                ' An orifice below 0.004 in, an orifice above 0.03 in, or a nozzle under 1.5 times
                ' the orifice each show the invalid marker.
                InvalidONCombo.Visible = True
            End If

            If Orifice > 0.03 Then
                InvalidONCombo.Visible = True
            End If

            If Nozzle < 1.5 * Orifice Then
                InvalidONCombo.Visible = True
            End If

            ' The marker is cleared only when all three conditions hold together.
            If Orifice >= 0.004 And Nozzle >= 1.5 * Orifice And Orifice <= 0.03 Then
                InvalidONCombo.Visible = False
            End If


            ' The boxes receive the converted inch values even in metric mode, and
            ' Abrasive_TextChanged reads Nozzle.Text from here.
            .Orifice.Text = Orifice
            .Nozzle.Text = Nozzle

            ' A zero on either side leaves ID at its default of 0.
            If Orifice = 0 Or Nozzle = 0 Then
                InvalidONCombo.Visible = True

            ElseIf Orifice = 0.009 And Nozzle = 0.03 Then
                ' Exact pairs take a fixed value from this table. Because the match uses the
                ' converted inch values, a metric entry matches only if it converts to exactly
                ' these numbers.
                ID = 0.6
            ElseIf Orifice = 0.01 And Nozzle = 0.03 Then
                ID = 0.7
            ElseIf Orifice = 0.013 And Nozzle = 0.03 Then
                ID = 0.8
            ElseIf Orifice = 0.013 And Nozzle = 0.04 Then
                ID = 1
            ElseIf Orifice = 0.014 And Nozzle = 0.03 Then
                ID = 1
            ElseIf Orifice = 0.014 And Nozzle = 0.04 Then
                ID = 1.25
            ElseIf Orifice = 0.015 And Nozzle = 0.04 Then
                ID = 1.35
            ElseIf Orifice = 0.015 And Nozzle = 0.045 Then
                ID = 1.45

            Else

                ' Any other pair uses a power fit, e.g. orifice 0.012 gives 0.012^1.71 × 1972.5 −
                ' 0.01 ≈ 1.01 before rounding.
                ID = (Orifice ^ 1.71) * 1972.5 - 0.01

            End If


            ' In metric mode ID is scaled by 0.45359237 before it goes to RoundtoNearest05.
            If .Metric.Checked = True Then
                ID = RoundtoNearest05(ID * 0.45359237)
            Else
                ID = RoundtoNearest05(ID)
            End If


            ' Writing Abrasive raises Abrasive_TextChanged, which range-checks the new value
            ' against the nozzle just stored.
            .Abrasive.Text = ID
        End With
        Formulas()

    End Sub

    ''' <summary>
    ''' Keeps the combo text in the form "digits[.digits]/digits[.digits]": one slash at most and
    ''' one dot on each side of it. Each rejection cuts the final character, which re-raises this
    ''' handler.
    ''' </summary>
    Private Sub ONComboBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ONComboBox.TextChanged

        Dim MaxLength As Decimal
        Dim count As Integer
        Dim DividerCount As Integer
        Dim DotCount As Integer
        Dim SlashPosition As Integer


        With Me

            MaxLength = Len(.ONComboBox.Text)

            DividerCount = 0
            SlashPosition = 0
            DotCount = 0

            For count = 1 To MaxLength

                If InStr(1, "0123456789./", Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(.ONComboBox.Text, count), 1)) < 1 Then

                    .ONComboBox.Text = Microsoft.VisualBasic.Left(.ONComboBox.Text, MaxLength - 1)

                    Exit Sub

                End If

                ' SlashPosition records where the slash is, so the second pass can count only the
                ' dots after it.
                If Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(.ONComboBox.Text, count), 1) = "/" Then
                    DividerCount = DividerCount + 1
                    SlashPosition = count
                End If

                If DividerCount > 1 Then
                    .ONComboBox.Text = Microsoft.VisualBasic.Left(.ONComboBox.Text, MaxLength - 1)
                    Exit Sub

                End If

                If Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(.ONComboBox.Text, count), 1) = "." Then
                    DotCount = DotCount + 1
                End If

                If DotCount > 2 Then
                    .ONComboBox.Text = Microsoft.VisualBasic.Left(.ONComboBox.Text, MaxLength - 1)
                    Exit Sub

                End If

                ' This is tested at every position, so a second dot before any slash is rejected
                ' at once, while "0.01/0.03" with two dots passes.
                If DotCount > 1 And DividerCount = 0 Then
                    .ONComboBox.Text = Microsoft.VisualBasic.Left(.ONComboBox.Text, MaxLength - 1)
                    Exit Sub

                End If

            Next count

            ' Without a slash there is no nozzle part to check.
            If DividerCount = 0 Then
                Exit Sub
            End If

            DotCount = 0

            ' Dots are counted again from just after the slash; a second dot in the nozzle part is
            ' cut.
            For count = SlashPosition + 1 To MaxLength
                If Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(.ONComboBox.Text, count), 1) = "." Then
                    DotCount = DotCount + 1
                End If

                If DotCount > 1 Then
                    .ONComboBox.Text = Microsoft.VisualBasic.Left(.ONComboBox.Text, MaxLength - 1)
                    Exit Sub
                End If
            Next count

        End With
    End Sub

    ''' <summary>
    ''' Applies the same digit-and-one-dot filter to the pressure. The pump test runs only once the
    ''' text has passed.
    ''' </summary>
    Private Sub Pressure_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pressure.TextChanged

        Dim Maxlength As Integer
        Dim Count As Integer
        Dim DotCount As Integer = 0

        With Me
            MaxLength = Len(.Pressure.Text)

            For Count = 1 To MaxLength

                If InStr(1, "0123456789.", Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(.Pressure.Text, Count), 1)) < 1 Then

                    .Pressure.Text = Microsoft.VisualBasic.Left(.Pressure.Text, MaxLength - 1)

                    Exit Sub

                ElseIf Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(.Pressure.Text, Count), 1) = "." Then
                    DotCount = DotCount + 1
                End If

                If DotCount > 1 Then
                    .Pressure.Text = Microsoft.VisualBasic.Left(.Pressure.Text, MaxLength - 1)
                    Exit Sub

                End If

            Next Count
            ' A pressure change can trip the over-pressure limit in PumpOverCapacityTest.
            PumpOverCapacityTest()
        End With

    End Sub

    ''' <summary>
    ''' Filters the abrasive text, then shows AF_OB with the allowed range when the value lies
    ''' outside a band worked out from the nozzle size in Nozzle.Text.
    ''' </summary>
    Private Sub Abrasive_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Abrasive.TextChanged

        Dim Maxlength As Integer
        Dim Count As Integer
        Dim DotCount As Integer = 0

        With Me
            MaxLength = Len(.Abrasive.Text)

            For Count = 1 To MaxLength

                If InStr(1, "0123456789.", Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(.Abrasive.Text, Count), 1)) < 1 Then

                    .Abrasive.Text = Microsoft.VisualBasic.Left(.Abrasive.Text, MaxLength - 1)

                    Exit Sub


                ElseIf Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(.Abrasive.Text, Count), 1) = "." Then
                    DotCount = DotCount + 1
                End If

                If DotCount > 1 Then

                    .Abrasive.Text = Microsoft.VisualBasic.Left(.Abrasive.Text, MaxLength - 1)
                    Exit Sub

                End If
            Next Count
        End With

        With Me
            Dim AbrasiveEntered As Decimal
            ' An empty box or a lone dot counts as 0, so it lands below the range.
            If .Abrasive.Text = "" Or .Abrasive.Text = "." Then
                AbrasiveEntered = 0
            Else
                AbrasiveEntered = Val(.Abrasive.Text)
            End If

            Dim LowerBoundID As Decimal
            Dim UpperBoundID As Decimal


            If .English.Checked = True Then
                Dim StreamsPerSQIN As Decimal
                ' Example: nozzle 0.03 gives 0.03² × 700 = 0.63, so before Roundto2Dec the band is
                ' 0.325 to 1.25.
                StreamsPerSQIN = Val(Nozzle.Text) ^ 2 * 700

                ' With a floor of 0.01 on the English side, the upper bound can never fall below
                ' the lower one.
                If StreamsPerSQIN < 0.01 Then StreamsPerSQIN = 0.01

                LowerBoundID = Roundto2Dec(0.5 * StreamsPerSQIN + 0.01)
                UpperBoundID = Roundto2Dec((2 * StreamsPerSQIN) - 0.01)

                If ((AbrasiveEntered >= LowerBoundID)) And (AbrasiveEntered <= (UpperBoundID)) Then

                    AF_OB.Visible = False

                Else : If AbrasiveEntered < LowerBoundID Then

                        Dim AF_RANGE As String
                        ' Left(…, 4) turns each bound into text and keeps its first 4 characters,
                        ' e.g. "1.25".
                        AF_RANGE = "AF RANGE = " & Microsoft.VisualBasic.Left(LowerBoundID, 4) & " TO " & Microsoft.VisualBasic.Left(UpperBoundID, 4)

                        AF_OB.Text = AF_RANGE
                        AF_OB.Visible = True

                    End If


                    ' Whatever this block sets, the statement after it leaves AF_OB visible for
                    ' every out-of-range value.
                    If AbrasiveEntered > (UpperBoundID) Then
                        Dim AF_RANGE As String
                        AF_RANGE = "AF RANGE = " & Microsoft.VisualBasic.Left(LowerBoundID, 4) & " TO " & Microsoft.VisualBasic.Left(UpperBoundID, 4)
                        AF_OB.Text = AF_RANGE
                        AF_OB.Visible = True
                        AF_OB.Visible = False

                    End If
                    AF_OB.Visible = True
                End If
            Else

                Dim StreamsPerSQIN As Decimal
                ' The metric band uses the same formula scaled by 0.45359237, with no floor.
                StreamsPerSQIN = Val(Nozzle.Text) ^ 2 * 700 * 0.45359237

                LowerBoundID = Roundto2Dec(0.5 * StreamsPerSQIN + 0.01)
                UpperBoundID = Roundto2Dec((2 * StreamsPerSQIN) - 0.01)

                ' When 1.5 × StreamsPerSQIN is below 0.02 the bounds would cross, so a fixed
                ' 0.05–0.15 band is used instead.
                If UpperBoundID < LowerBoundID Then
                    UpperBoundID = 0.15
                    LowerBoundID = 0.05
                End If

                If AbrasiveEntered >= LowerBoundID And AbrasiveEntered <= UpperBoundID Then

                    AF_OB.Visible = False

                Else : If AbrasiveEntered < LowerBoundID Then

                        Dim AF_RANGE As String
                        AF_RANGE = "AF RANGE = " & Microsoft.VisualBasic.Left(LowerBoundID, 4) & " TO " & Microsoft.VisualBasic.Left(UpperBoundID, 4)
                        AF_OB.Text = AF_RANGE

                    End If

                    ' The below-range branch sets only the text. The final statement of this Else
                    ' shows AF_OB in both cases.
                    If AbrasiveEntered > UpperBoundID Then

                        Dim AF_RANGE As String
                        AF_RANGE = "AF RANGE = " & Microsoft.VisualBasic.Left(LowerBoundID, 4) & " TO " & Microsoft.VisualBasic.Left(UpperBoundID, 4)
                        AF_OB.Text = AF_RANGE
                        AF_OB.Visible = True


                    End If
                    AF_OB.Visible = True
                End If

            End If
        End With


    End Sub

    ''' <summary>
    ''' When a list item is picked, an empty text or any text with a non-digit becomes "1". Writing
    ''' the text also raises OrificeNumberComboBox_TextChanged.
    ''' </summary>
    Private Sub OrificeNumberComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrificeNumberComboBox.SelectedIndexChanged


        Dim Maxlength As Integer
        Dim Count As Integer

        With Me
            If .OrificeNumberComboBox.Text = "" Then
                .OrificeNumberComboBox.Text = 1
            End If

            MaxLength = Len(.OrificeNumberComboBox.Text)
            For Count = 1 To MaxLength

                ' The loop keeps running to the old length after the text is reset to "1"; Left on
                ' the shorter text just returns it whole.
                If InStr(1, "0123456789", Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(.OrificeNumberComboBox.Text, Count), 1)) < 1 Then

                    .OrificeNumberComboBox.Text = 1

                End If

            Next Count

        End With

    End Sub

    ''' <summary>
    ''' Forces the orifice count to a whole number from 0 to 6, then recalculates and copies the
    ''' count to OrificeNumber1.
    ''' </summary>
    Private Sub OrificeNumberComboBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrificeNumberComboBox.TextChanged


        Dim Maxlength As Integer
        Dim Count As Integer

        With Me
            If .OrificeNumberComboBox.Text = "" Then
                .OrificeNumberComboBox.Text = 1
            End If

            MaxLength = Len(.OrificeNumberComboBox.Text)
            For Count = 1 To MaxLength

                If InStr(1, "0123456789", Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(.OrificeNumberComboBox.Text, Count), 1)) < 1 Then

                    .OrificeNumberComboBox.Text = 1

                End If

            Next Count

            ' Counts above 6 are clamped. Writing "6" re-enters this handler, which runs Formulas
            ' and the copy before the outer call finishes.
            If Val(.OrificeNumberComboBox.Text) > 6 Then
                .OrificeNumberComboBox.Text = 6

            End If
            ' Formulas runs before OrificeNumber1 is updated on this pass.
            Formulas()
            .OrificeNumber1.Text = .OrificeNumberComboBox.Text
        End With
    End Sub


    ''' <summary>
    ''' Any change in water flow re-runs the pump capacity check.
    ''' </summary>
    Private Sub CuttingWaterGPM_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CuttingWaterGPM.TextChanged

        PumpOverCapacityTest()

    End Sub

    ''' <summary>
    ''' Sets WARNING when the water flow is over the limit for the selected pump size, or else when
    ''' the pressure is over its unit's limit.
    ''' </summary>
    Private Sub PumpOverCapacityTest()
        Dim Pumpover As Boolean
        With Me

            Pumpover = False

            If .English.Checked = True Then


                ' Pump sizes are matched as exact strings. An HP text not listed leaves Pumpover
                ' False, so only the pressure test can set it.
                If .CurrentHP.Text = "30" Then
                    If Val(.CuttingWaterGPM.Text) > 0.7 Then
                        Pumpover = True
                    Else
                        Pumpover = False
                    End If
                ElseIf .CurrentHP.Text = "50" Then
                    If Val(.CuttingWaterGPM.Text) > 1.1 Then
                        Pumpover = True
                    Else
                        Pumpover = False
                    End If
                ElseIf .CurrentHP.Text = "75" Then
                    If Val(.CuttingWaterGPM.Text) > 1.6 Then
                        Pumpover = True
                    Else
                        Pumpover = False
                    End If
                ElseIf .CurrentHP.Text = "100" Then
                    If Val(.CuttingWaterGPM.Text) > 2.2 Then
                        Pumpover = True
                    Else
                        Pumpover = False
                    End If
                ElseIf .CurrentHP.Text = "150" Then
                    If Val(.CuttingWaterGPM.Text) > 3.2 Then
                        Pumpover = True
                    Else
                        Pumpover = False
                    End If
                End If

            ' Metric has its own size strings and flow limits.
            ElseIf .Metric.Checked = True Then
                If .CurrentHP.Text = "22.4" Then
                    If Val(.CuttingWaterGPM.Text) > 2.65 Then
                        Pumpover = True
                    Else
                        Pumpover = False
                    End If
                ElseIf .CurrentHP.Text = "37.3" Then
                    If Val(.CuttingWaterGPM.Text) > 4.17 Then
                        Pumpover = True
                    Else
                        Pumpover = False
                    End If
                ElseIf .CurrentHP.Text = "55.9" Then
                    If Val(.CuttingWaterGPM.Text) > 6.06 Then
                        Pumpover = True
                    Else
                        Pumpover = False
                    End If
                ElseIf .CurrentHP.Text = "74.6" Then
                    If Val(.CuttingWaterGPM.Text) > 8.32 Then
                        Pumpover = True
                    Else
                        Pumpover = False
                    End If
                ElseIf .CurrentHP.Text = "111.9" Then
                    If Val(.CuttingWaterGPM.Text) > 12.11 Then
                        Pumpover = True
                    Else
                        Pumpover = False
                    End If
                End If
            End If

            If Pumpover = False Then

                ' The pressure test runs only for texts longer than 3 characters. Any 3-character
                ' value is below both limits, 4136 metric and 60000 English.
                If Len(.Pressure.Text) > 3 Then
                    If .Metric.Checked = True Then
                        If Val(Pressure.Text) > 4136 Then
                            Pumpover = True
                        Else
                            Pumpover = False
                        End If


                    End If
                    If .English.Checked = True Then
                        If Val(Pressure.Text) > 60000 Then
                            Pumpover = True
                        Else
                            Pumpover = False
                        End If


                    End If
                End If
            End If

            ' WARNING stays visible while either limit is exceeded and hides otherwise.
            .WARNING.Visible = Pumpover


        End With
    End Sub

    ''' <summary>
    ''' Copies the nozzle power text into the status-strip label whenever it changes.
    ''' </summary>
    Private Sub NozzlePower_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NozzlePower.TextChanged

        With Me
            .NozzlePowerStatus1.Text = .NozzlePower.Text
        End With


    End Sub
    ''' <summary>
    ''' Nudges the water-flow text up by 1 and back down, so its TextChanged fires and
    ''' PumpOverCapacityTest re-runs against the new HP.
    ''' </summary>
    Private Sub CurrentHP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrentHP.TextChanged

        ' With the text being numeric, + and − convert it to a number, so the box ends with the
        ' same value, possibly reformatted.
        CuttingWaterGPM.Text = CuttingWaterGPM.Text + 1
        CuttingWaterGPM.Text = CuttingWaterGPM.Text - 1

    End Sub
    ''' <summary>
    ''' Selects the Poor rating: its panel is shaded and bordered, the other four are cleared, and
    ''' exactly one of the five checks is set. The other rating handlers differ only in which panel
    ''' and check they pick.
    ''' </summary>
    Private Sub Poor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Poor.Click
        Formulas()
        Dim Dark As Color
        Dim Light As Color
        ' WhiteSmoke marks the chosen panel and White marks the rest.
        Dark = System.Drawing.Color.WhiteSmoke
        Light = System.Drawing.Color.White

        With Me
            'Set PannelColor

            .PoorPanel.BackColor = Dark
            .FairPanel.BackColor = Light
            .AveragePanel.BackColor = Light
            .GoodPanel.BackColor = Light
            .ExcellentPanel.BackColor = Light

            'Set PannelBorderstyle

            .PoorPanel.BorderStyle = BorderStyle.FixedSingle
            .FairPanel.BorderStyle = BorderStyle.None
            .AveragePanel.BorderStyle = BorderStyle.None
            .GoodPanel.BorderStyle = BorderStyle.None
            .ExcellentPanel.BorderStyle = BorderStyle.None


            .Poor.Checked = True
            .Fair.Checked = False
            .Average.Checked = False
            .Good.Checked = False
            .Excellent.Checked = False
        End With
        ' Formulas runs again after the checks change, so the result reflects the new rating.
        Formulas()
    End Sub

    ''' <summary>
    ''' Same pattern as Poor_Click, with Fair as the single selected rating.
    ''' </summary>
    Private Sub Fair_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fair.Click
        Formulas()
        Dim Dark As Color
        Dim Light As Color
        Dark = System.Drawing.Color.WhiteSmoke
        Light = System.Drawing.Color.White


        With Me
            'Set PannelColor

            .PoorPanel.BackColor = Light
            .FairPanel.BackColor = Dark
            .AveragePanel.BackColor = Light
            .GoodPanel.BackColor = Light
            .ExcellentPanel.BackColor = Light

            ''Set PannelBorderstyle

            .PoorPanel.BorderStyle = BorderStyle.None
            .FairPanel.BorderStyle = BorderStyle.FixedSingle
            .AveragePanel.BorderStyle = BorderStyle.None
            .GoodPanel.BorderStyle = BorderStyle.None
            .ExcellentPanel.BorderStyle = BorderStyle.None


            .Poor.Checked = False
            .Fair.Checked = True
            .Average.Checked = False
            .Good.Checked = False
            .Excellent.Checked = False
        End With
        Formulas()
    End Sub

    ''' <summary>
    ''' Same pattern as Poor_Click, with Average as the single selected rating.
    ''' </summary>
    Private Sub Average_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Average.Click
        Formulas()
        Dim Dark As Color
        Dim Light As Color
        Dark = System.Drawing.Color.WhiteSmoke
        Light = System.Drawing.Color.White

        With Me
            'Set PannelColor

            .PoorPanel.BackColor = Light
            .FairPanel.BackColor = Light
            .AveragePanel.BackColor = Dark
            .GoodPanel.BackColor = Light
            .ExcellentPanel.BackColor = Light

            'Set PannelBorderstyle

            .PoorPanel.BorderStyle = BorderStyle.None
            .FairPanel.BorderStyle = BorderStyle.None
            .AveragePanel.BorderStyle = BorderStyle.FixedSingle
            .GoodPanel.BorderStyle = BorderStyle.None
            .ExcellentPanel.BorderStyle = BorderStyle.None


            .Poor.Checked = False
            .Fair.Checked = False
            .Average.Checked = True
            .Good.Checked = False
            .Excellent.Checked = False
        End With
        Formulas()

    End Sub

    ''' <summary>
    ''' Same pattern as Poor_Click, with Good as the single selected rating.
    ''' </summary>
    Private Sub Good_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Good.Click
        Formulas()
        Dim Dark As Color
        Dim Light As Color
        Dark = System.Drawing.Color.WhiteSmoke
        Light = System.Drawing.Color.White

        With Me
            ' Set PannelColor

            .PoorPanel.BackColor = Light
            .FairPanel.BackColor = Light
            .AveragePanel.BackColor = Light
            .GoodPanel.BackColor = Dark
            .ExcellentPanel.BackColor = Light

            'Set PannelBorderstyle

            .PoorPanel.BorderStyle = BorderStyle.None
            .FairPanel.BorderStyle = BorderStyle.None
            .AveragePanel.BorderStyle = BorderStyle.None
            .GoodPanel.BorderStyle = BorderStyle.FixedSingle
            .ExcellentPanel.BorderStyle = BorderStyle.None


            .Poor.Checked = False
            .Fair.Checked = False
            .Average.Checked = False
            .Good.Checked = True
            .Excellent.Checked = False
        End With
        Formulas()

    End Sub

    ''' <summary>
    ''' Same pattern as Poor_Click, with Excellent as the single selected rating.
    ''' </summary>
    Private Sub Excellent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Excellent.Click
        Formulas()
        Dim Dark As Color
        Dim Light As Color
        Dark = System.Drawing.Color.WhiteSmoke
        Light = System.Drawing.Color.White

        With Me
            'Set PannelColor

            .PoorPanel.BackColor = Light
            .FairPanel.BackColor = Light
            .AveragePanel.BackColor = Light
            .GoodPanel.BackColor = Light
            .ExcellentPanel.BackColor = Dark

            'Set PannelBorderstyle

            .PoorPanel.BorderStyle = BorderStyle.None
            .FairPanel.BorderStyle = BorderStyle.None
            .AveragePanel.BorderStyle = BorderStyle.None
            .GoodPanel.BorderStyle = BorderStyle.None
            .ExcellentPanel.BorderStyle = BorderStyle.FixedSingle

            .Poor.Checked = False
            .Fair.Checked = False
            .Average.Checked = False
            .Good.Checked = False
            .Excellent.Checked = True
        End With
        Formulas()

    End Sub


End Class
