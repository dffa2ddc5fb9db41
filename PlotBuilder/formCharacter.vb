Partial Class formCharacter

    ''' <summary>
    ''' These Public flags are readable and writable by any code holding a form reference, and each
    ''' starts as False until assigned.
    ''' </summary>
    Public isNewCharacter As Boolean
    Public loadOnce As Boolean
    Public deletedRecord As Boolean
    Public alreadyActivated As Boolean
    Public hasChanged As Boolean
    Public startAllowingUndo As Boolean
    ''' <summary>
    ''' Starts as Nothing until assigned.
    ''' </summary>
    Public activeTextBox As String
    Public ignoreCloseDialogs As Boolean
    Public allDoneLoading As Boolean

    ''' <summary>
    ''' Friend fields are visible only within this assembly, and these integers start at 0.
    ''' </summary>
    Friend tabOrder As Integer
    Friend cropState As Integer

    Friend formState As FormState
    Friend currentSection As Integer

    'vars passed back to open form
    Friend cancelledNewCharacter As Boolean
    Friend implementChanges As Boolean

End Class
