''' <summary>
''' Holds an ID, a name and a checked flag.
''' </summary>
Public Class ListItem
    Public Property ID() As Integer
        Get
            Return intID
        End Get
        Set(ByVal Value As Integer)
            intID = Value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return strName
        End Get
        Set(ByVal Value As String)
            strName = Value
        End Set
    End Property

    Public Property Checked() As Boolean
        Get
            Return blnChecked
        End Get
        Set(ByVal Value As Boolean)
            blnChecked = Value
        End Set
    End Property


#Region "Dynamic Field"

    ''' <summary>
    ''' These back ID, Name and Checked, whose accessors add no checks, and other code in the
    ''' assembly may also set them directly. Until set, intID is 0, strName is Nothing and
    ''' blnChecked is False.
    ''' </summary>
    Friend intID As Integer
    Friend strName As String
    Friend blnChecked As Boolean

#End Region
End Class
