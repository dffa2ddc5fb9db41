''' <summary>
''' Declares the form's shared state as plain fields: Boolean flags, plus a FormState and an Integer
''' zoom kept for restoring.
''' </summary>
Public Class formNotes
    'Universal variables
    Public deletedRecord As Boolean
    Public loadOnce As Boolean
    Public alreadyActivated As Boolean
    Public hasChanged As Boolean
    Public ignoreCloseDialogs As Boolean
    Public allDoneLoading As Boolean
    Public isNewNote As Boolean
    Public startAllowingUndo As Boolean

    Friend bgMode As Boolean
    ''' <summary>
    ''' These restore fields are Friend, so only this assembly can reach them.
    ''' </summary>
    Friend restoreState As FormState
    Friend restoreZoom As Integer
    Friend isRestoring As Boolean
End Class
