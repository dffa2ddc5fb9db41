Partial Public Class formStatistics : Inherits DevComponents.DotNetBar.Office2007Form
    
    ''' <summary>
    ''' Friend scope lets code in the same assembly set this title.
    ''' </summary>
    Friend myManuscriptTitle As String

End Class
