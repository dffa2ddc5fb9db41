''' <summary>
''' Holds one public Boolean, ShouldClose, that any other code can set.
''' </summary>
Public Class formPleaseWait
    Public ShouldClose As Boolean
End Class
