''' <summary>
''' Declares the formDebug class, which adds no fields, methods or behaviour of its own.
''' </summary>
Public Class formDebug

End Class
