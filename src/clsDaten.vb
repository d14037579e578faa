Imports System.Xml.Serialization
Imports System.IO

''' <summary>
''' Repräsentiert die Liste der Datensätze der Lokdatenbank
''' </summary>
''' <remarks></remarks>
<Serializable()> _
Public Class clsDaten
    Inherits List(Of clsDatensatz)
    ''' <summary>
    ''' Holds the record that DatenBearbeiten is looking for, because IndexFinder, used as a
    ''' predicate, receives only the list element. The field is not cleared afterwards.
    ''' </summary>
    Private myAktuellerDatensatz As clsDatensatz

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Legt einen neuen Datensatz an
    ''' </summary>
    Public Function NeuerDatensatz() As Boolean
        ' Beim Lesen aus der Zentrale kommt der Datensatz aus den Empf-Feldern von frmHaupt.
        If frmHaupt.DatenLesen = False Then
            Dim neueadr As clsDatensatz
            Dim frmNeuerDatensatz As New frmNeuerDatensatz
            ' The dialog gets LokadresseChecken as a delegate so it can test an entered address
            ' against the records already in the list. A Nothing result adds nothing and leads to
            ' False.
            neueadr = frmNeuerDatensatz.NeueDaten(New LokadresseCheckenDelegate(AddressOf Me.LokadresseChecken))
            If Not neueadr Is Nothing Then
                Me.Add(neueadr)
                Return True
            End If
        Else
            ' In read mode no duplicate check runs, so an address already in the list can be added
            ' again.
            Me.Add(New clsDatensatz(frmHaupt.EmpfLokadresse, frmHaupt.EmpfSpeedSteps, frmHaupt.EmpfFormat, frmHaupt.EmpfName))
            Return True
        End If
        Return False
    End Function

    Public Delegate Function LokadresseCheckenDelegate(ByVal Lokadresse As String) As Boolean

    ''' <summary>
    ''' Addresses are compared as strings, so "3" and "03" count as different. An empty list gives
    ''' False.
    ''' </summary>
    Public Function LokadresseChecken(ByVal Lokadresse As String) As Boolean
        For Each dato As clsDatensatz In Me
            If dato.Lokadresse = Lokadresse Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Bearbeitet einen Datensatz
    ''' </summary>
    Public Function DatenBearbeiten(ByVal adr As clsDatensatz) As Boolean
        Dim idx As Integer
        Dim newadr As clsDatensatz
        myAktuellerDatensatz = adr
        ' IndexFinder compares by reference with Is, so a record with equal fields but a different
        ' instance gives -1, and the dialog never opens.
        idx = FindIndex(AddressOf Me.IndexFinder)
        If idx > -1 Then
            Dim frmBearbeiten As New frmNeuerDatensatz
            newadr = frmBearbeiten.DatensatzBearbeiten(adr)
            If Not newadr Is Nothing Then
                ' The returned record is stored at the same index, so the list order is kept.
                Me(idx) = newadr
                Return True
            End If
        End If
        Return False
    End Function

    Private Function IndexFinder(ByVal adr As clsDatensatz) As Boolean
        Return adr Is myAktuellerDatensatz
    End Function

    ''' <summary>
    ''' Schreibt die XML-Datei der Lokdatenbank
    ''' </summary>
    Public Sub XMLSerialize(ByVal Dateiname As String)
        Dim mySerializer As XmlSerializer = New XmlSerializer(GetType(clsDaten))
        ' Using closes the file even if Serialize throws.
        Using myWriter As StreamWriter = New StreamWriter(Dateiname)
            mySerializer.Serialize(myWriter, Me)
        End Using
    End Sub

    ''' <summary>
    ''' Liest die XML-Datei der Lokdatenbank ein.
    ''' </summary>
    Public Shared Function XmlDeserialize(ByVal Dateiname As String) As clsDaten
        Dim mySerializer As XmlSerializer = New XmlSerializer(GetType(clsDaten))
        Using leser As StreamReader = New StreamReader(Dateiname)
            ' Returning inside Using still disposes the reader. XML that does not match the type
            ' makes Deserialize throw.
            Return DirectCast(mySerializer.Deserialize(leser), clsDaten)
        End Using
    End Function

End Class
