Public Class formOptions
    'This variable will be used to see if the user has made any changes to his options, if the answer is yes, then
    'the program will ask the user if he wants to save his changes.
    Public originalValue As Boolean
    Public userClicked As Boolean
End Class
