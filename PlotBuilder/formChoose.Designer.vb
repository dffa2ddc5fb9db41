<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formChoose
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend components As System.ComponentModel.IContainer
    Friend WithEvents btnScreenplay As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnNovel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnCustom As DevComponents.DotNetBar.ButtonX
End Class
