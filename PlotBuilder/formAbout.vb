''' <summary>
''' Controls live in the designer partial; this part adds no behaviour.
''' </summary>
Public Class formAbout


End Class
