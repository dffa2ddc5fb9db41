Partial Public Class formUpdate

    ''' <summary>
    ''' newVersion stays Nothing and loaded stays False until assigned.
    ''' </summary>
    Friend loaded As Boolean
    Friend newVersion As String
End Class
