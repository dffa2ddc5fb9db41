''' <summary>
''' The tree of chapters, subplots, characters and notes on formMain.
''' </summary>
Public Class CustomTreeView
    Inherits TreeView

End Class
