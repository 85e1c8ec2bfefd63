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

End Class
