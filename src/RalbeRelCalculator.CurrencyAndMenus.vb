' Handles the calculator form's currency, unit, font, notes and picture events and its menu
' commands. When the currency changes, every cost field on the Costs form is rescaled by a ratio
' of two conversion rates. Those rates are held as "1:x" text in PrevCnvRt and CurrentCnvRt. The
' active unit system is then reapplied and Formulas recomputes the results. Most menu items only
' set the matching form control, and that control's CheckedChanged handler does the real work,
' which keeps the menu, status bar and controls in step. The remaining handlers resize the form
' around the notes pad, show a zoomed quality picture while a picture box is pressed, and type a
' text report into Notepad with SendKeys.
Imports System.Math
Partial Public Class RalbeRelCalculator
    Inherits System.Windows.Forms.Form
#Region "Currency, Units, Font, Notes and Pictures"

    ''' <summary>
    ''' Fires on both checking and unchecking, but only the checked case does anything. Costs are
    ''' held in whatever currency PrevCnvRt describes, so multiplying them by 1 divided by that rate
    ''' returns them to dollars. Example: PrevCnvRt "1:0.5" gives OldConvRt 0.5 and RelativeConvRt
    ''' 2, so a PumpRP of 10 becomes 20.
    ''' </summary>
    Private Sub USDollar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USDollar.CheckedChanged
        'All the following happens if the user wants to use US Dollars as the Common Standard
        If USDollar.Checked = True Then
            USDollarsToolStripMenuItem.Checked = True                  ' Check US Dollar menu item
            OtherToolStripMenuItem.Checked = False                     ' Uncheck 'Other' menu item
            CurrencyStatus.Text = "US Dollar"                          ' change text on status bar
            Dim OldConvRt, NewConvRt, RelativeConvRt As Decimal
            ' Rates are stored as "1:x", so dropping the first two characters leaves x; "1:1.25"
            ' yields 1.25.
            OldConvRt = Strings.Right(PrevCnvRt.Text, Strings.Len(PrevCnvRt.Text) - 2) ' Get number for old dollar conv
            OldConvRt = Val(OldConvRt)
            NewConvRt = 1                                               ' Get number for new doolar conv
            RelativeConvRt = NewConvRt / OldConvRt                      ' Get Relative conversion
            ' this formula converts old currency to dollars and then dollars to the newly selected currency
            With Costs
                .PumpRP.Text = Roundto2Dec(Val(.PumpRP.Text) * RelativeConvRt)      ' convert costs
                .HeadRP.Text = Roundto2Dec(Val(.HeadRP.Text) * RelativeConvRt)
                .LandO.Text = Roundto2Dec(Val(.LandO.Text) * RelativeConvRt)
                .Energy.Text = Roundto2Dec(Val(.Energy.Text) * RelativeConvRt)
                ' Water cost is rounded to four places with Math.Round, not passed to Roundto2Dec
                ' like the other costs.
                .WaterCost.Text = Round(Val(.WaterCost.Text) * RelativeConvRt, 4) '(Do not round water)
                .Abrasive.Text = Roundto2Dec(Val(.Abrasive.Text) * RelativeConvRt)
                .PumpRP1.Text = .PumpRP.Text                                        ' Make sure both sets of variables have
                .HeadRP1.Text = .HeadRP.Text                                        ' the same value
                .LandO1.Text = .LandO.Text
                .Energy1.Text = .Energy.Text
                .WaterCost1.Text = .WaterCost.Text
                .Abrasive1.Text = .Abrasive.Text
            End With
            With Me
                ' Resetting both rates to "1:1" records that the costs are now in dollars, so the
                ' next currency change divides by 1.
                .PrevCnvRt.Text = "1:1"                                     ' Make current conversion rate old rate (1:1)
                .CurrentCnvRt.Text = "1:1"
                ' Unit reformatting and Formulas run only after the costs are converted, so the
                ' results are computed from values in the new currency.
                If .English.Checked = True Then                             ' Reformat for English Units
                    Call ChangeToEnglish()
                End If
                If .Metric.Checked = True Then                              ' Reformat for Metric Units
                    Call ChangeToMetric()
                End If
            End With
            Call Formulas()                                                 ' Perform Calculations
        End If
    End Sub
    ''' <summary>
    ''' Runs two conversions in sequence. The first goes from the previous rate to whatever
    ''' CurrentCnvRt held, and the second goes from there to the rate in OCCnvRt. After each step
    ''' PrevCnvRt is set to the rate just applied, so it names the currency the costs are in when
    ''' each Formulas call runs.
    ''' </summary>
    Private Sub OtherCurrency_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherCurrency.CheckedChanged
        If OtherCurrency.Checked = True Then
            USDollarsToolStripMenuItem.Checked = False                     ' Uncheck US Dollar menu item
            OtherToolStripMenuItem.Checked = True                          ' Check 'Other' menu item
            CurrencyStatus.Text = OtherCurrency.Text                   ' change text on status bar
            Dim OldConvRt, NewConvRt, RelativeConvRt As Decimal
            With Me
                ' Example: PrevCnvRt "1:1" and CurrentCnvRt "1:0.8" give a RelativeConvRt of 0.8,
                ' so a labour cost of 50 becomes 40.
                OldConvRt = Strings.Right(.PrevCnvRt.Text, Strings.Len(.PrevCnvRt.Text) - 2) ' Get Old number for conversion rate
                OldConvRt = Val(OldConvRt)
                NewConvRt = Strings.Right(.CurrentCnvRt.Text, Strings.Len(.CurrentCnvRt.Text) - 2) ' Get new number for conversion rate
                NewConvRt = Val(NewConvRt)
                RelativeConvRt = NewConvRt / OldConvRt ' Get Relative Conversion Rate
            End With
            With Costs
                .PumpRP.Text = Roundto2Dec(Val(.PumpRP.Text) * RelativeConvRt)      ' convert costs
                .HeadRP.Text = Roundto2Dec(Val(.HeadRP.Text) * RelativeConvRt)
                .LandO.Text = Roundto2Dec(Val(.LandO.Text) * RelativeConvRt)
                .Energy.Text = Roundto2Dec(Val(.Energy.Text) * RelativeConvRt)
                .WaterCost.Text = Round(Val(.WaterCost.Text) * RelativeConvRt, 4) '(Do not round water)
                .Abrasive.Text = Roundto2Dec(Val(.Abrasive.Text) * RelativeConvRt)
                .PumpRP1.Text = .PumpRP.Text                                        ' Make sure both sets of variables have
                .HeadRP1.Text = .HeadRP.Text                                        ' the same value
                .LandO1.Text = .LandO.Text
                .Energy1.Text = .Energy.Text
                .WaterCost1.Text = .WaterCost.Text
                .Abrasive1.Text = .Abrasive.Text
            End With
            With AddChangeCurrency
                .ConvRate.Text = ""
                .CurrName.Text = ""
            End With
            ' Move current conversion rates to previous conversion rate to get rid of the previous relative conversion rate
            With Me
                .PrevCnvRt.Text = .CurrentCnvRt.Text
                If .English.Checked = True Then
                    Call ChangeToEnglish()
                End If
                If .Metric.Checked = True Then
                    Call ChangeToMetric()
                End If
            End With
            Call Formulas()  ' Recalculate so conversion rates are current relative to the dollar
            With Me
                ' Assigning CurrentCnvRt.Text raises CurrentCnvRt_TextChanged when the text
                ' actually changes. With OtherCurrency checked, that handler converts the costs
                ' and copies the new rate into PrevCnvRt before the lines below read PrevCnvRt.
                .CurrentCnvRt.Text = .OCCnvRt.Text ' set current conversion rate so that relative conversion rates make sense
                OldConvRt = Strings.Right(.PrevCnvRt.Text, Strings.Len(.PrevCnvRt.Text) - 2) ' Get Old number for conversion rate
                OldConvRt = Val(OldConvRt)
                NewConvRt = Strings.Right(.CurrentCnvRt.Text, Strings.Len(.CurrentCnvRt.Text) - 2) ' Get new number for conversion rate
                NewConvRt = Val(NewConvRt)
                RelativeConvRt = NewConvRt / OldConvRt ' Get Relative Conversion Rate
            End With
            With Costs
                ' Unlike Val above, CDbl parses with the current culture and throws
                ' InvalidCastException when a field does not hold a number, so an empty or
                ' non-numeric cost stops the handler at this point.
                .PumpRP.Text = Roundto2Dec(CDbl(.PumpRP.Text) * RelativeConvRt)      ' convert costs
                .HeadRP.Text = Roundto2Dec(CDbl(.HeadRP.Text) * RelativeConvRt)
                .LandO.Text = Roundto2Dec(CDbl(.LandO.Text) * RelativeConvRt)
                .Energy.Text = Roundto2Dec(CDbl(.Energy.Text) * RelativeConvRt)
                .WaterCost.Text = Round(CDbl(.WaterCost.Text) * RelativeConvRt, 4) '(Do not round water)
                .Abrasive.Text = Roundto2Dec(CDbl(.Abrasive.Text) * RelativeConvRt)
            End With
            'Move current conversion rate to previous conversion rate in order to keep calculations accurate
            With Me
                ' Units are reapplied here with Else, so English formatting runs whenever Metric
                ' is not checked; the earlier steps used two independent Ifs instead.
                .PrevCnvRt.Text = .CurrentCnvRt.Text
                If .Metric.Checked = True Then
                    Call ChangeToMetric()
                Else
                    Call ChangeToEnglish()
                End If
            End With
            'Change conversion rate and perform calculations
            Call Formulas()
        End If
    End Sub
    ''' <summary>
    ''' Keeps the menu check marks and the status bar in step with the English control, then
    ''' reformats the unit-dependent fields.
    ''' </summary>
    Private Sub English_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles English.CheckedChanged
        If English.Checked = True Then
            EnglishToolStripMenuItem.Checked = True
            MetricToolStripMenuItem.Checked = False
            MeasureStatus.Text = "English"
            Call ChangeToEnglish()
        End If
    End Sub
    Private Sub Metric_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Metric.CheckedChanged
        If Metric.Checked = True Then
            EnglishToolStripMenuItem.Checked = False
            MetricToolStripMenuItem.Checked = True
            MeasureStatus.Text = "Metric"
            Call ChangeToMetric()
        End If
    End Sub
    ''' <summary>
    ''' Copies the other currency's name to the status bar every time its text changes.
    ''' </summary>
    Private Sub OtherCurrency_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherCurrency.TextChanged
        CurrencyStatus.Text = OtherCurrency.Text
    End Sub
    ''' <summary>
    ''' Reacts to any change of the current rate while Other is selected, and repeats the first
    ''' conversion step of OtherCurrency_CheckedChanged. Costs move from the PrevCnvRt currency to
    ''' the new rate, PrevCnvRt catches up, units are reapplied and Formulas recomputes. When
    ''' OtherCurrency is unchecked, the text change is ignored.
    ''' </summary>
    Private Sub CurrentCnvRt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentCnvRt.TextChanged
        If OtherCurrency.Checked = True Then
            Dim OldConvRt, NewConvRt, RelativeConvRt As Decimal
            'Perform Calculations the same as when the OtherCurrency.Checked event is called
            With Me
                OldConvRt = Strings.Right(.PrevCnvRt.Text, Strings.Len(.PrevCnvRt.Text) - 2) ' Get Old number for conversion rate
                OldConvRt = Val(OldConvRt)
                NewConvRt = Strings.Right(.CurrentCnvRt.Text, Strings.Len(.CurrentCnvRt.Text) - 2) ' Get new number for conversion rate
                NewConvRt = Val(NewConvRt)
                RelativeConvRt = NewConvRt / OldConvRt ' Get Relative Conversion Rate
            End With
            With Costs
                .PumpRP.Text = Roundto2Dec(Val(.PumpRP.Text) * RelativeConvRt)      ' convert costs
                .HeadRP.Text = Roundto2Dec(Val(.HeadRP.Text) * RelativeConvRt)
                .LandO.Text = Roundto2Dec(Val(.LandO.Text) * RelativeConvRt)
                .Energy.Text = Roundto2Dec(Val(.Energy.Text) * RelativeConvRt)
                .WaterCost.Text = Round(Val(.WaterCost.Text) * RelativeConvRt, 4) '(Do not round water)
                .Abrasive.Text = Roundto2Dec(Val(.Abrasive.Text) * RelativeConvRt)
            End With
            With AddChangeCurrency
                .ConvRate.Text = ""
                .CurrName.Text = ""
            End With
            With Me
                .PrevCnvRt.Text = .CurrentCnvRt.Text
                If .English.Checked = True Then
                    Call ChangeToEnglish()
                End If
                If .Metric.Checked = True Then
                    Call ChangeToMetric()
                End If
            End With
            Call Formulas()
        End If
    End Sub
    ''' <summary>
    ''' The Apply button of FontDialog1 calls FontChange with 0, whereas the Font menu item passes
    ''' 1.
    ''' </summary>
    Private Sub FontDialog1_Apply(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontDialog1.Apply
        Call FontChange(0)
    End Sub

    ''' <summary>
    ''' Resizes the form so it ends 30 pixels right of and 85 pixels below its outer control: Panel6
    ''' when the notes are hidden, NotePad when they are shown. Example: Panel6 at Left 12 with
    ''' Width 600 gives a form Width of 642. The Notes menu check mark is set here, so it follows
    ''' the pad's visibility however that was changed.
    ''' </summary>
    Private Sub NotePad_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotePad.VisibleChanged
        Dim panelwidth, panelheight As Integer
        panelwidth = 30
        panelheight = 85
        If NotePad.Visible = False Then
            Me.Width = Panel6.Left + Panel6.Width + panelwidth
            Me.Height = Panel6.Top + Panel6.Height + panelheight
            NotesToolStripMenuItem.Checked = False
        Else
            Me.Width = NotePad.Left + NotePad.Width + panelwidth
            Me.Height = NotePad.Top + NotePad.Height + panelheight
            NotesToolStripMenuItem.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Places IQZoom over the pressed picture by adding the form's screen position to the offsets
    ''' of Panel3, the quality panel and the picture box. It then shows the enlarged quality image
    ''' while the button is held, and the matching MouseUp handler hides it.
    ''' </summary>
    Private Sub PictureBox2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        IQZoom.Left = Me.Left + Panel3.Left + PoorPanel.Left + PictureBox2.Left
        IQZoom.Top = Me.Top + Panel3.Top + PoorPanel.Top + PictureBox2.Top
        IQZoom.BackgroundImage = My.Resources.QUAL_1
        IQZoom.Show()
    End Sub
    ''' <summary>
    ''' Same pattern for each quality level; each picture box uses its own parent panel and its own
    ''' resource image.
    ''' </summary>
    Private Sub PictureBox3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        IQZoom.Left = Me.Left + Panel3.Left + FairPanel.Left + PictureBox3.Left
        IQZoom.Top = Me.Top + Panel3.Top + FairPanel.Top + PictureBox3.Top
        IQZoom.BackgroundImage = My.Resources.QUAL_2
        IQZoom.Show()
    End Sub
    Private Sub PictureBox4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown
        IQZoom.Left = Me.Left + Panel3.Left + AveragePanel.Left + PictureBox4.Left
        IQZoom.Top = Me.Top + Panel3.Top + AveragePanel.Top + PictureBox4.Top
        IQZoom.BackgroundImage = My.Resources.QUAL_3
        IQZoom.Show()
    End Sub
    Private Sub PictureBox5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown
        IQZoom.Left = Me.Left + Panel3.Left + GoodPanel.Left + PictureBox5.Left
        IQZoom.Top = Me.Top + Panel3.Top + GoodPanel.Top + PictureBox5.Top
        IQZoom.BackgroundImage = My.Resources.QUAL_4
        IQZoom.Show()
    End Sub
    Private Sub PictureBox6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseDown
        IQZoom.Left = Me.Left + Panel3.Left + ExcellentPanel.Left + PictureBox6.Left
        IQZoom.Top = Me.Top + Panel3.Top + ExcellentPanel.Top + PictureBox6.Top
        IQZoom.BackgroundImage = My.Resources.QUAL_5
        IQZoom.Show()
    End Sub
    ''' <summary>
    ''' Releasing the mouse on any quality picture hides the shared IQZoom form again.
    ''' </summary>
    Private Sub PictureBox2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        IQZoom.Hide()
    End Sub
    Private Sub PictureBox3_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        IQZoom.Hide()
    End Sub
    Private Sub PictureBox4_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseUp
        IQZoom.Hide()
    End Sub
    Private Sub PictureBox5_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseUp
        IQZoom.Hide()
    End Sub
    Private Sub PictureBox6_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseUp
        IQZoom.Hide()
    End Sub
#End Region
#Region "Tool Strip"
    Private Sub FontToolStrip() ' Change the font
        Call FontChange(1)
    End Sub
    ''' <summary>
    ''' Toggles between fully opaque and 80 percent; any opacity other than exactly 1 is set back to
    ''' 1.
    ''' </summary>
    Private Sub OpacityToolStrip() ' Change the form's opacity
        If Me.Opacity = 1 Then
            Me.Opacity = 0.8
        Else
            Me.Opacity = 1
        End If
    End Sub
    ''' <summary>
    ''' Starts the dialog on the current back colour. Cancel and Abort leave every colour unchanged.
    ''' Any other result copies the chosen colour to this form and to the AddChangeCurrency,
    ''' AddMaterial and Costs forms, so all four match.
    ''' </summary>
    Private Sub FormColorToolStrip() ' Changes the form's background color
        With ColorDialog1
            .Color = Me.BackColor
            Select Case .ShowDialog
                Case Windows.Forms.DialogResult.Cancel
                    Exit Select
                Case Windows.Forms.DialogResult.Abort
                    Exit Select
                Case Else
                    Me.BackColor = .Color   ' Change color
                    AddChangeCurrency.BackColor = .Color    ' Change other forms color
                    AddMaterial.BackColor = .Color  ' Change other forms color
                    Costs.BackColor = .Color    ' Change other forms color
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Only toggles visibility; NotePad_VisibleChanged then resizes the form and updates the menu
    ''' check mark.
    ''' </summary>
    Private Sub NotePadToolStrip() ' Choose wether or not to view the form's notebook
        If NotePad.Visible = False Then
            NotePad.Visible = True
        Else
            NotePad.Visible = False
        End If
    End Sub
    ' The following are used to call the following routines when the user clicks the tool stip items
    Private Sub EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        Call EnglishToolStrip()
    End Sub
    Private Sub MetricToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetricToolStripMenuItem.Click
        Call MetricToolStrip()
    End Sub
    Private Sub USDollarsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USDollarsToolStripMenuItem.Click
        Call USDollarsToolStrip()
    End Sub
    Private Sub OtherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherToolStripMenuItem.Click
        Call OtherToolStrip()
    End Sub
    Private Sub AddCurrencyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCurrencyToolStripMenuItem.Click
        Call AddCurrencyToolStrip()
    End Sub
    Private Sub NotesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotesToolStripMenuItem.Click
        Call NotePadToolStrip()
    End Sub
    Private Sub FormColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormColorToolStripMenuItem.Click
        Call FormColorToolStrip()
    End Sub
    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem.Click
        Call FontToolStrip()
    End Sub
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Call HelpToolStrip()
    End Sub
    Private Sub AboutRalbeRelCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutRalbeRelCalculatorToolStripMenuItem.Click
        Call AboutToolStrip()
    End Sub
    Private Sub OpacityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpacityToolStripMenuItem.Click
        Call OpacityToolStrip()
    End Sub
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Override reruns Formulas on the current inputs and rates without changing anything else.
    ''' </summary>
    Private Sub OverrideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OverrideToolStripMenuItem.Click
        Call Formulas()
    End Sub
    ''' <summary>
    ''' Setting USDollar.Checked raises USDollar_CheckedChanged when the value changes, and that
    ''' handler converts the costs and checks the US Dollar menu item. This helper only clears the
    ''' Other item and sets the status text.
    ''' </summary>
    Private Sub USDollarsToolStrip()
        USDollar.Checked = True
        OtherToolStripMenuItem.Checked = False
        CurrencyStatus.Text = "US Dollar"
    End Sub
    ''' <summary>
    ''' Setting OtherCurrency.Checked raises OtherCurrency_CheckedChanged when the value changes,
    ''' and that handler performs the two-step conversion and recalculation.
    ''' </summary>
    Private Sub OtherToolStrip()
        OtherCurrency.Checked = True
        USDollarsToolStripMenuItem.Checked = False
        CurrencyStatus.Text = OtherCurrency.Text
    End Sub
    ''' <summary>
    ''' Show opens AddChangeCurrency without waiting, so Formulas runs straight away on the current
    ''' rates, before anything is entered on that form. The menu switches to Other here without
    ''' checking OtherCurrency.
    ''' </summary>
    Private Sub AddCurrencyToolStrip()
        AddChangeCurrency.BackColor = Me.BackColor
        AddChangeCurrency.Show()
        USDollarsToolStripMenuItem.Checked = False
        OtherToolStripMenuItem.Checked = True
        Call Formulas()
    End Sub
    ''' <summary>
    ''' Setting Metric.Checked raises Metric_CheckedChanged, which does the reformatting and sets
    ''' the Metric menu check mark.
    ''' </summary>
    Private Sub MetricToolStrip()
        EnglishToolStripMenuItem.Checked = False
        Metric.Checked = True
        MeasureStatus.Text = "Metric"
    End Sub
    Private Sub EnglishToolStrip()
        MetricToolStripMenuItem.Checked = False
        English.Checked = True
        MeasureStatus.Text = "English"
    End Sub
    Private Sub AboutToolStrip()
        About.Show() ' Brings forward the Form "About"
    End Sub
    Private Sub HelpToolStrip()
        My.Forms.Help.Show() ' Brings forward the Form "Help"
    End Sub
    ''' <summary>
    ''' The number selects what RevertToSaved works on: 1 from Revert Inputs, 2 from Revert Notes, 3
    ''' from Revert Customized Form and 0 from Revert All. SaveSettings below receives the same
    ''' numbers from the matching Save items.
    ''' </summary>
    Private Sub RevertInputsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevertInputsToolStripMenuItem.Click
        Call RevertToSaved(1)
    End Sub
    Private Sub RevertNotesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevertNotesToolStripMenuItem.Click
        Call RevertToSaved(2)
    End Sub
    Private Sub RevertCustomizedFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevertCustomizedFormToolStripMenuItem.Click
        Call RevertToSaved(3)
    End Sub
    Private Sub RevertAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevertAllToolStripMenuItem.Click
        Call RevertToSaved(0)
    End Sub
    Private Sub SaveInputsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveInputsToolStripMenuItem.Click
        Call SaveSettings(1)
    End Sub
    Private Sub SaveNotesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveNotesToolStripMenuItem.Click
        Call SaveSettings(2)
    End Sub
    Private Sub SaveCustomizedFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCustomizedFormToolStripMenuItem.Click
        Call SaveSettings(3)
    End Sub
    Private Sub SaveAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAllToolStripMenuItem.Click
        Call SaveSettings(0)
    End Sub
    ''' <summary>
    ''' Builds one SendKeys string describing the current inputs, the chosen quality's feed rate,
    ''' water, power and costs, then starts Notepad and types the string into it. {ENTER} and {ENTER
    ''' 2} are SendKeys codes for one and two Enter presses. SendKeys treats +, ^, %, ~, parentheses
    ''' and braces as codes, so those characters in any field text are read as keys.
    ''' </summary>
    Private Sub PrinttoNotePad()
        Dim i As Integer
        Dim Report As String
        With Me
            Report = ("{ENTER}RalbeRel Feed-Rate Calculator") & ("{ENTER 2}Material = ") & .MatType.Text & ("{ENTER}Thickness = ") & .Thickness.Text & " " & .length1.Text
            Report = Report & ("{ENTER 2}Orifice/Nozzle = ") & .ONComboBox.Text & " " & .length1.Text & ("{ENTER}Pressure = ") & .Pressure.Text & " " & .PressureLabel.Text & ("{ENTER}Abrasive Flow Rate = ") & .Abrasive.Text & " " & .AbrFlowLabel.Text
            ' Only the first checked quality option adds a Quality line and its feed rate from the
            ' matching CuttingFeedrate field. With none checked, both lines are left out.
            If .Poor.Checked = True Then
                Report = Report & ("{ENTER 2}Quality = Poor") & ("{ENTER}Feed-Rate = ") & .CuttingFeedrate1.Text & " " & .FRLabel1.Text
            ElseIf .Fair.Checked = True Then
                Report = Report & ("{ENTER 2}Quality = Fair") & ("{ENTER}Feed-Rate = ") & .CuttingFeedrate2.Text & " " & .FRLabel1.Text
            ElseIf .Average.Checked = True Then
                Report = Report & ("{ENTER 2}Quality = Average") & ("{ENTER}Feed-Rate = ") & .CuttingFeedrate3.Text & " " & .FRLabel1.Text
            ElseIf .Good.Checked = True Then
                Report = Report & ("{ENTER 2}Quality = Good") & ("{ENTER}Feed-Rate = ") & .CuttingFeedrate4.Text & " " & .FRLabel1.Text
            ElseIf .Excellent.Checked = True Then
                Report = Report & ("{ENTER 2}Quality = Excellent") & ("{ENTER}Feed-Rate = ") & .CuttingFeedrate5.Text & " " & .FRLabel1.Text
            End If
            Report = Report & ("{ENTER}Number of Orifices = ") & .OrificeNumberComboBox.Text & ", " & .CuttingWaterLabel.Text & " = " & .CuttingWaterGPM.Text
            Report = Report & ("{ENTER}") & .CurrentPowerLabel.Text & " = " & .CurrentHP.Text
            ' The currency heading uses the Other menu item's text, not the text of OtherCurrency.
            If .OtherCurrency.Checked = True Then
                Report = Report & ("{ENTER 2}Costs - ") & OtherToolStripMenuItem.Text
            ElseIf .USDollar.Checked = True Then
                Report = Report & ("{ENTER 2}Costs - US Dollars")
            End If
            Report = Report & ("{ENTER 2}Replacement Parts / Hour = ") & .RPCost.Text & ("{ENTER}Energy Cost / Hour = ") & .EnergyCost.Text & ("{ENTER}Water Cost / Hour = ") & .WaterCost.Text & ("{ENTER}Abrasive Cost / Hour = ") & .AbrasiveCost.Text & ("{ENTER}Labor and Overhead Cost / Hour = ") & .LandO.Text
            Report = Report & ("{ENTER 2}") & .CostPerInchLabel.Text & " = " & .CostPerInch.Text & ("{ENTER}") & .InchesPerHourLabel.Text & " = " & .InchesPerHour.Text
            Report = Report & ("{ENTER 2}") & .CostPerHourLabel.Text & " = " & .CostPerHour.Text
        End With
        ' Shell returns Notepad's process ID without waiting for its window to be ready.
        Dim ProcessID As Integer = Shell("NotePad.exe", AppWinStyle.NormalFocus, False)
        ' DateAndTime.Timer counts seconds since midnight. The loop spins until the rounded
        ' difference reaches 1, giving Notepad roughly a second to open before any keys are sent.
        Dim StartTime As Integer = DateAndTime.Timer
        Do While i < 1
            i = DateAndTime.Timer - StartTime
        Loop
        ' AppActivate brings the Notepad window forward so SendWait types into it; focus is set
        ' again before the second batch of keys.
        AppActivate(ProcessID)
        SendKeys.SendWait(Report)
        AppActivate(ProcessID)
        ' % is Alt in SendKeys, so this presses Alt+O and then F. It types Arial, Regular and 10
        ' into successive fields separated by Tab and confirms with Enter, which targets Notepad's
        ' font dialog.
        SendKeys.SendWait("%ofArial{TAB}Regular{TAB}10{ENTER}")
    End Sub
    Private Sub PrintToMSNotePadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToMSNotePadToolStripMenuItem.Click
        Call PrinttoNotePad()
    End Sub

#End Region
End Class
