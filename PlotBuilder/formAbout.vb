''' <summary>
''' Declares formAbout with no fields, properties or methods of its own.
''' </summary>
Public Class formAbout


End Class
