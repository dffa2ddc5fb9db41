''' <summary>
''' The label that formMain places on its plot area (newLabel, dynamicLabel).
''' </summary>
Public Class LabelXResizable
    Inherits DevComponents.DotNetBar.LabelX

End Class
