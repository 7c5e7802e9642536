Public Class AddChangeCurrency

    ''' <summary>
    ''' Makes the named currency the other currency, at its rate in units per US dollar, and
    ''' switches to it. An empty name, or a rate that is not a number above 0, is refused.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' Both fields are read first, since the currency handlers clear them.
        Dim Name As String = CurrName.Text
        Dim Rate As String = ConvRate.Text
        If Name = "" OrElse Not IsNumeric(Rate) OrElse Val(Rate) <= 0 Then
            Message.Visible = True
            Exit Sub
        End If
        Message.Visible = False
        With RalbeRelCalculator
            .OtherCurrency.Text = Name
            .OtherToolStripMenuItem.Text = Name
            .OCCnvRt.Text = "1:" & Val(Rate)
            ' CurrentCnvRt_TextChanged converts the costs when the other currency is in use
            ' already; otherwise OtherCurrency_CheckedChanged does.
            If .OtherCurrency.Checked = True Then
                .CurrentCnvRt.Text = .OCCnvRt.Text
            Else
                .OtherCurrency.Checked = True
            End If
        End With
        Me.Hide()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        ' Add Currency checked the Other menu item on opening; nothing changed, so the menu goes
        ' back in step with the radio buttons.
        With RalbeRelCalculator
            .USDollarsToolStripMenuItem.Checked = .USDollar.Checked
            .OtherToolStripMenuItem.Checked = .OtherCurrency.Checked
        End With
        Me.Hide()
    End Sub

End Class
