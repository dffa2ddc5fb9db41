<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class formPrint
    Inherits DevComponents.DotNetBar.Office2007Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents btnPrintChapters As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPrintCharacters As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPrintNotes As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPrintSubplots As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPrintSynopsis As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPrintManuscript As DevComponents.DotNetBar.ButtonX
    Friend WithEvents listChapters As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnPreviewCharacters As DevComponents.DotNetBar.ButtonX
    Friend WithEvents listCharacters As System.Windows.Forms.CheckedListBox
    Friend WithEvents listNotes As System.Windows.Forms.CheckedListBox
    Friend WithEvents listSubplots As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnPreviewChapters As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPreviewNotes As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPreviewSubplots As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPrintGraph As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents btnOk As DevComponents.DotNetBar.ButtonX
    Friend WithEvents chkPrintTitle As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents btnPreviewGraph As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPreviewManuscript As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPreviewSynopsis As DevComponents.DotNetBar.ButtonX
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents chkManuscript As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkSynopsis As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkTitlePage As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkGraph As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
End Class
