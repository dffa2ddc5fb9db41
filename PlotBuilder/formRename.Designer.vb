<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class formRename
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnDelete As DevComponents.DotNetBar.ButtonX
    Private components As System.ComponentModel.IContainer
    Friend WithEvents btnCancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtNewName As DevComponents.DotNetBar.Controls.TextBoxX

End Class
