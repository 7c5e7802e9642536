<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddMaterial
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MaterialName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Index As System.Windows.Forms.TextBox
    Friend WithEvents Message As System.Windows.Forms.Label
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MaterialName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Index = New System.Windows.Forms.TextBox()
        Me.Message = New System.Windows.Forms.Label()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "Material"
        '
        'MaterialName
        '
        Me.MaterialName.Location = New System.Drawing.Point(130, 12)
        Me.MaterialName.Size = New System.Drawing.Size(150, 20)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Text = "Machinability Index"
        '
        'Index
        '
        Me.Index.Location = New System.Drawing.Point(130, 40)
        Me.Index.Size = New System.Drawing.Size(80, 20)
        '
        'Message
        '
        Me.Message.AutoSize = True
        Me.Message.ForeColor = System.Drawing.Color.Red
        Me.Message.Location = New System.Drawing.Point(12, 70)
        Me.Message.Text = "Enter a name and an index above 0."
        Me.Message.Visible = False
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(110, 95)
        Me.AddButton.Size = New System.Drawing.Size(80, 25)
        Me.AddButton.Text = "Add"
        '
        'Cancel
        '
        Me.Cancel.Location = New System.Drawing.Point(200, 95)
        Me.Cancel.Size = New System.Drawing.Size(80, 25)
        Me.Cancel.Text = "Cancel"
        '
        'AddMaterial
        '
        Me.AcceptButton = Me.AddButton
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(300, 132)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.MaterialName, Me.Label2, Me.Index, Me.Message, Me.AddButton, Me.Cancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Material"
    End Sub
End Class
