<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formStatistics
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents btnSave As DevComponents.DotNetBar.ButtonX

    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents lblCharsWith As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblCharsWithout As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblWords As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPages As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblLines As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblParagraphs As DevComponents.DotNetBar.LabelX
    'Required by the Windows Form Designer
    Friend WithEvents components As System.ComponentModel.IContainer
End Class
