Public Class formOptions
    'This variable will be used to see if the user has made any changes to his options, if the answer is yes, then
    'the program will ask the user if he wants to save his changes.
    Public originalValue As Boolean
    ''' <summary>
    ''' Starts False with each new instance; being Public, any other form can set it.
    ''' </summary>
    Public userClicked As Boolean
End Class
