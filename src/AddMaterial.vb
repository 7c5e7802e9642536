Public Class AddMaterial

    ''' <summary>
    ''' Adds the material with its machinability index to the main window's list and selects it.
    ''' An empty name, or an index that is not a number above 0, is refused.
    ''' </summary>
    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        If MaterialName.Text = "" OrElse Not IsNumeric(Index.Text) OrElse Val(Index.Text) <= 0 Then
            Message.Visible = True
            Exit Sub
        End If
        With RalbeRelCalculator
            ' The index goes in first, since selecting the material reads it.
            .Machinability.Items.Add(CStr(Val(Index.Text)))
            .MatType.Items.Add(MaterialName.Text)
            .MatType.SelectedIndex = .MatType.Items.Count - 1
        End With
        Me.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

End Class
