' Declares the flags, counters, saved text and helper objects that the other parts of this partial
' form class share, along with a Windows message constant.
Partial Class formChapter

    Public ignoreCloseDialogs As Boolean
    Public startAllowingUndo As Boolean
    Public allDoneLoading As Boolean
    Public alreadyActivated As Boolean
    Public hasChanged As Boolean
    Public deletedRecord As Boolean
    Public loadOnce As Boolean

    Friend isFormatting_prevState As Boolean
    Friend isFormatting2 As Boolean
    Friend tabOrder As Integer
    Friend ChapterNumIsChanging As Boolean

    Friend cropState As Integer
    Friend textOrig As String
    Friend textOrig_SD As String

    ''' <summary>
    ''' Windows sends message number 0x218 to windows when the power state changes, such as on
    ''' suspend or resume.
    ''' </summary>
    Friend Const WM_POWERBROADCAST As Integer = &H218
    'for screenwriting formatting
    Friend isDirty As Boolean
    Friend currentElement As String

    ''CLASSES
    Friend cMU As ManuscriptUtils
    Friend formState As FormState

End Class
