<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Help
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
        Me.Label1.Size = New System.Drawing.Size(396, 200)
        Me.Label1.Text = "Choose a material (or add one with Add Material), then type the thickness, choose or type the orifice/nozzle pair, and set the pressure, the abrasive flow and the number of orifices. The five quality feed rates, the cutting water and the nozzle power follow at once.

Click a quality to use its feed rate for the costs; hold the mouse on its picture to see it larger. Costs... (or a click on the pump power) sets the cost rates and the pump.

Options changes the currency and the units, saves and reverts the settings and prints to Notepad. Customize sets the font, opacity and colour and shows the notes. A red warning opens its limits when clicked."
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(170, 220)
        Me.CloseButton.Size = New System.Drawing.Size(80, 25)
        Me.CloseButton.Text = "Close"
        '
        'Help
        '
        Me.ClientSize = New System.Drawing.Size(420, 260)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.CloseButton})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help"
    End Sub
End Class
