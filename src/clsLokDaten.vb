' Holds locomotive decoder records, each a flat set of string values for addresses, voltages,
' control parameters and 28 speed steps, in a list that can add, edit, sort and look up records.
' The list can also write itself to an XML file and read itself back. clsLokDaten is the list
' itself, so XmlSerializer writes its items as the file content, and XmlLokDeserialize returns a
' fresh list rather than filling an existing one. New records come either from an entry dialog,
' which is handed LokDecoderAdresseChecken as a delegate, or from values frmHaupt holds when its
' LokDatenLesen flag is True. Sorting and editing both go through a private field that must be set
' before the List method that reads it is called.
Imports System.Xml.Serialization
Imports System.IO

''' <summary>
''' Chooses the key for LokSortieren. Basisadresse is the enum's default value, so an unset sort
''' field sorts by address.
''' </summary>
Public Enum LokDatenSortierenNach
    Basisadresse
    Lokname
End Enum

''' <summary>
''' Vorlage des Lokdecoder-Datensatzes. Die Daten werden in geschützten Feldern gehalten und über Properties zugänglich gemacht.
''' Vorlagen findest Du in den Lok-Dokumentationen unter dem Kapitel Decoderprogrammierung bzw. TransferFunktion.
''' </summary>
''' <remarks></remarks>
<Serializable()> _
Public Class clsDecoderXML_Daten
    ' Beim Serialisieren erscheinen die öffentlichen Properties in der XML-Datei.
    Protected myBasisadresse As String
    Protected myLokname As String      ' Name des Lokdecoders bzw. der Lok in den Unterlagen von Roco, ESU, Viessmann etc.
    Protected myStartspannung As String ' KP 0-255 Startspannung beim Start der Lok (sehr empfindlicher Parameter)
    Protected myBeschleunigungsrate As String '(KI = 0-255, Beschleunigungsrate ist durch die Anzahl der Fahrstufen vorgegeben)
    Protected myBremsrate As String   '(KD = 0-255, Bremsrate ist durch die Anzahl der Fahrstufen vorgegeben)
    Protected myMaximalspannung As String      'max 0-255
    Protected myConfigDaten As String   '(auch Konfigdaten)
    Protected myKPLastregelparameter As String 'KP 0-255
    Protected myKILastregelparameter As String '(KI = 0-255, Ki ist durch die Anzahl der Fahrstufen vorgegeben)
    Protected myKDLastregelparameter As String   '(KD = 0-255, Kd ist durch die Anzahl der Fahrstufen vorgegeben)
    ''' <summary>
    ''' Like every field here, version and maker are plain strings. The 0-255 ranges noted above are
    ''' not checked anywhere in this class.
    ''' </summary>
    Protected myVersionLokdecoder As String
    Protected myLokdecoderHersteller As String

    ''' <summary>
    ''' The 28 speed-step values are separate fields rather than an array. Each gets its own public
    ''' property and thus its own XML element, Fahrstufe1 to Fahrstufe28.
    ''' </summary>
    Protected myFahrstufe1 As String
    Protected myFahrstufe2 As String
    Protected myFahrstufe3 As String
    Protected myFahrstufe4 As String
    Protected myFahrstufe5 As String
    Protected myFahrstufe6 As String
    Protected myFahrstufe7 As String
    Protected myFahrstufe8 As String
    Protected myFahrstufe9 As String
    Protected myFahrstufe10 As String
    Protected myFahrstufe11 As String
    Protected myFahrstufe12 As String
    Protected myFahrstufe13 As String
    Protected myFahrstufe14 As String
    Protected myFahrstufe15 As String
    Protected myFahrstufe16 As String
    Protected myFahrstufe17 As String
    Protected myFahrstufe18 As String
    Protected myFahrstufe19 As String
    Protected myFahrstufe20 As String
    Protected myFahrstufe21 As String
    Protected myFahrstufe22 As String
    Protected myFahrstufe23 As String
    Protected myFahrstufe24 As String
    Protected myFahrstufe25 As String
    Protected myFahrstufe26 As String
    Protected myFahrstufe27 As String
    Protected myFahrstufe28 As String

    ''' <summary>
    ''' Stored and serialized like the other values; nothing in this class computes it from the
    ''' speed steps.
    ''' </summary>
    Protected myMittlereSpannung As String

    ''' <summary>
    ''' XmlSerializer needs a public parameterless constructor to rebuild records when reading a
    ''' file. It leaves every field Nothing and then assigns the properties found in the XML.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Initialisiert die einzelnen Datensätze
    ''' </summary>
    ''' <param name="Basisadresse"></param>
    ''' <param name="Lokname"></param>
    ''' <param name="Startspannung"></param>
    ''' <param name="Beschleunigungsrate"></param>
    ''' <param name="Bremsrate"></param>
    ''' <param name="Maximalspannung"></param>
    ''' <param name="ConfigDaten"></param>
    ''' <param name="KPLastregelparameter"></param>
    ''' <param name="KILastregelparameter"></param>
    ''' <param name="KDLastregelparameter"></param>
    ''' <param name="VersionLokdecoder"></param>
    ''' <param name="LokdecoderHersteller"></param>
    ''' <param name="Fahrstufe1"></param>
    ''' <param name="Fahrstufe2"></param>
    ''' <param name="Fahrstufe3"></param>
    ''' <param name="Fahrstufe4"></param>
    ''' <param name="Fahrstufe5"></param>
    ''' <param name="Fahrstufe6"></param>
    ''' <param name="Fahrstufe7"></param>
    ''' <param name="Fahrstufe8"></param>
    ''' <param name="Fahrstufe9"></param>
    ''' <param name="Fahrstufe10"></param>
    ''' <param name="Fahrstufe11"></param>
    ''' <param name="Fahrstufe12"></param>
    ''' <param name="Fahrstufe13"></param>
    ''' <param name="Fahrstufe14"></param>
    ''' <param name="Fahrstufe15"></param>
    ''' <param name="Fahrstufe16"></param>
    ''' <param name="Fahrstufe17"></param>
    ''' <param name="Fahrstufe18"></param>
    ''' <param name="Fahrstufe19"></param>
    ''' <param name="Fahrstufe20"></param>
    ''' <param name="Fahrstufe21"></param>
    ''' <param name="Fahrstufe22"></param>
    ''' <param name="Fahrstufe23"></param>
    ''' <param name="Fahrstufe24"></param>
    ''' <param name="Fahrstufe25"></param>
    ''' <param name="Fahrstufe26"></param>
    ''' <param name="Fahrstufe27"></param>
    ''' <param name="Fahrstufe28"></param>
    ''' <param name="MittlereSpannung"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal Basisadresse As String, ByVal Lokname As String, ByVal Startspannung As String, ByVal Beschleunigungsrate As String, _
                ByVal Bremsrate As String, ByVal Maximalspannung As String, ByVal ConfigDaten As String, ByVal KPLastregelparameter As String, ByVal KILastregelparameter As String, ByVal KDLastregelparameter As String, _
                ByVal VersionLokdecoder As String, ByVal LokdecoderHersteller As String, _
                ByVal Fahrstufe1 As String, ByVal Fahrstufe2 As String, _
                ByVal Fahrstufe3 As String, ByVal Fahrstufe4 As String, ByVal Fahrstufe5 As String, ByVal Fahrstufe6 As String, ByVal Fahrstufe7 As String, ByVal Fahrstufe8 As String, _
                ByVal Fahrstufe9 As String, ByVal Fahrstufe10 As String, ByVal Fahrstufe11 As String, ByVal Fahrstufe12 As String, ByVal Fahrstufe13 As String, ByVal Fahrstufe14 As String, _
                ByVal Fahrstufe15 As String, ByVal Fahrstufe16 As String, ByVal Fahrstufe17 As String, ByVal Fahrstufe18 As String, ByVal Fahrstufe19 As String, ByVal Fahrstufe20 As String, _
                ByVal Fahrstufe21 As String, ByVal Fahrstufe22 As String, ByVal Fahrstufe23 As String, ByVal Fahrstufe24 As String, ByVal Fahrstufe25 As String, ByVal Fahrstufe26 As String, _
                ByVal Fahrstufe27 As String, ByVal Fahrstufe28 As String, ByVal MittlereSpannung As String)
        ' Copies the 41 arguments one to one into the fields. All parameters are strings passed by
        ' position, so two swapped arguments at a call site compile without complaint and land in
        ' the wrong fields. The call in NeuerLokDatensatz depends on this exact order.
        myBasisadresse = Basisadresse
        myLokname = Lokname
        myStartspannung = Startspannung
        myBeschleunigungsrate = Beschleunigungsrate
        myBremsrate = Bremsrate
        myMaximalspannung = Maximalspannung
        myConfigDaten = ConfigDaten
        ' KP, KI, KD sind "zeitlich nachgelagerte" Anlehnungen an originale deutsch-englische Formulierung in den Lokdecodern. 
        '  Im Endeffekt ist uns nur das Ergebnis wichtig!
        myKPLastregelparameter = KPLastregelparameter
        myKILastregelparameter = KILastregelparameter
        myKDLastregelparameter = KDLastregelparameter
        myVersionLokdecoder = VersionLokdecoder
        myLokdecoderHersteller = LokdecoderHersteller
        myFahrstufe1 = Fahrstufe1
        myFahrstufe2 = Fahrstufe2
        myFahrstufe3 = Fahrstufe3
        myFahrstufe4 = Fahrstufe4
        myFahrstufe5 = Fahrstufe5
        myFahrstufe6 = Fahrstufe6
        myFahrstufe7 = Fahrstufe7
        myFahrstufe8 = Fahrstufe8
        myFahrstufe9 = Fahrstufe9
        myFahrstufe10 = Fahrstufe10
        myFahrstufe11 = Fahrstufe11
        myFahrstufe12 = Fahrstufe12
        myFahrstufe13 = Fahrstufe13
        myFahrstufe14 = Fahrstufe14
        myFahrstufe15 = Fahrstufe15
        myFahrstufe16 = Fahrstufe16
        myFahrstufe17 = Fahrstufe17
        myFahrstufe18 = Fahrstufe18
        myFahrstufe19 = Fahrstufe19
        myFahrstufe20 = Fahrstufe20
        myFahrstufe21 = Fahrstufe21
        myFahrstufe22 = Fahrstufe22
        myFahrstufe23 = Fahrstufe23
        myFahrstufe24 = Fahrstufe24
        myFahrstufe25 = Fahrstufe25
        myFahrstufe26 = Fahrstufe26
        myFahrstufe27 = Fahrstufe27
        myFahrstufe28 = Fahrstufe28
        myMittlereSpannung = MittlereSpannung
    End Sub

#Region " Objektvariable und -properties der einzelnen Fahrstufen "
    ''' <summary>
    ''' Each public read/write property below becomes an XML element of the same name when
    ''' serialized. If one is renamed, older files still load, but that value stays Nothing because
    ''' XmlSerializer skips unknown elements.
    ''' </summary>
    Public Overridable Property Basisadresse() As String
        Get
            Return myBasisadresse
        End Get
        Set(ByVal value As String)
            myBasisadresse = value
        End Set
    End Property

    Public Overridable Property Lokname() As String
        Get
            Return myLokname
        End Get
        Set(ByVal value As String)
            myLokname = value
        End Set
    End Property

    Public Overridable Property Startspannung() As String
        Get
            Return myStartspannung
        End Get
        Set(ByVal value As String)
            myStartspannung = value
        End Set
    End Property

    Public Overridable Property Beschleunigungsrate() As String
        Get
            Return myBeschleunigungsrate
        End Get
        Set(ByVal value As String)
            myBeschleunigungsrate = value
        End Set
    End Property

    Public Overridable Property Bremsrate() As String
        Get
            Return myBremsrate
        End Get
        Set(ByVal value As String)
            myBremsrate = value
        End Set
    End Property

    Public Overridable Property Maximalspannung() As String
        Get
            Return myMaximalspannung
        End Get
        Set(ByVal value As String)
            myMaximalspannung = value
        End Set
    End Property

    Public Overridable Property ConfigDaten() As String
        Get
            Return myConfigDaten
        End Get
        Set(ByVal value As String)
            myConfigDaten = value
        End Set
    End Property

#Region " Einzelne Lastregelparameter "
    ''' <summary>
    ''' The three control parameters are stored exactly as given; nothing here relates them to the
    ''' number of speed steps.
    ''' </summary>
    Public Overridable Property KPLastregelparameter() As String
        Get
            Return myKPLastregelparameter
        End Get
        Set(ByVal value As String)
            myKPLastregelparameter = value
        End Set
    End Property

    Public Overridable Property KILastregelparameter() As String
        Get
            Return myKILastregelparameter
        End Get
        Set(ByVal value As String)
            myKILastregelparameter = value
        End Set
    End Property

    Public Overridable Property KDLastregelparameter() As String
        Get
            Return myKDLastregelparameter
        End Get
        Set(ByVal value As String)
            myKDLastregelparameter = value
        End Set
    End Property
#End Region
    Public Overridable Property VersionLokdecoder() As String
        Get
            Return myVersionLokdecoder
        End Get
        Set(ByVal value As String)
            myVersionLokdecoder = value
        End Set
    End Property

    Public Overridable Property LokdecoderHersteller() As String
        Get
            Return myLokdecoderHersteller
        End Get
        Set(ByVal value As String)
            myLokdecoderHersteller = value
        End Set
    End Property
#Region " Einzelne Fahrstufen "
    Public Overridable Property Fahrstufe1() As String
        Get
            Return myFahrstufe1
        End Get
        Set(ByVal value As String)
            myFahrstufe1 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe2() As String
        Get
            Return myFahrstufe2
        End Get
        Set(ByVal value As String)
            myFahrstufe2 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe3() As String
        Get
            Return myFahrstufe3
        End Get
        Set(ByVal value As String)
            myFahrstufe3 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe4() As String
        Get
            Return myFahrstufe4
        End Get
        Set(ByVal value As String)
            myFahrstufe4 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe5() As String
        Get
            Return myFahrstufe5
        End Get
        Set(ByVal value As String)
            myFahrstufe5 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe6() As String
        Get
            Return myFahrstufe6
        End Get
        Set(ByVal value As String)
            myFahrstufe6 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe7() As String
        Get
            Return myFahrstufe7
        End Get
        Set(ByVal value As String)
            myFahrstufe7 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe8() As String
        Get
            Return myFahrstufe8
        End Get
        Set(ByVal value As String)
            myFahrstufe8 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe9() As String
        Get
            Return myFahrstufe9
        End Get
        Set(ByVal value As String)
            myFahrstufe9 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe10() As String
        Get
            Return myFahrstufe10
        End Get
        Set(ByVal value As String)
            myFahrstufe10 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe11() As String
        Get
            Return myFahrstufe11
        End Get
        Set(ByVal value As String)
            myFahrstufe11 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe12() As String
        Get
            Return myFahrstufe12
        End Get
        Set(ByVal value As String)
            myFahrstufe12 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe13() As String
        Get
            Return myFahrstufe13
        End Get
        Set(ByVal value As String)
            myFahrstufe13 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe14() As String
        Get
            Return myFahrstufe14
        End Get
        Set(ByVal value As String)
            myFahrstufe14 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe15() As String
        Get
            Return myFahrstufe15
        End Get
        Set(ByVal value As String)
            myFahrstufe15 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe16() As String
        Get
            Return myFahrstufe16
        End Get
        Set(ByVal value As String)
            myFahrstufe16 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe17() As String
        Get
            Return myFahrstufe17
        End Get
        Set(ByVal value As String)
            myFahrstufe17 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe18() As String
        Get
            Return myFahrstufe18
        End Get
        Set(ByVal value As String)
            myFahrstufe18 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe19() As String
        Get
            Return myFahrstufe19
        End Get
        Set(ByVal value As String)
            myFahrstufe19 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe20() As String
        Get
            Return myFahrstufe20
        End Get
        Set(ByVal value As String)
            myFahrstufe20 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe21() As String
        Get
            Return myFahrstufe21
        End Get
        Set(ByVal value As String)
            myFahrstufe21 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe22() As String
        Get
            Return myFahrstufe22
        End Get
        Set(ByVal value As String)
            myFahrstufe22 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe23() As String
        Get
            Return myFahrstufe23
        End Get
        Set(ByVal value As String)
            myFahrstufe23 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe24() As String
        Get
            Return myFahrstufe24
        End Get
        Set(ByVal value As String)
            myFahrstufe24 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe25() As String
        Get
            Return myFahrstufe25
        End Get
        Set(ByVal value As String)
            myFahrstufe25 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe26() As String
        Get
            Return myFahrstufe26
        End Get
        Set(ByVal value As String)
            myFahrstufe26 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe27() As String
        Get
            Return myFahrstufe27
        End Get
        Set(ByVal value As String)
            myFahrstufe27 = value
        End Set
    End Property

    Public Overridable Property Fahrstufe28() As String
        Get
            Return myFahrstufe28
        End Get
        Set(ByVal value As String)
            myFahrstufe28 = value
        End Set
    End Property
#End Region
    Public Overridable Property MittlereSpannung() As String
        Get
            Return myMittlereSpannung
        End Get
        Set(ByVal value As String)
            myMittlereSpannung = value
        End Set
    End Property
#End Region


End Class

''' <summary>
''' Repräsentiert die Liste der Lokdatensätze
''' </summary>
''' <remarks></remarks>
<Serializable()> _
Public Class clsLokDaten
    Inherits List(Of clsDecoderXML_Daten)
    ''' <summary>
    ''' Sort key read by LokDatensatzVergleicher during LokSortieren. It is not written to the XML
    ''' file, because XmlSerializer writes only the items of a list type.
    ''' </summary>
    Private myLokSortierenNach As LokDatenSortierenNach
    ''' <summary>
    ''' Record that LokIndexFinder searches for. LokDatenBearbeiten sets it just before FindIndex,
    ''' and it keeps pointing at the last edited record afterwards.
    ''' </summary>
    Private myAktuellerLokDatensatz As clsDecoderXML_Daten

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Copies the references of the given records into a new list; the record objects themselves
    ''' are shared with the source, not cloned.
    ''' </summary>
    Public Sub New(ByVal collection As ICollection(Of clsDecoderXML_Daten))
        MyBase.New(collection)
    End Sub

    ''' <summary>
    ''' Vergleichsfunktion für das Sortieren
    ''' </summary>
    ''' <param name="x"></param>
    ''' <param name="y"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function LokDatensatzVergleicher(ByVal x As clsDecoderXML_Daten, ByVal y As clsDecoderXML_Daten) As Integer
        ' Any exception makes this return -1. String.Compare places a record whose key is
        ' Nothing first, and two such records count as equal.
        Try
            ' String.Compare is culture-sensitive and orders text, not numbers, for both keys.
            Select Case myLokSortierenNach
                Case LokDatenSortierenNach.Basisadresse
                    ' Addresses compare as text, character by character. With 3, 10 and 9 the
                    ' order becomes 10, 3, 9, because the first characters 1, 3 and 9 decide.
                    Return String.Compare(x.Basisadresse, y.Basisadresse)
                Case LokDatenSortierenNach.Lokname
                    Return String.Compare(x.Lokname, y.Lokname)
            End Select
        Catch ex As Exception
            Return -1
        End Try
    End Function


    ''' <summary>
    ''' Legt einen neuen Lokdatensatz an
    ''' </summary>
    ''' <remarks></remarks>
    Public Function NeuerLokDatensatz() As Boolean
        ' The shared flag frmHaupt.LokDatenLesen chooses the source. False opens the entry dialog;
        ' True builds the record from the Empf values frmHaupt holds.
        If frmHaupt.LokDatenLesen = False Then
            Dim neueadr As clsDecoderXML_Daten
            Dim frmNeuerlokDatensatz As New frmNeuerLokDatensatz
            ' The dialog gets LokDecoderAdresseChecken as a delegate so it can ask this list
            ' whether an address is already taken. A returned Nothing means no record was created.
            neueadr = frmNeuerlokDatensatz.NeueLokDaten(New LokDecoderAdresseCheckenDelegate(AddressOf Me.LokDecoderAdresseChecken))
            If Not neueadr Is Nothing Then
                ' Appends at the end without re-sorting, so LokSortieren has to be called again to
                ' restore the chosen order.
                Me.Add(neueadr)
                Return True
            End If
        Else
            ' funktioniert bestens                        
            Dim empfdaten = New clsDecoderXML_Daten(frmHaupt.EmpfBasisadresse, frmHaupt.EmpfLokname, frmHaupt.EmpfStartspannung, frmHaupt.EmpfBeschleunigungsrate, frmHaupt.EmpfBremsrate, frmHaupt.EmpfMaximalspannung, frmHaupt.EmpfConfigDaten, _
                frmHaupt.EmpfKPLastregelparameter, frmHaupt.EmpfKILastregelparameter, frmHaupt.EmpfKDLastregelparameter, frmHaupt.EmpfVersionLokdecoder, frmHaupt.EmpfLokdecoderHersteller, _
                frmHaupt.EmpfFahrstufe1, frmHaupt.EmpfFahrstufe2, frmHaupt.EmpfFahrstufe3, frmHaupt.EmpfFahrstufe4, frmHaupt.EmpfFahrstufe5, frmHaupt.EmpfFahrstufe6, frmHaupt.EmpfFahrstufe7, frmHaupt.EmpfFahrstufe8, frmHaupt.EmpfFahrstufe9, frmHaupt.EmpfFahrstufe10, frmHaupt.EmpfFahrstufe11, frmHaupt.EmpfFahrstufe12, frmHaupt.EmpfFahrstufe13, frmHaupt.EmpfFahrstufe14, _
                frmHaupt.EmpfFahrstufe15, frmHaupt.EmpfFahrstufe16, frmHaupt.EmpfFahrstufe17, frmHaupt.EmpfFahrstufe18, frmHaupt.EmpfFahrstufe19, frmHaupt.EmpfFahrstufe20, _
                frmHaupt.EmpfFahrstufe21, frmHaupt.EmpfFahrstufe22, frmHaupt.EmpfFahrstufe23, frmHaupt.EmpfFahrstufe24, frmHaupt.EmpfFahrstufe25, frmHaupt.EmpfFahrstufe26, _
                frmHaupt.EmpfFahrstufe27, frmHaupt.EmpfFahrstufe28, frmHaupt.EmpfMittlerespannung)
            If Not empfdaten Is Nothing Then
                Me.Add(empfdaten)
                Return True
            End If
        End If
        ' False tells the caller that no record was appended.
        Return False
    End Function

    ''' <summary>
    ''' Matches the signature of LokDecoderAdresseChecken, so the entry dialog can call back into
    ''' this list instance.
    ''' </summary>
    Public Delegate Function LokDecoderAdresseCheckenDelegate(ByVal Lokadresse As String) As Boolean
    ''' <summary>
    ''' Scans the list in order and returns True at the first record whose Basisadresse equals the
    ''' given address, so True means the address is already in use. An empty list gives False. Under
    ''' Option Compare Binary the = test is exact, so "03" and "3" differ, and Nothing equals an
    ''' empty string.
    ''' </summary>
    Public Function LokDecoderAdresseChecken(ByVal Lokadresse As String) As Boolean
        For Each ldato As clsDecoderXML_Daten In Me
            If ldato.Basisadresse = Lokadresse Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Bearbeitet einen Lokdatensatz
    ''' </summary>
    ''' <param name="adr"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function LokDatenBearbeiten(ByVal adr As clsDecoderXML_Daten) As Boolean
        Dim idx As Integer
        Dim newadr As clsDecoderXML_Daten
        ' Der aktuelle Datensatz wird gebraucht, damit LokIndexFinder ihn in der Liste wiederfindet.
        myAktuellerLokDatensatz = adr
        ' FindIndex calls LokIndexFinder for each element in list order and stops at the first
        ' True, giving that position or -1.
        idx = FindIndex(AddressOf Me.LokIndexFinder)
        ' -1 means adr is not this very object from the list, for example a copy. The method then
        ' returns False without opening the dialog.
        If idx > -1 Then
            Dim frmBearbeiten As New frmNeuerLokDatensatz
            ' The dialog receives the original record. A Nothing result leaves the list unchanged
            ' and the method returns False.
            newadr = frmBearbeiten.LokDatensatzBearbeiten(adr)
            If Not newadr Is Nothing Then
                ' Replaces the entry at the same position, so the order from the last sort is kept
                ' even if the edited key changed.
                Me(idx) = newadr
                Return True
            End If
        End If
        Return False
    End Function

    Public Sub LokSortieren(ByVal SortierenNach As LokDatenSortierenNach)
        ' Must be set before Sort, because LokDatensatzVergleicher reads this field instead of
        ' receiving the key as an argument.
        myLokSortierenNach = SortierenNach
        ' List.Sort is not stable, so records with equal keys, such as two equal names, may swap
        ' places from one sort to the next.
        Me.Sort(AddressOf LokDatensatzVergleicher)
    End Sub

    Private Function LokIndexFinder(ByVal adr As clsDecoderXML_Daten) As Boolean
        ' Identity test with Is, not value equality: a different object with identical field
        ' values does not match.
        If adr Is myAktuellerLokDatensatz Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Schreibt die XML-Datei für die Lok(en)
    ''' </summary>
    ''' <param name="Dateiname"></param>
    ''' <remarks></remarks>
    Public Sub XMLLokSerialize(ByVal Dateiname As String)
        ' XmlSerializer treats clsLokDaten as a collection. The file holds one element per
        ' clsDecoderXML_Daten, with its public properties as child elements.
        Dim mySerializer As XmlSerializer = New XmlSerializer(GetType(clsLokDaten))
        ' Creates the file or overwrites an existing one completely. An invalid or unwritable path
        ' throws here, before anything is serialized.
        Dim myWriter As System.IO.StreamWriter = New System.IO.StreamWriter(Dateiname)

        mySerializer.Serialize(myWriter, Me)
        myWriter.Flush()
        ' Closing releases the file handle so the same file can be opened again, for example by
        ' XmlLokDeserialize.
        myWriter.Close()
    End Sub

    ''' <summary>
    ''' Liest die XML-Datei für die Lok(en) ein.
    ''' </summary>
    ''' <param name="Dateiname"></param>
    ''' <remarks></remarks>
    Public Shared Function XmlLokDeserialize(ByVal Dateiname As String) As clsLokDaten
        ' Uses the same type as XMLLokSerialize, so files written by that method read back into
        ' the same layout.
        Dim mySerializer As XmlSerializer = New XmlSerializer(GetType(clsLokDaten))

        ' The Using block closes the reader even though Return leaves from inside it. It also
        ' closes it when Deserialize throws, for example on malformed XML.
        Using leser As StreamReader = New System.IO.StreamReader(Dateiname)
            ' Returns a new list whose sort key and current-record fields start at their defaults.
            ' A loaded list is in file order until LokSortieren is called.
            Return DirectCast(mySerializer.Deserialize(leser), clsLokDaten)
        End Using
    End Function

End Class
