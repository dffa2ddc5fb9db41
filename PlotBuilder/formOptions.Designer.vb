<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class formOptions
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents chkUseLastFile As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents btnDeleteManuscript As DevComponents.DotNetBar.ButtonX
    Friend WithEvents chkAutoComplete As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkAutoCaps As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkUseAutoSave As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents btnAeroGlass As DevComponents.DotNetBar.ButtonX
    Private components As System.ComponentModel.IContainer
    Friend WithEvents btnIgnoreOffset As DevComponents.DotNetBar.ButtonX
    Friend WithEvents chkIgnoreDouble As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents btnOpenBackup As DevComponents.DotNetBar.ButtonX
    Friend WithEvents chkShowChapterLabels As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkShowChapterTips As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkBlack As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents btnSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents chkOpenNewChapter As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkOpenNewSubPlot As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkSilver As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel6 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel7 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents chkBlue As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkAsYouType As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
End Class
