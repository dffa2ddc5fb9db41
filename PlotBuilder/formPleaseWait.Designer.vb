<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class formPleaseWait
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ProgressBarX1 As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
