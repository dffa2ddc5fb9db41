''' <summary>
''' Holds editor state as plain fields with no logic of its own: novel and screenplay element names,
''' capitalisation and spacing flags, paragraph and line positions, a saved selection and toolbar
''' controls. Nothing here checks that these values agree, so callers must keep them consistent.
''' </summary>
Public Class ManuscriptUtils
    Public currentNovelElement As String
    Public useCapitals, ignoreNextSpace, firstTimeSpace As Boolean
    Public currentScreenplayElement As String
    Public myTitlePageButton As DevComponents.DotNetBar.ButtonX

    Friend scenario, Language, currentparagraphtext As String

    Friend inputconnect As Boolean
    Friend connect1 As Boolean
    Friend connect2 As Boolean
    Friend currentparagraph As Integer
    Friend currentline As Integer
    Friend textaddition, batchreplace As Boolean

    ''' <summary>
    ''' WithEvents lets methods of this class handle these controls' events through Handles clauses.
    ''' </summary>
    Public WithEvents myNovelElement As DevComponents.DotNetBar.ComboBoxItem
    Public WithEvents myScreenplayElement As DevComponents.DotNetBar.ComboBoxItem


    Public WithEvents myTextControl As TXTextControl.TextControl


    Friend allowsame As Boolean
    Friend flagset As Boolean

    Friend LastPosY, LastHeight As Integer

    Friend myselected_start, myselected_length, myselected_length_orig As Integer
    Friend PBposition As Point
End Class
