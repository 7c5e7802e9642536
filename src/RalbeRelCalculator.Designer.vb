<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RalbeRelCalculator
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Pressure As System.Windows.Forms.TextBox
    Friend WithEvents ONComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AbrFlowLabel As System.Windows.Forms.Label
    Friend WithEvents AbrLabel As System.Windows.Forms.Label
    Friend WithEvents Abrasive As System.Windows.Forms.TextBox
    Friend WithEvents length1 As System.Windows.Forms.Label
    Friend WithEvents CurrentPowerLabel As System.Windows.Forms.Label
    Friend WithEvents OrificeNumberComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Nozzle As System.Windows.Forms.Label
    Friend WithEvents Orifice As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents CuttingFeedrate4 As System.Windows.Forms.Label
    Friend WithEvents CuttingFeedrate3 As System.Windows.Forms.Label
    Friend WithEvents CuttingFeedrate2 As System.Windows.Forms.Label
    Friend WithEvents CuttingFeedrate1 As System.Windows.Forms.Label
    Friend WithEvents FRLabel5 As System.Windows.Forms.Label
    Friend WithEvents FRLabel4 As System.Windows.Forms.Label
    Friend WithEvents FRLabel3 As System.Windows.Forms.Label
    Friend WithEvents FRLabel2 As System.Windows.Forms.Label
    Friend WithEvents FRLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CuttingFeedrate5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents length2 As System.Windows.Forms.Label
    Friend WithEvents Thickness As System.Windows.Forms.TextBox
    Friend WithEvents MachIndex As System.Windows.Forms.Label
    Friend WithEvents MatType As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents LandO As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents AbrasiveCost As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents WaterCost As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents EnergyCost As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents NozzlePower As System.Windows.Forms.Label
    Friend WithEvents NozzlePowerLabel As System.Windows.Forms.Label
    Friend WithEvents CostPerHour As System.Windows.Forms.Label
    Friend WithEvents InchesPerHour As System.Windows.Forms.Label
    Friend WithEvents CostPerInch As System.Windows.Forms.Label
    Friend WithEvents RPCost As System.Windows.Forms.Label
    Friend WithEvents CuttingWaterGPM As System.Windows.Forms.Label
    Friend WithEvents CostPerHourLabel As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TitlePanel = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.LegalNoticeLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.MatType = New System.Windows.Forms.ComboBox()
        Me.Machinability = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.MachIndex = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Thickness = New System.Windows.Forms.TextBox()
        Me.length1 = New System.Windows.Forms.Label()
        Me.ThicknessOB = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ONComboBox = New System.Windows.Forms.ComboBox()
        Me.length2 = New System.Windows.Forms.Label()
        Me.InvalidONCombo = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Pressure = New System.Windows.Forms.TextBox()
        Me.PressureLabel = New System.Windows.Forms.Label()
        Me.PressureOB = New System.Windows.Forms.Label()
        Me.AbrLabel = New System.Windows.Forms.Label()
        Me.Abrasive = New System.Windows.Forms.TextBox()
        Me.AbrFlowLabel = New System.Windows.Forms.Label()
        Me.AF_OB = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.OrificeNumberComboBox = New System.Windows.Forms.ComboBox()
        Me.Orifice = New System.Windows.Forms.Label()
        Me.Nozzle = New System.Windows.Forms.Label()
        Me.Thickness1 = New System.Windows.Forms.Label()
        Me.OrificeNumber1 = New System.Windows.Forms.Label()
        Me.PrevCnvRt = New System.Windows.Forms.Label()
        Me.CurrentCnvRt = New System.Windows.Forms.Label()
        Me.OCCnvRt = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.English = New System.Windows.Forms.RadioButton()
        Me.Metric = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.USDollar = New System.Windows.Forms.RadioButton()
        Me.OtherCurrency = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CuttingWaterLabel = New System.Windows.Forms.Label()
        Me.CuttingWaterGPM = New System.Windows.Forms.Label()
        Me.NozzlePowerLabel = New System.Windows.Forms.Label()
        Me.NozzlePower = New System.Windows.Forms.Label()
        Me.CurrentPowerLabel = New System.Windows.Forms.Label()
        Me.CurrentHP = New System.Windows.Forms.Label()
        Me.WARNING = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ApplicationLoadCount = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PoorPanel = New System.Windows.Forms.Panel()
        Me.Poor = New System.Windows.Forms.RadioButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.CuttingFeedrate1 = New System.Windows.Forms.Label()
        Me.FRLabel1 = New System.Windows.Forms.Label()
        Me.FairPanel = New System.Windows.Forms.Panel()
        Me.Fair = New System.Windows.Forms.RadioButton()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.CuttingFeedrate2 = New System.Windows.Forms.Label()
        Me.FRLabel2 = New System.Windows.Forms.Label()
        Me.AveragePanel = New System.Windows.Forms.Panel()
        Me.Average = New System.Windows.Forms.RadioButton()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.CuttingFeedrate3 = New System.Windows.Forms.Label()
        Me.FRLabel3 = New System.Windows.Forms.Label()
        Me.GoodPanel = New System.Windows.Forms.Panel()
        Me.Good = New System.Windows.Forms.RadioButton()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.CuttingFeedrate4 = New System.Windows.Forms.Label()
        Me.FRLabel4 = New System.Windows.Forms.Label()
        Me.ExcellentPanel = New System.Windows.Forms.Panel()
        Me.Excellent = New System.Windows.Forms.RadioButton()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.CuttingFeedrate5 = New System.Windows.Forms.Label()
        Me.FRLabel5 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.HourlyCostsLabel = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.RPCost = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.EnergyCost = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.WaterCost = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.AbrasiveCost = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.LandO = New System.Windows.Forms.Label()
        Me.CostPerHourLabel = New System.Windows.Forms.Label()
        Me.CostPerHour = New System.Windows.Forms.Label()
        Me.InchesPerHourLabel = New System.Windows.Forms.Label()
        Me.InchesPerHour = New System.Windows.Forms.Label()
        Me.CostPerInchLabel = New System.Windows.Forms.Label()
        Me.CostPerInch = New System.Windows.Forms.Label()
        Me.CostsButton = New System.Windows.Forms.Button()
        Me.NotePad = New System.Windows.Forms.RichTextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ChangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrencyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USDollarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddCurrencyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnitsOfMeasureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MetricToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveCurrentSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveInputsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveCustomizedFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RevertToSavedSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RevertInputsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RevertNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RevertCustomizedFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.RevertAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToMSNotePadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpacityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AboutRalbeRelCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton10 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.OverrideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrencyStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MeasureStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.NozzlePowerStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.NozzlePowerStatus1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        '
        'Helper labels that the formulas compute with (not shown)
        '
        Me.NozzlePower.Text = "0"
        Me.CuttingWaterGPM.Text = "0"
        Me.Orifice.Text = "0.014"
        Me.Nozzle.Text = "0.04"
        Me.Thickness1.Text = "1"
        Me.PrevCnvRt.Text = "1:1"
        Me.CurrentCnvRt.Text = "1:1"
        Me.OCCnvRt.Text = "1:1"
        Me.Orifice.Visible = False
        Me.Nozzle.Visible = False
        Me.Thickness1.Visible = False
        Me.OrificeNumber1.Visible = False
        Me.PrevCnvRt.Visible = False
        Me.CurrentCnvRt.Visible = False
        Me.OCCnvRt.Visible = False
        '
        'TitlePanel
        '
        Me.TitlePanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.PictureBox1, Me.TitleLabel, Me.LegalNoticeLabel})
        Me.TitlePanel.Location = New System.Drawing.Point(10, 5)
        Me.TitlePanel.Size = New System.Drawing.Size(750, 50)
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(5, 5)
        Me.PictureBox1.Size = New System.Drawing.Size(40, 40)
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel.Location = New System.Drawing.Point(55, 12)
        Me.TitleLabel.Text = "RalbeRel Feed-Rate Calculator"
        '
        'LegalNoticeLabel
        '
        Me.LegalNoticeLabel.AutoSize = True
        Me.LegalNoticeLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LegalNoticeLabel.ForeColor = System.Drawing.Color.Blue
        Me.LegalNoticeLabel.Location = New System.Drawing.Point(660, 18)
        Me.LegalNoticeLabel.Text = "Legal Notice"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label25, Me.MatType, Me.Button1, Me.Label27, Me.MachIndex, Me.Label26, Me.Thickness, Me.length1, Me.ThicknessOB, Me.Label1, Me.ONComboBox, Me.length2, Me.InvalidONCombo, Me.Label2, Me.Pressure, Me.PressureLabel, Me.PressureOB, Me.AbrLabel, Me.Abrasive, Me.AbrFlowLabel, Me.AF_OB, Me.Label19, Me.OrificeNumberComboBox})
        Me.Panel1.Location = New System.Drawing.Point(10, 60)
        Me.Panel1.Size = New System.Drawing.Size(450, 205)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 12)
        Me.Label25.Text = "Material"
        '
        'MatType
        '
        Me.MatType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MatType.Location = New System.Drawing.Point(130, 8)
        Me.MatType.Size = New System.Drawing.Size(160, 21)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(300, 7)
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.Text = "Add Material"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 40)
        Me.Label27.Text = "Machinability Index"
        '
        'MachIndex
        '
        Me.MachIndex.AutoSize = True
        Me.MachIndex.Location = New System.Drawing.Point(130, 40)
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 68)
        Me.Label26.Text = "Thickness"
        '
        'Thickness
        '
        Me.Thickness.Location = New System.Drawing.Point(130, 65)
        Me.Thickness.Size = New System.Drawing.Size(80, 20)
        '
        'length1
        '
        Me.length1.AutoSize = True
        Me.length1.Location = New System.Drawing.Point(215, 68)
        Me.length1.Text = "in"
        '
        'ThicknessOB
        '
        Me.ThicknessOB.AutoSize = True
        Me.ThicknessOB.ForeColor = System.Drawing.Color.Red
        Me.ThicknessOB.Location = New System.Drawing.Point(270, 68)
        Me.ThicknessOB.Text = "OUT OF BOUNDS"
        Me.ThicknessOB.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 96)
        Me.Label1.Text = "Orifice/Nozzle"
        '
        'ONComboBox
        '
        Me.ONComboBox.Items.AddRange(New Object() {"0.009/0.030", "0.010/0.030", "0.013/0.030", "0.013/0.040", "0.014/0.030", "0.014/0.040", "0.015/0.040", "0.015/0.045"})
        Me.ONComboBox.Location = New System.Drawing.Point(130, 93)
        Me.ONComboBox.Size = New System.Drawing.Size(110, 21)
        '
        'length2
        '
        Me.length2.AutoSize = True
        Me.length2.Location = New System.Drawing.Point(245, 96)
        '
        'InvalidONCombo
        '
        Me.InvalidONCombo.AutoSize = True
        Me.InvalidONCombo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InvalidONCombo.ForeColor = System.Drawing.Color.Red
        Me.InvalidONCombo.Location = New System.Drawing.Point(270, 96)
        Me.InvalidONCombo.Text = "INVALID ORIFICE/NOZZLE"
        Me.InvalidONCombo.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 124)
        Me.Label2.Text = "Pressure"
        '
        'Pressure
        '
        Me.Pressure.Location = New System.Drawing.Point(130, 121)
        Me.Pressure.Size = New System.Drawing.Size(80, 20)
        '
        'PressureLabel
        '
        Me.PressureLabel.AutoSize = True
        Me.PressureLabel.Location = New System.Drawing.Point(215, 124)
        '
        'PressureOB
        '
        Me.PressureOB.AutoSize = True
        Me.PressureOB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PressureOB.ForeColor = System.Drawing.Color.Blue
        Me.PressureOB.Location = New System.Drawing.Point(270, 124)
        Me.PressureOB.Text = "Limits"
        '
        'AbrLabel
        '
        Me.AbrLabel.AutoSize = True
        Me.AbrLabel.Location = New System.Drawing.Point(10, 152)
        Me.AbrLabel.Text = "Abrasive Flow"
        '
        'Abrasive
        '
        Me.Abrasive.Location = New System.Drawing.Point(130, 149)
        Me.Abrasive.Size = New System.Drawing.Size(80, 20)
        '
        'AbrFlowLabel
        '
        Me.AbrFlowLabel.AutoSize = True
        Me.AbrFlowLabel.Location = New System.Drawing.Point(215, 152)
        '
        'AF_OB
        '
        Me.AF_OB.AutoSize = True
        Me.AF_OB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AF_OB.ForeColor = System.Drawing.Color.Red
        Me.AF_OB.Location = New System.Drawing.Point(270, 152)
        Me.AF_OB.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 180)
        Me.Label19.Text = "Number of Orifices"
        '
        'OrificeNumberComboBox
        '
        Me.OrificeNumberComboBox.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.OrificeNumberComboBox.Location = New System.Drawing.Point(130, 177)
        Me.OrificeNumberComboBox.Size = New System.Drawing.Size(50, 21)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.English, Me.Metric})
        Me.GroupBox1.Location = New System.Drawing.Point(470, 60)
        Me.GroupBox1.Size = New System.Drawing.Size(140, 70)
        Me.GroupBox1.Text = "Units"
        '
        'English
        '
        Me.English.AutoSize = True
        Me.English.Location = New System.Drawing.Point(10, 20)
        Me.English.Text = "English"
        '
        'Metric
        '
        Me.Metric.AutoSize = True
        Me.Metric.Location = New System.Drawing.Point(10, 43)
        Me.Metric.Text = "Metric"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.USDollar, Me.OtherCurrency})
        Me.GroupBox2.Location = New System.Drawing.Point(620, 60)
        Me.GroupBox2.Size = New System.Drawing.Size(140, 70)
        Me.GroupBox2.Text = "Currency"
        '
        'USDollar
        '
        Me.USDollar.AutoSize = True
        Me.USDollar.Location = New System.Drawing.Point(10, 20)
        Me.USDollar.Text = "US Dollar"
        '
        'OtherCurrency
        '
        Me.OtherCurrency.AutoSize = True
        Me.OtherCurrency.Location = New System.Drawing.Point(10, 43)
        Me.OtherCurrency.Text = "Other"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.CuttingWaterLabel, Me.CuttingWaterGPM, Me.NozzlePowerLabel, Me.NozzlePower, Me.CurrentPowerLabel, Me.CurrentHP, Me.WARNING, Me.Label3, Me.ApplicationLoadCount})
        Me.Panel2.Location = New System.Drawing.Point(470, 140)
        Me.Panel2.Size = New System.Drawing.Size(290, 125)
        '
        'CuttingWaterLabel
        '
        Me.CuttingWaterLabel.AutoSize = True
        Me.CuttingWaterLabel.Location = New System.Drawing.Point(10, 10)
        '
        'CuttingWaterGPM
        '
        Me.CuttingWaterGPM.AutoSize = True
        Me.CuttingWaterGPM.Location = New System.Drawing.Point(190, 10)
        '
        'NozzlePowerLabel
        '
        Me.NozzlePowerLabel.AutoSize = True
        Me.NozzlePowerLabel.Location = New System.Drawing.Point(10, 35)
        '
        'NozzlePower
        '
        Me.NozzlePower.AutoSize = True
        Me.NozzlePower.Location = New System.Drawing.Point(190, 35)
        '
        'CurrentPowerLabel
        '
        Me.CurrentPowerLabel.AutoSize = True
        Me.CurrentPowerLabel.Location = New System.Drawing.Point(10, 60)
        '
        'CurrentHP
        '
        Me.CurrentHP.AutoSize = True
        Me.CurrentHP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CurrentHP.ForeColor = System.Drawing.Color.Blue
        Me.CurrentHP.Location = New System.Drawing.Point(190, 60)
        '
        'WARNING
        '
        Me.WARNING.AutoSize = True
        Me.WARNING.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WARNING.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.WARNING.ForeColor = System.Drawing.Color.Red
        Me.WARNING.Location = New System.Drawing.Point(10, 90)
        Me.WARNING.Text = "WARNING"
        Me.WARNING.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(150, 100)
        Me.Label3.Text = "Loads"
        '
        'ApplicationLoadCount
        '
        Me.ApplicationLoadCount.AutoSize = True
        Me.ApplicationLoadCount.Location = New System.Drawing.Point(190, 100)
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.PoorPanel, Me.FairPanel, Me.AveragePanel, Me.GoodPanel, Me.ExcellentPanel})
        Me.Panel3.Location = New System.Drawing.Point(10, 275)
        Me.Panel3.Size = New System.Drawing.Size(750, 135)
        '
        'PoorPanel
        '
        Me.PoorPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PoorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoorPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.Poor, Me.PictureBox2, Me.CuttingFeedrate1, Me.FRLabel1})
        Me.PoorPanel.Location = New System.Drawing.Point(5, 5)
        Me.PoorPanel.Size = New System.Drawing.Size(142, 123)
        '
        'Poor
        '
        Me.Poor.AutoSize = True
        Me.Poor.Checked = True
        Me.Poor.Location = New System.Drawing.Point(5, 5)
        Me.Poor.Text = "Poor"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.QUAL_1
        Me.PictureBox2.Location = New System.Drawing.Point(5, 35)
        Me.PictureBox2.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'CuttingFeedrate1
        '
        Me.CuttingFeedrate1.AutoSize = True
        Me.CuttingFeedrate1.Location = New System.Drawing.Point(72, 50)
        '
        'FRLabel1
        '
        Me.FRLabel1.AutoSize = True
        Me.FRLabel1.Location = New System.Drawing.Point(72, 70)
        '
        'FairPanel
        '
        Me.FairPanel.BackColor = System.Drawing.Color.White
        Me.FairPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.Fair, Me.PictureBox3, Me.CuttingFeedrate2, Me.FRLabel2})
        Me.FairPanel.Location = New System.Drawing.Point(153, 5)
        Me.FairPanel.Size = New System.Drawing.Size(142, 123)
        '
        'Fair
        '
        Me.Fair.AutoSize = True
        Me.Fair.Location = New System.Drawing.Point(5, 5)
        Me.Fair.Text = "Fair"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.QUAL_2
        Me.PictureBox3.Location = New System.Drawing.Point(5, 35)
        Me.PictureBox3.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'CuttingFeedrate2
        '
        Me.CuttingFeedrate2.AutoSize = True
        Me.CuttingFeedrate2.Location = New System.Drawing.Point(72, 50)
        '
        'FRLabel2
        '
        Me.FRLabel2.AutoSize = True
        Me.FRLabel2.Location = New System.Drawing.Point(72, 70)
        '
        'AveragePanel
        '
        Me.AveragePanel.BackColor = System.Drawing.Color.White
        Me.AveragePanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.Average, Me.PictureBox4, Me.CuttingFeedrate3, Me.FRLabel3})
        Me.AveragePanel.Location = New System.Drawing.Point(301, 5)
        Me.AveragePanel.Size = New System.Drawing.Size(142, 123)
        '
        'Average
        '
        Me.Average.AutoSize = True
        Me.Average.Location = New System.Drawing.Point(5, 5)
        Me.Average.Text = "Average"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.QUAL_3
        Me.PictureBox4.Location = New System.Drawing.Point(5, 35)
        Me.PictureBox4.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'CuttingFeedrate3
        '
        Me.CuttingFeedrate3.AutoSize = True
        Me.CuttingFeedrate3.Location = New System.Drawing.Point(72, 50)
        '
        'FRLabel3
        '
        Me.FRLabel3.AutoSize = True
        Me.FRLabel3.Location = New System.Drawing.Point(72, 70)
        '
        'GoodPanel
        '
        Me.GoodPanel.BackColor = System.Drawing.Color.White
        Me.GoodPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.Good, Me.PictureBox5, Me.CuttingFeedrate4, Me.FRLabel4})
        Me.GoodPanel.Location = New System.Drawing.Point(449, 5)
        Me.GoodPanel.Size = New System.Drawing.Size(142, 123)
        '
        'Good
        '
        Me.Good.AutoSize = True
        Me.Good.Location = New System.Drawing.Point(5, 5)
        Me.Good.Text = "Good"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.QUAL_4
        Me.PictureBox5.Location = New System.Drawing.Point(5, 35)
        Me.PictureBox5.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'CuttingFeedrate4
        '
        Me.CuttingFeedrate4.AutoSize = True
        Me.CuttingFeedrate4.Location = New System.Drawing.Point(72, 50)
        '
        'FRLabel4
        '
        Me.FRLabel4.AutoSize = True
        Me.FRLabel4.Location = New System.Drawing.Point(72, 70)
        '
        'ExcellentPanel
        '
        Me.ExcellentPanel.BackColor = System.Drawing.Color.White
        Me.ExcellentPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.Excellent, Me.PictureBox6, Me.CuttingFeedrate5, Me.FRLabel5})
        Me.ExcellentPanel.Location = New System.Drawing.Point(597, 5)
        Me.ExcellentPanel.Size = New System.Drawing.Size(142, 123)
        '
        'Excellent
        '
        Me.Excellent.AutoSize = True
        Me.Excellent.Location = New System.Drawing.Point(5, 5)
        Me.Excellent.Text = "Excellent"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.QUAL_5
        Me.PictureBox6.Location = New System.Drawing.Point(5, 35)
        Me.PictureBox6.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'CuttingFeedrate5
        '
        Me.CuttingFeedrate5.AutoSize = True
        Me.CuttingFeedrate5.Location = New System.Drawing.Point(72, 50)
        '
        'FRLabel5
        '
        Me.FRLabel5.AutoSize = True
        Me.FRLabel5.Location = New System.Drawing.Point(72, 70)
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.AddRange(New System.Windows.Forms.Control() {Me.HourlyCostsLabel, Me.Label20, Me.RPCost, Me.Label32, Me.EnergyCost, Me.Label34, Me.WaterCost, Me.Label45, Me.AbrasiveCost, Me.Label49, Me.LandO, Me.CostPerHourLabel, Me.CostPerHour, Me.InchesPerHourLabel, Me.InchesPerHour, Me.CostPerInchLabel, Me.CostPerInch, Me.CostsButton})
        Me.Panel6.Location = New System.Drawing.Point(10, 420)
        Me.Panel6.Size = New System.Drawing.Size(750, 110)
        '
        'HourlyCostsLabel
        '
        Me.HourlyCostsLabel.AutoSize = True
        Me.HourlyCostsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.HourlyCostsLabel.Location = New System.Drawing.Point(10, 5)
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(10, 28)
        Me.Label20.Text = "Replacement Parts"
        '
        'RPCost
        '
        Me.RPCost.AutoSize = True
        Me.RPCost.Location = New System.Drawing.Point(180, 28)
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(10, 48)
        Me.Label32.Text = "Energy"
        '
        'EnergyCost
        '
        Me.EnergyCost.AutoSize = True
        Me.EnergyCost.Location = New System.Drawing.Point(180, 48)
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(10, 68)
        Me.Label34.Text = "Water"
        '
        'WaterCost
        '
        Me.WaterCost.AutoSize = True
        Me.WaterCost.Location = New System.Drawing.Point(180, 68)
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(10, 88)
        Me.Label45.Text = "Abrasive"
        '
        'AbrasiveCost
        '
        Me.AbrasiveCost.AutoSize = True
        Me.AbrasiveCost.Location = New System.Drawing.Point(180, 88)
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(280, 28)
        Me.Label49.Text = "Labor and Overhead"
        '
        'LandO
        '
        Me.LandO.AutoSize = True
        Me.LandO.Location = New System.Drawing.Point(490, 28)
        '
        'CostPerHourLabel
        '
        Me.CostPerHourLabel.AutoSize = True
        Me.CostPerHourLabel.Location = New System.Drawing.Point(280, 48)
        '
        'CostPerHour
        '
        Me.CostPerHour.AutoSize = True
        Me.CostPerHour.Location = New System.Drawing.Point(490, 48)
        '
        'InchesPerHourLabel
        '
        Me.InchesPerHourLabel.AutoSize = True
        Me.InchesPerHourLabel.Location = New System.Drawing.Point(280, 68)
        '
        'InchesPerHour
        '
        Me.InchesPerHour.AutoSize = True
        Me.InchesPerHour.Location = New System.Drawing.Point(490, 68)
        '
        'CostPerInchLabel
        '
        Me.CostPerInchLabel.AutoSize = True
        Me.CostPerInchLabel.Location = New System.Drawing.Point(280, 88)
        '
        'CostPerInch
        '
        Me.CostPerInch.AutoSize = True
        Me.CostPerInch.Location = New System.Drawing.Point(490, 88)
        '
        'CostsButton
        '
        Me.CostsButton.Location = New System.Drawing.Point(640, 40)
        Me.CostsButton.Size = New System.Drawing.Size(95, 30)
        Me.CostsButton.Text = "Costs..."
        '
        'NotePad
        '
        Me.NotePad.Location = New System.Drawing.Point(770, 60)
        Me.NotePad.Size = New System.Drawing.Size(240, 470)
        Me.NotePad.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1, Me.ToolStripDropDownButton3, Me.ToolStripDropDownButton2, Me.ToolStripDropDownButton10, Me.CurrencyStatus, Me.MeasureStatus, Me.NozzlePowerStatusLabel, Me.NozzlePowerStatus1})
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeToolStripMenuItem, Me.SaveCurrentSettingsToolStripMenuItem, Me.RevertToSavedSettingsToolStripMenuItem, Me.ToolStripSeparator4, Me.PrintToMSNotePadToolStripMenuItem})
        Me.ToolStripDropDownButton1.Text = "Options"
        Me.ChangeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrencyToolStripMenuItem, Me.UnitsOfMeasureToolStripMenuItem})
        Me.ChangeToolStripMenuItem.Text = "Change"
        Me.CurrencyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.USDollarsToolStripMenuItem, Me.OtherToolStripMenuItem, Me.AddCurrencyToolStripMenuItem})
        Me.CurrencyToolStripMenuItem.Text = "Currency"
        Me.USDollarsToolStripMenuItem.Text = "US Dollars"
        Me.OtherToolStripMenuItem.Text = "Other"
        Me.AddCurrencyToolStripMenuItem.Text = "Add Currency"
        Me.UnitsOfMeasureToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.MetricToolStripMenuItem})
        Me.UnitsOfMeasureToolStripMenuItem.Text = "Units of Measure"
        Me.EnglishToolStripMenuItem.Text = "English"
        Me.MetricToolStripMenuItem.Text = "Metric"
        Me.SaveCurrentSettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveInputsToolStripMenuItem, Me.SaveNotesToolStripMenuItem, Me.SaveCustomizedFormToolStripMenuItem, Me.ToolStripSeparator7, Me.SaveAllToolStripMenuItem})
        Me.SaveCurrentSettingsToolStripMenuItem.Text = "Save Current Settings"
        Me.SaveInputsToolStripMenuItem.Text = "Save Inputs"
        Me.SaveNotesToolStripMenuItem.Text = "Save Notes"
        Me.SaveCustomizedFormToolStripMenuItem.Text = "Save Customized Form"
        Me.SaveAllToolStripMenuItem.Text = "Save All"
        Me.RevertToSavedSettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RevertInputsToolStripMenuItem, Me.RevertNotesToolStripMenuItem, Me.RevertCustomizedFormToolStripMenuItem, Me.ToolStripSeparator6, Me.RevertAllToolStripMenuItem})
        Me.RevertToSavedSettingsToolStripMenuItem.Text = "Revert To Saved Settings"
        Me.RevertInputsToolStripMenuItem.Text = "Revert Inputs"
        Me.RevertNotesToolStripMenuItem.Text = "Revert Notes"
        Me.RevertCustomizedFormToolStripMenuItem.Text = "Revert Customized Form"
        Me.RevertAllToolStripMenuItem.Text = "Revert All"
        Me.PrintToMSNotePadToolStripMenuItem.Text = "Print to MS NotePad"
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FontToolStripMenuItem, Me.OpacityToolStripMenuItem, Me.FormColorToolStripMenuItem, Me.NotesToolStripMenuItem})
        Me.ToolStripDropDownButton3.Text = "Customize"
        Me.FontToolStripMenuItem.Text = "Font"
        Me.OpacityToolStripMenuItem.Text = "Opacity"
        Me.FormColorToolStripMenuItem.Text = "Form Color"
        Me.NotesToolStripMenuItem.Text = "Notes"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutRalbeRelCalculatorToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ToolStripSeparator5, Me.CloseToolStripMenuItem})
        Me.ToolStripDropDownButton2.Text = "Help"
        Me.AboutRalbeRelCalculatorToolStripMenuItem.Text = "About RalbeRel Calculator"
        Me.HelpToolStripMenuItem.Text = "Help"
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ToolStripDropDownButton10
        '
        Me.ToolStripDropDownButton10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OverrideToolStripMenuItem})
        Me.ToolStripDropDownButton10.Text = "Override"
        Me.OverrideToolStripMenuItem.Text = "Override"
        '
        'Status labels
        '
        Me.CurrencyStatus.Text = "US Dollar"
        Me.MeasureStatus.Text = "English"
        Me.NozzlePowerStatusLabel.Text = "Nozzle Power:"
        '
        'FontDialog1
        '
        Me.FontDialog1.ShowApply = True
        '
        'Inputs and defaults: these raise the calculation handlers, so they come last
        '
        Me.Pressure.Text = "60000"
        Me.CurrentHP.Text = "50"
        Me.Thickness.Text = "1"
        Me.MatType.Items.AddRange(New Object() {"Aluminum", "Mild Steel", "Stainless Steel", "Titanium", "Glass", "Granite"})
        Me.Machinability.Items.AddRange(New Object() {"1.7", "0.6", "0.55", "0.7", "2.3", "1.4"})
        Me.MatType.SelectedIndex = 0
        Me.ONComboBox.SelectedIndex = 5
        Me.OrificeNumberComboBox.Text = "1"
        Me.English.Checked = True
        Me.USDollar.Checked = True
        '
        'RalbeRelCalculator
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TitlePanel, Me.Panel1, Me.GroupBox1, Me.GroupBox2, Me.Panel2, Me.Panel3, Me.Panel6, Me.NotePad, Me.StatusStrip1})
        Me.Size = New System.Drawing.Size(790, 615)
        Me.Text = "RalbeRel Feed-Rate Calculator"
    End Sub
End Class
