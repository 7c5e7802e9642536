<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Costs
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PumpRP As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HeadRP As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LandO As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Energy As System.Windows.Forms.TextBox
    Friend WithEvents WaterCostLabel As System.Windows.Forms.Label
    Friend WithEvents WaterCost As System.Windows.Forms.TextBox
    Friend WithEvents AbrasiveLabel As System.Windows.Forms.Label
    Friend WithEvents Abrasive As System.Windows.Forms.TextBox
    Friend WithEvents PumpGPMLabel As System.Windows.Forms.Label
    Friend WithEvents PumpGPM As System.Windows.Forms.TextBox
    Friend WithEvents PumpLabel As System.Windows.Forms.Label
    Friend WithEvents Pump As System.Windows.Forms.ComboBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents PumpRP1 As System.Windows.Forms.Label
    Friend WithEvents HeadRP1 As System.Windows.Forms.Label
    Friend WithEvents LandO1 As System.Windows.Forms.Label
    Friend WithEvents Energy1 As System.Windows.Forms.Label
    Friend WithEvents WaterCost1 As System.Windows.Forms.Label
    Friend WithEvents Abrasive1 As System.Windows.Forms.Label
    Friend WithEvents PumpGPM1 As System.Windows.Forms.Label
    Friend WithEvents HOLDchanges As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PumpRP = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.HeadRP = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LandO = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Energy = New System.Windows.Forms.TextBox()
        Me.WaterCostLabel = New System.Windows.Forms.Label()
        Me.WaterCost = New System.Windows.Forms.TextBox()
        Me.AbrasiveLabel = New System.Windows.Forms.Label()
        Me.Abrasive = New System.Windows.Forms.TextBox()
        Me.PumpGPMLabel = New System.Windows.Forms.Label()
        Me.PumpGPM = New System.Windows.Forms.TextBox()
        Me.PumpLabel = New System.Windows.Forms.Label()
        Me.Pump = New System.Windows.Forms.ComboBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.PumpRP1 = New System.Windows.Forms.Label()
        Me.HeadRP1 = New System.Windows.Forms.Label()
        Me.LandO1 = New System.Windows.Forms.Label()
        Me.Energy1 = New System.Windows.Forms.Label()
        Me.WaterCost1 = New System.Windows.Forms.Label()
        Me.Abrasive1 = New System.Windows.Forms.Label()
        Me.PumpGPM1 = New System.Windows.Forms.Label()
        Me.HOLDchanges = New System.Windows.Forms.Label()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "Pump Parts (per hour)"
        '
        'PumpRP
        '
        Me.PumpRP.Location = New System.Drawing.Point(200, 12)
        Me.PumpRP.Size = New System.Drawing.Size(80, 20)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Text = "Head Parts (per hour)"
        '
        'HeadRP
        '
        Me.HeadRP.Location = New System.Drawing.Point(200, 40)
        Me.HeadRP.Size = New System.Drawing.Size(80, 20)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 71)
        Me.Label3.Text = "Labor and Overhead (per hour)"
        '
        'LandO
        '
        Me.LandO.Location = New System.Drawing.Point(200, 68)
        Me.LandO.Size = New System.Drawing.Size(80, 20)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 99)
        Me.Label4.Text = "Energy (per kWh)"
        '
        'Energy
        '
        Me.Energy.Location = New System.Drawing.Point(200, 96)
        Me.Energy.Size = New System.Drawing.Size(80, 20)
        '
        'WaterCostLabel
        '
        Me.WaterCostLabel.AutoSize = True
        Me.WaterCostLabel.Location = New System.Drawing.Point(12, 127)
        '
        'WaterCost
        '
        Me.WaterCost.Location = New System.Drawing.Point(200, 124)
        Me.WaterCost.Size = New System.Drawing.Size(80, 20)
        '
        'AbrasiveLabel
        '
        Me.AbrasiveLabel.AutoSize = True
        Me.AbrasiveLabel.Location = New System.Drawing.Point(12, 155)
        '
        'Abrasive
        '
        Me.Abrasive.Location = New System.Drawing.Point(200, 152)
        Me.Abrasive.Size = New System.Drawing.Size(80, 20)
        '
        'PumpGPMLabel
        '
        Me.PumpGPMLabel.AutoSize = True
        Me.PumpGPMLabel.Location = New System.Drawing.Point(12, 183)
        '
        'PumpGPM
        '
        Me.PumpGPM.Location = New System.Drawing.Point(200, 180)
        Me.PumpGPM.Size = New System.Drawing.Size(80, 20)
        '
        'PumpLabel
        '
        Me.PumpLabel.AutoSize = True
        Me.PumpLabel.Location = New System.Drawing.Point(12, 211)
        '
        'Pump
        '
        Me.Pump.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Pump.Location = New System.Drawing.Point(200, 208)
        Me.Pump.Size = New System.Drawing.Size(80, 21)
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(110, 246)
        Me.OK.Size = New System.Drawing.Size(80, 25)
        Me.OK.Text = "OK"
        '
        'Cancel
        '
        Me.Cancel.Location = New System.Drawing.Point(200, 246)
        Me.Cancel.Size = New System.Drawing.Size(80, 25)
        Me.Cancel.Text = "Cancel"
        '
        'Rates in US dollars and English units, and the same values as the ones last applied
        '
        Me.PumpRP.Text = "3"
        Me.HeadRP.Text = "2"
        Me.LandO.Text = "40"
        Me.Energy.Text = "0.1"
        Me.WaterCost.Text = "0.0038"
        Me.Abrasive.Text = "0.3"
        Me.PumpGPM.Text = "0.25"
        Me.PumpRP1.Text = "3"
        Me.HeadRP1.Text = "2"
        Me.LandO1.Text = "40"
        Me.Energy1.Text = "0.1"
        Me.WaterCost1.Text = "0.0038"
        Me.Abrasive1.Text = "0.3"
        Me.PumpGPM1.Text = "0.25"
        '
        'Costs
        '
        Me.AcceptButton = Me.OK
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(300, 286)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.PumpRP, Me.Label2, Me.HeadRP, Me.Label3, Me.LandO, Me.Label4, Me.Energy, Me.WaterCostLabel, Me.WaterCost, Me.AbrasiveLabel, Me.Abrasive, Me.PumpGPMLabel, Me.PumpGPM, Me.PumpLabel, Me.Pump, Me.OK, Me.Cancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Costs"
    End Sub
End Class
