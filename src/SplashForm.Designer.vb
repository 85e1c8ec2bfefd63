<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class SplashForm

    Private components As System.ComponentModel.IContainer

    Friend WithEvents DoubleBufferPicture2 As AppIconHolder
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'Timer2
        '
        Me.Timer2.Interval = 30
        '
        'SplashForm
        '
        Me.ClientSize = New System.Drawing.Size(400, 260)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SplashForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        AddHandler Me.Load, AddressOf SplashForm_Load
        AddHandler Me.Timer1.Tick, AddressOf Timer1_Tick
        AddHandler Me.Timer2.Tick, AddressOf Timer2_Tick
    End Sub

End Class
