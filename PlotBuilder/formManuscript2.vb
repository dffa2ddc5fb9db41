' Declares state shared across the partial form class: public Boolean flags for loading,
' activation, first-time setup, one-time loading and undo permission, a change marker, and
' assembly-visible fields.
Imports TXTextControl
Imports Keyoti.RapidSpell
Imports System.IO.Path
Imports Keyoti.RapidSpell.Common
Imports DevComponents.DotNetBar

Partial Public Class formManuscript2

    ''' <summary>
    ''' Every Boolean flag here starts False when a form instance is created.
    ''' </summary>
    Public allDoneLoading As Boolean
    Public alreadyActivated As Boolean
    Public firstTimeSetup As Boolean
    Public loadOnce As Boolean
    Public startAllowingUndo As Boolean
    ''' <summary>
    ''' Declared without a type, so it is an Object that starts as Nothing rather than False.
    ''' </summary>
    Public hasChanged
    Friend pm As String
    Friend pn As String
    Friend po As String
    Friend pp As String
    Friend pq As Integer
    Friend pr As Integer
    Friend ps As Integer
    Friend pt As Point
    Friend pu As Integer
    Friend pv As Integer
    Friend pw As String
    Friend px As Integer
    Friend py As Integer
    Friend pz As FormState
    Friend qa As Boolean
    Friend qb As Boolean
    Friend qc As formPleaseWait
    Friend qd As Integer
    Friend qn As Boolean
    Friend qo As Boolean
    Friend qp As Boolean
    Friend qq As Boolean
    Friend qr As Integer
    Friend qt As Boolean
    Friend qu
End Class
