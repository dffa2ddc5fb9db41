''' <summary>
''' Controls are declared in the designer partial; this half adds no code.
''' </summary>
Public Class formDebug

End Class
