' Declares state fields shared across this partial form class; the only values set here are
' initial defaults.
Imports Keyoti.RapidSpell
Imports TXTextControl
Imports DevComponents.DotNetBar

Partial Public Class formSynopsis
#Region "Dim Events"

    Public allDoneLoading As Boolean = False
    Public startAllowingUndo As Boolean = False
    ''' <summary>
    ''' With no initializer this Boolean starts False, like the flags set explicitly above.
    ''' </summary>
    Public alreadyActivated As Boolean
    ''' <summary>
    ''' Starts as Nothing rather than an empty string.
    ''' </summary>
    Public activeTextBox As String
    Public loadOnce As Boolean = False
    Public doOnce As Boolean = False

#End Region

    Friend CurrentFontSize As Integer
    Friend NewState As FormState
    Friend dlgLoad As Integer
    Friend TimerTick As Integer
    Friend setupBars As Boolean

End Class
