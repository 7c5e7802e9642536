<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LegalNotice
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
        Me.Label1.Size = New System.Drawing.Size(376, 120)
        Me.Label1.Text = "The feed rates, water flows, powers and costs that this calculator shows are estimates. Actual results depend on the machine, the abrasive, the material and the way it is cut. Check every figure with a test cut before relying on it. The figures come with no warranty, and no liability is accepted for any loss that follows from their use."
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(160, 140)
        Me.CloseButton.Size = New System.Drawing.Size(80, 25)
        Me.CloseButton.Text = "Close"
        '
        'LegalNotice
        '
        Me.ClientSize = New System.Drawing.Size(400, 180)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.CloseButton})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Legal Notice"
    End Sub
End Class
