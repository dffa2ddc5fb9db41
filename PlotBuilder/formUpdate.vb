Partial Public Class formUpdate

    Friend loaded As Boolean
    ''' <summary>
    ''' Starts as Nothing, not an empty string, until a value is assigned.
    ''' </summary>
    Friend newVersion As String
End Class
