Public Class formPleaseWait
    ''' <summary>
    ''' Starts False and is Public, so code outside this form can set it.
    ''' </summary>
    Public ShouldClose As Boolean
End Class
