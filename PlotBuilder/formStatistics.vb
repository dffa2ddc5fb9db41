Partial Public Class formStatistics : Inherits DevComponents.DotNetBar.Office2007Form
    
    ''' <summary>
    ''' Friend, so only code in this assembly can read or set it; Nothing until assigned.
    ''' </summary>
    Friend myManuscriptTitle As String

End Class
