''' <summary>
''' The saved state of a form; the forms hold one in a field and read none of its members yet.
''' </summary>
Public Class FormState

End Class
