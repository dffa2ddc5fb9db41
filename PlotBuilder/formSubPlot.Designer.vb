Imports DevComponents.DotNetBar


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formSubPlot
    Inherits DevComponents.DotNetBar.Office2007RibbonForm


    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnExport As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents txtSummary As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents rbFormat As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents btnQuickSave As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnBarFormatting As TXTextControl.ButtonBar
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents btnEvents As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnAdvancement As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtMisc As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btnDeleteNew As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TextControl1 As TXTextControl.TextControl
    Friend WithEvents btnMisc As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lblHeader As DevComponents.DotNetBar.LabelX
    Friend WithEvents ControlContainerItem3 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents RapidSpellAYTDialogCoupler1 As Keyoti.RapidSpell.RapidSpellAYTDialogCoupler
    Friend WithEvents TxTextControlAdapter_DIALOG As Keyoti.RapidSpell.TXTextControlAdapter
    Friend WithEvents RapidSpellDialog1 As Keyoti.RapidSpell.RapidSpellDialog
    Friend WithEvents TxTextControlAdapter_AYT As Keyoti.RapidSpell.TXTextControlAdapter
    Friend WithEvents btnShortcutE As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnShortcutL As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnShortcutR As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonBarShortcuts As System.Windows.Forms.GroupBox
    Friend WithEvents btnShortcutUJ As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnParagraphFormat As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RapidSpellAsYouType1 As Keyoti.RapidSpell.RapidSpellAsYouType
    Friend WithEvents btnShortcutU As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnShortcutI As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnShortcutB As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ItemContainer7 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents buttonReplace As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar1 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents buttonSpellCheck As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar4 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents buttonFind As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonCopy As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonTabItem1 As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents Office2007StartButton1 As DevComponents.DotNetBar.Office2007StartButton
    Friend WithEvents ItemContainer4 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents buttonPaste As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents buttonCut As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar5 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents txtAdvancement As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtEvents As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btnDelete As DevComponents.DotNetBar.ButtonX
    Friend components As System.ComponentModel.IContainer
    Friend WithEvents btnCancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnOkay As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ColorPickerButton2 As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents RibbonControl1 As DevComponents.DotNetBar.RibbonControl
    Friend WithEvents RibbonPanel1 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents ColorPickerButton1 As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ComboItem9 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem10 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem11 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem7 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem8 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem15 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem16 As DevComponents.Editors.ComboItem
    Friend WithEvents TextControlMerge As TXTextControl.TextControl
    Friend WithEvents ComboItem12 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem13 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem14 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents btnPreview As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnSetup As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnClose As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer3 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents btnPrint As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents btnUndo As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnRedo As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
End Class
