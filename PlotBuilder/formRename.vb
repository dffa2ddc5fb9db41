''' <summary>
''' Carries one public Boolean, loadOnce, like formNotes' field of that name.
''' </summary>
Public Class formRename
    Public loadOnce As Boolean
End Class
