Imports DevComponents.DotNetBar


Partial Public Class formSubPlot
#Region "Dim Events"

    ''' <summary>
    ''' Each Boolean flag here starts False, with or without an initializer, so every one reads as
    ''' unset until code in the class assigns it.
    ''' </summary>
    Public ignoreCloseDialogs As Boolean
    Public isNewSubplot As Boolean
    ''' <summary>
    ''' currentRow is Nothing until a row is assigned.
    ''' </summary>
    Public currentRow As DataRow
    Public alreadyActivated As Boolean
    Public hasChanged As Boolean
    Public deletedRecord As Boolean
    Public startAllowingUndo As Boolean = False
    Public activeTextBox As String
    Public allDoneLoading As Boolean = False
    Public loadOnce As Boolean = False

#End Region

    Friend NumLinesWhenPreSpellCheckIsPerformed As Integer
    Friend dLoad As Boolean
    Friend NewState As FormState
    Friend TimerTick As Integer
    Friend setupBars As Boolean
    Friend tempTimer As Integer

End Class
