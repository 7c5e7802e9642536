''' <summary>
''' Shows the product name and version from the application's assembly info, closing on button
''' click.
''' </summary>
Public Class About

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With My.Application.Info
            ' vbCrLf puts the version on its own line.
            Label1.Text = .ProductName & vbCrLf & "Version " & .Version.ToString
        End With
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

End Class
