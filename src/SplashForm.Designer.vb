<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class SplashForm

    Private components As System.ComponentModel.IContainer

    Friend WithEvents DoubleBufferPicture2 As AppIconHolder
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

End Class
