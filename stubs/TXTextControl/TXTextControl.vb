' Stand-in for TX Text Control, a commercial WinForms word-processing library that no registry
' here serves. It holds only the types that PlotBuilder names, each a plain
' System.Windows.Forms control, so that the forms can be created and shown.
Namespace TXTextControl

    Public Class TextControl
        Inherits System.Windows.Forms.Control
    End Class

    Public Class ButtonBar
        Inherits System.Windows.Forms.Control
    End Class

    Public Class RulerBar
        Inherits System.Windows.Forms.Control
    End Class

    Public Class StatusBar
        Inherits System.Windows.Forms.Control
    End Class

End Namespace
