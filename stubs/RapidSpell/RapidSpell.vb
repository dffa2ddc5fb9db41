' Stand-in for Keyoti RapidSpell, a commercial WinForms spell-checking library that no registry
' here serves. It holds only the types that PlotBuilder names, each a plain
' System.Windows.Forms or System.ComponentModel type, so that the forms can be created and shown.
Namespace Keyoti.RapidSpell

    Public Class RapidSpellDialog
        Inherits System.ComponentModel.Component
    End Class

    Public Class RapidSpellAsYouType
        Inherits System.ComponentModel.Component
    End Class

    Public Class RapidSpellAYTDialogCoupler
        Inherits System.ComponentModel.Component
    End Class

    Public Class TXTextControlAdapter
        Inherits System.ComponentModel.Component
    End Class

    Public Class AYTTextBox
        Inherits System.Windows.Forms.TextBox
    End Class

End Namespace

Namespace Keyoti.RapidSpell.Grid

    Public Class DataGridView_AYT_Manager
        Inherits System.ComponentModel.Component
    End Class

End Namespace
