<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MoreInfo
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
        Me.Label1.Size = New System.Drawing.Size(416, 200)
        Me.Label1.Text = "The checks use these limits:

Thickness: above 0.
Orifice: from 0.004 to 0.030 in, with a nozzle at least 1.5 times the orifice.
Abrasive flow: from 0.5 to 2 times the nozzle diameter squared x 700 lb/min (AF RANGE shows it).
Pump capacity: 30, 50, 75, 100 and 150 HP pumps deliver 0.7, 1.1, 1.6, 2.2 and 3.2 GPM (22.4, 37.3, 55.9, 74.6 and 111.9 kW: 2.65, 4.17, 6.06, 8.32 and 12.11 L/min).
Pressure: at most 60000 psi or 4136 bar.

WARNING shows when the cutting water is more than the pump delivers or the pressure is above the limit."
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(180, 220)
        Me.CloseButton.Size = New System.Drawing.Size(80, 25)
        Me.CloseButton.Text = "Close"
        '
        'MoreInfo
        '
        Me.ClientSize = New System.Drawing.Size(440, 260)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.CloseButton})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "More Information"
    End Sub
End Class
