<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class ModeSelectForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents CloseLabel As System.Windows.Forms.Label
    Friend WithEvents CommandOne As CommandButton
    Friend WithEvents CommandTwo As CommandButton
    Friend WithEvents BufferLabelOne As BufferLabel
    Friend WithEvents BufferLabelTwo As BufferLabel
    Friend WithEvents AppIcon As AppIconHolder
    Friend WithEvents BufferLabelThree As BufferLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.CloseLabel = New System.Windows.Forms.Label()
        Me.CommandOne = New CommandButton()
        Me.CommandTwo = New CommandButton()
        Me.AddressBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'CloseLabel
        '
        Me.CloseLabel.AutoSize = True
        Me.CloseLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseLabel.ForeColor = GoodColor()
        Me.CloseLabel.Location = New System.Drawing.Point(220, 6)
        Me.CloseLabel.Name = "CloseLabel"
        Me.CloseLabel.Text = "X"
        '
        'AddressBox
        '
        Me.AddressBox.Location = New System.Drawing.Point(20, 30)
        Me.AddressBox.Name = "AddressBox"
        Me.AddressBox.Size = New System.Drawing.Size(200, 20)
        '
        'CommandOne
        '
        Me.CommandOne.Image = Global.___codefort.My.Resources.cmd_1
        Me.CommandOne.Location = New System.Drawing.Point(20, 60)
        Me.CommandOne.Name = "CommandOne"
        Me.CommandOne.Size = New System.Drawing.Size(200, 48)
        '
        'CommandTwo
        '
        Me.CommandTwo.Image = Global.___codefort.My.Resources.cmd_2
        Me.CommandTwo.Location = New System.Drawing.Point(20, 116)
        Me.CommandTwo.Name = "CommandTwo"
        Me.CommandTwo.Size = New System.Drawing.Size(200, 48)
        '
        'ModeSelectForm
        '
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(240, 184)
        Me.Controls.Add(Me.CloseLabel)
        Me.Controls.Add(Me.AddressBox)
        Me.Controls.Add(Me.CommandOne)
        Me.Controls.Add(Me.CommandTwo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ModeSelectForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()
        AddHandler Me.Load, AddressOf ModeSelectForm_Load
        AddHandler Me.MouseDown, AddressOf ModeSelectForm_MouseDown
        AddHandler Me.CloseLabel.Click, AddressOf CloseLabel_Click
        AddHandler Me.CloseLabel.MouseMove, AddressOf setTextColorOnMouseMove
        AddHandler Me.CloseLabel.MouseLeave, AddressOf setTextColorLeave
        AddHandler Me.CommandOne.Click, AddressOf CommandOne_Click
        AddHandler Me.CommandTwo.Click, AddressOf btn_esci_Click
        AddHandler Me.CommandOne.MouseEnter, AddressOf cmd1_MouseOver
        AddHandler Me.CommandOne.MouseLeave, AddressOf cmd1_MouseOut
        AddHandler Me.CommandTwo.MouseEnter, AddressOf cmd2_MouseOver
        AddHandler Me.CommandTwo.MouseLeave, AddressOf cmd2_MouseOut
    End Sub

End Class
