Public Class formRename
    ''' <summary>
    ''' Starts False for each new instance of this dialog, so any check sees False first.
    ''' </summary>
    Public loadOnce As Boolean
End Class
