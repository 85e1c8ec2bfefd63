<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class MenuForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents CloseLabel As System.Windows.Forms.Label
    Friend WithEvents CommandOne As CommandButton
    Friend WithEvents CommandTwo As CommandButton
    Friend WithEvents CommandThree As CommandButton
    Friend WithEvents BufferLabelOne As BufferLabel
    Friend WithEvents BufferLabelTwo As BufferLabel
    Friend WithEvents AppIcon As AppIconHolder
    Friend WithEvents BufferLabelThree As BufferLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.CloseLabel = New System.Windows.Forms.Label()
        Me.CommandOne = New CommandButton()
        Me.CommandTwo = New CommandButton()
        Me.CommandThree = New CommandButton()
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
        'CommandOne
        '
        Me.CommandOne.Image = Global.___codefort.My.Resources.cmd_1
        Me.CommandOne.Location = New System.Drawing.Point(20, 30)
        Me.CommandOne.Name = "CommandOne"
        Me.CommandOne.Size = New System.Drawing.Size(200, 48)
        '
        'CommandTwo
        '
        Me.CommandTwo.Image = Global.___codefort.My.Resources.cmd_3
        Me.CommandTwo.Location = New System.Drawing.Point(20, 86)
        Me.CommandTwo.Name = "CommandTwo"
        Me.CommandTwo.Size = New System.Drawing.Size(200, 48)
        '
        'CommandThree
        '
        Me.CommandThree.Image = Global.___codefort.My.Resources.cmd_2
        Me.CommandThree.Location = New System.Drawing.Point(20, 142)
        Me.CommandThree.Name = "CommandThree"
        Me.CommandThree.Size = New System.Drawing.Size(200, 48)
        '
        'MenuForm
        '
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(240, 210)
        Me.Controls.Add(Me.CloseLabel)
        Me.Controls.Add(Me.CommandOne)
        Me.Controls.Add(Me.CommandTwo)
        Me.Controls.Add(Me.CommandThree)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MenuForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()
        AddHandler Me.Load, AddressOf MenuForm_Load
        AddHandler Me.MouseDown, AddressOf MenuForm_MouseDown
        AddHandler Me.CloseLabel.Click, AddressOf CloseLabel_Click
        AddHandler Me.CloseLabel.MouseMove, AddressOf setTextColorOnMouseMove
        AddHandler Me.CloseLabel.MouseLeave, AddressOf setTextColorLeave
        AddHandler Me.CommandOne.Click, AddressOf CommandOne_Click
        AddHandler Me.CommandTwo.Click, AddressOf CommandTwo_Click
        AddHandler Me.CommandThree.Click, AddressOf CommandThree_Click
        AddHandler Me.CommandOne.MouseEnter, AddressOf cmd1_MouseOver
        AddHandler Me.CommandOne.MouseLeave, AddressOf cmd1_MouseOut
        AddHandler Me.CommandTwo.MouseEnter, AddressOf cmd2_MouseOver
        AddHandler Me.CommandTwo.MouseLeave, AddressOf cmd2_MouseOut
        AddHandler Me.CommandThree.MouseEnter, AddressOf cmd3_MouseOver
        AddHandler Me.CommandThree.MouseLeave, AddressOf cmd3_MouseOut
    End Sub

End Class
