<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddChangeCurrency
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CurrName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ConvRate As System.Windows.Forms.TextBox
    Friend WithEvents Message As System.Windows.Forms.Label
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CurrName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ConvRate = New System.Windows.Forms.TextBox()
        Me.Message = New System.Windows.Forms.Label()
        Me.OK = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "Currency Name"
        '
        'CurrName
        '
        Me.CurrName.Location = New System.Drawing.Point(150, 12)
        Me.CurrName.Size = New System.Drawing.Size(130, 20)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Text = "Units per US Dollar"
        '
        'ConvRate
        '
        Me.ConvRate.Location = New System.Drawing.Point(150, 40)
        Me.ConvRate.Size = New System.Drawing.Size(80, 20)
        '
        'Message
        '
        Me.Message.AutoSize = True
        Me.Message.ForeColor = System.Drawing.Color.Red
        Me.Message.Location = New System.Drawing.Point(12, 70)
        Me.Message.Text = "Enter a name and a rate above 0."
        Me.Message.Visible = False
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(110, 95)
        Me.OK.Size = New System.Drawing.Size(80, 25)
        Me.OK.Text = "OK"
        '
        'Cancel
        '
        Me.Cancel.Location = New System.Drawing.Point(200, 95)
        Me.Cancel.Size = New System.Drawing.Size(80, 25)
        Me.Cancel.Text = "Cancel"
        '
        'AddChangeCurrency
        '
        Me.AcceptButton = Me.OK
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(300, 132)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.CurrName, Me.Label2, Me.ConvRate, Me.Message, Me.OK, Me.Cancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Currency"
    End Sub
End Class
