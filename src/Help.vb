''' <summary>
''' Window whose only code closes it when its button is clicked.
''' </summary>
Public Class Help

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

End Class
