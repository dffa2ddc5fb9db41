' Holds formMain's form-wide state as plain fields, visible to every part of this partial class:
' tree-view origin and drag flags, autocomplete lists, clipboard text, screenshot sizes and tree
' node image indices.
Imports PBDotCom
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Public Class formMain
    Public calledFromChaptersTreeView As Boolean
    Public calledFromSubplotsTreeView As Boolean
    Public calledFromCharTreeView As Boolean
    Public calledFromNoteTreeView As Boolean
    Public insertIntoFolder As Boolean
    Public ignoreSaveCoords As Boolean
    Public draggedOutOfNode As Boolean
    Public isAboveFolder As Boolean
    Public movingSubPlot As Boolean
    ''' <summary>
    ''' ArrayList fields stay Nothing until something assigns them, so each must be checked before
    ''' use.
    ''' </summary>
    Public autoCompleteTransitionList As ArrayList
    Public autoCompleteSceneListStart As ArrayList
    ''' <summary>
    ''' -1 is the WinForms image index meaning no image from the ImageList.
    ''' </summary>
    Public Const NOIMAGE As Integer = -1
    Public autoCompleteCharacterList As ArrayList
    Public hasSubPlot As Boolean
    Public movingPin As Boolean
    Public autoCompleteSceneList As ArrayList
    Public hasPin As Boolean
    Public excitementContextID As String
    Public lastScreenShotHeight As Integer
    Public lastScreenShotWidth As Integer
    Public isFromPBClipboard As Boolean
    Public PBClipBoardText As String
    Public currentNodeDrawLinePosition As Integer

    ''Custom ImageIndices for the TreeNodes.
    Public Const CharacterNodeImageIndex As Integer = 4
    ''' <summary>
    ''' These values index into an ImageList, so they must follow the order of its images.
    ''' </summary>
    Public Const NoteNodeImageIndex As Integer = 3
    Public Const FolderNodeImageIndex As Integer = 1
    Public Const ChapterNodeImageIndex As Integer = 6
    Public Const SubplotNodeImageIndex As Integer = 7

    Public showManuscriptButton As Boolean

    Public runFormStateLoadOnce As Boolean

    ''' <summary>
    ''' Friend limits these two fields to this assembly, unlike the Public fields above.
    ''' </summary>
    Friend stateCounter As Integer
    Friend currentFormState As FormState

End Class
