''' <summary>
''' Enum zum Festlegen des Sortierkriteriums
''' </summary>
''' <remarks></remarks>
Public Enum DatenSortierenNach
    ''' <summary>
    ''' Each member matches one of the four string properties of clsDatensatz and can serve as a
    ''' sort key for those records.
    ''' </summary>
    Lockadresse
    SpeedSteps
    Format
    Name
End Enum

''' <summary>
''' Vorlage des Datensatzes. Die Daten werden in geschützten Feldern gehalten und über Properties zugänglich gemacht.
''' </summary>
''' <remarks></remarks>
<Serializable()> _
Public Class clsDatensatz
    ''' <summary>
    ''' All four values are kept as plain strings, with no parsing or range check. Subclasses can
    ''' reach them directly because they are Protected.
    ''' </summary>
    Protected myLokadresse As String
    Protected mySpeedSteps As String
    Protected myFormat As String
    Protected myName As String

    ''' <summary>
    ''' Leaves every field Nothing until it is assigned through the properties.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(ByVal Lokadresse As String, ByVal SpeedSteps As String, ByVal Format As String, ByVal Name As String)
        myLokadresse = Lokadresse
        mySpeedSteps = SpeedSteps
        myFormat = Format
        myName = Name
    End Sub

    Public Overridable Property Lokadresse() As String
        Get
            Return myLokadresse
        End Get
        Set(ByVal value As String)
            myLokadresse = value
        End Set
    End Property

    Public Overridable Property SpeedSteps() As String
        Get
            Return mySpeedSteps
        End Get
        Set(ByVal value As String)
            mySpeedSteps = value
        End Set
    End Property

    Public Overridable Property Format() As String
        Get
            Return myFormat
        End Get
        Set(ByVal value As String)
            myFormat = value
        End Set
    End Property

    Public Overridable Property Name() As String
        Get
            Return myName
        End Get
        Set(ByVal value As String)
            myName = value
        End Set
    End Property

    ''' <summary>
    ''' Builds the text as address, colon, speed steps, comma and space, then format. Name is left
    ''' out. For example, address 3, steps 28 and format A give "3:28, A".
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Lokadresse & ":" & SpeedSteps & ", " & Format
    End Function

End Class
