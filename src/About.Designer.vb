<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CloseButton = New System.Windows.Forms.Button()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(296, 70)
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(120, 90)
        Me.CloseButton.Size = New System.Drawing.Size(80, 25)
        Me.CloseButton.Text = "Close"
        '
        'About
        '
        Me.ClientSize = New System.Drawing.Size(320, 130)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.CloseButton})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About RalbeRel Calculator"
    End Sub
End Class
