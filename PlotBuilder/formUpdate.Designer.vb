<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formUpdate
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents chkAutoUpdate As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents btnSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend components As System.ComponentModel.IContainer
End Class
