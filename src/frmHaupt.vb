' Declares the fields of the partial main form class frmHaupt: the Windows Forms controls, a
' serial port, and the plain fields that hold connection flags, parallel arrays for outgoing
' commands, and received decoder and locomotive values kept as strings. No methods or initial
' values appear here, so every field starts at its language default: Nothing for strings, arrays
' and objects, False for Booleans and 0 for numbers. Controls and the port are declared
' WithEvents, which lets handler methods elsewhere in the class bind to them with Handles clauses.
' Array fields have no bounds and must be dimensioned before any element is used. System.IO.Ports
' supplies SerialPort and System.Text supplies EncodingInfo.
Imports System.IO.Ports
Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHaupt
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly. WithEvents means
    ''' that assigning a new object to one of these fields moves its Handles-bound handlers from the
    ''' old control to the new one.
    ''' </summary>
    Friend WithEvents txtTestByte1 As System.Windows.Forms.TextBox
    Friend WithEvents btnSendenXb As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtEmpfangenXb As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTestStop As System.Windows.Forms.Button
    Friend WithEvents btnTestHalt As System.Windows.Forms.Button
    Friend WithEvents btnTestGO As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSenden As System.Windows.Forms.TextBox
    Friend WithEvents btnSenden As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtEmpfangen As System.Windows.Forms.TextBox
    Friend WithEvents tabLokdatenbank As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDatenEmpfang As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMultiMouse As System.Windows.Forms.Button
    Friend WithEvents btnDatenLöschen As System.Windows.Forms.Button
    Friend WithEvents btnDatenLesen As System.Windows.Forms.Button
    Friend WithEvents btnDatenSchreiben As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelEinzelLokName As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents btnEinzellSchreiben As System.Windows.Forms.Button
    Friend WithEvents txtStatus As System.Windows.Forms.TextBox
    Friend WithEvents txtSchreibindex As System.Windows.Forms.TextBox
    Friend WithEvents txtLeseindex As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lvwDaten As System.Windows.Forms.ListView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tsmTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmUpdateFirmwarePrireNor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReglerHalt As System.Windows.Forms.Button
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal and is clamped to Minimum and Maximum, so code that takes
    ''' an address or speed from these controls has to convert it, for example with CInt or CByte,
    ''' before using it as a number for a command.
    ''' </summary>
    Friend WithEvents nudTestSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTestLok As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tsmLizenz As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnTestWeichenrichtung As System.Windows.Forms.Button
    Friend WithEvents nudTestWeichenadresse As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTestWeichenStatus As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents tabProgrammieren As System.Windows.Forms.TabPage
    Friend WithEvents picPT As System.Windows.Forms.PictureBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents gbLokProgrammierung As System.Windows.Forms.GroupBox
    Friend WithEvents btnDecoderAllesLesen As System.Windows.Forms.Button
    Friend WithEvents LabelBasisadresse As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox1 to CheckBox8, Button2 to Button9, NumericUpDown1 to NumericUpDown8, RadioButton1
    ''' to RadioButton6 and the two scroll bars keep the designer's default names, so their names
    ''' say nothing about their role.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' By user action a ScrollBar only reaches Maximum - LargeChange + 1. With Maximum 100 and
    ''' LargeChange 10 the thumb stops at 91, even though code may still set Value to 100.
    ''' </summary>
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents btnWerksreset As System.Windows.Forms.Button
    Friend WithEvents txtHerstellerLok As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents txtVersionLok As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents btnDecoderAllesSchreiben As System.Windows.Forms.Button
    Friend WithEvents btnBasisadresseSchreiben As System.Windows.Forms.Button
    Friend WithEvents btnBasisadresseLesen As System.Windows.Forms.Button
    ''' <summary>
    ''' Each of eight settings has four controls with the same stem: a NumericUpDown, a Lesen
    ''' button, a Schreiben button and a TextBox. For example, nudKPLast goes with btnKPLastLesen,
    ''' btnKPLastSchreiben and txtKPLast. Adding a setting in the same style means declaring all
    ''' four.
    ''' </summary>
    Friend WithEvents nudKDLast As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudKILast As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudKPLast As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMaximalspannung As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudBremsen As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudBeschleunigung As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudStartspannung As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudBasisadresse As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnHerstellerLokdecoderLesen As System.Windows.Forms.Button
    Friend WithEvents btnVersionLokdecoderLesen As System.Windows.Forms.Button
    Friend WithEvents btnKDLastSchreiben As System.Windows.Forms.Button
    Friend WithEvents btnKDLastLesen As System.Windows.Forms.Button
    Friend WithEvents btnKILastSchreiben As System.Windows.Forms.Button
    Friend WithEvents btnKILastLesen As System.Windows.Forms.Button
    Friend WithEvents btnKPLastSchreiben As System.Windows.Forms.Button
    Friend WithEvents btnKPLastLesen As System.Windows.Forms.Button
    Friend WithEvents btnMaximalspannungSchreiben As System.Windows.Forms.Button
    Friend WithEvents btnMaximalspannungLesen As System.Windows.Forms.Button
    Friend WithEvents btnBremsenSchreiben As System.Windows.Forms.Button
    Friend WithEvents btnBremsenLesen As System.Windows.Forms.Button
    Friend WithEvents btnBeschleunigungSchreiben As System.Windows.Forms.Button
    Friend WithEvents btnBeschleunigungLesen As System.Windows.Forms.Button
    Friend WithEvents btnStartspannungSchreiben As System.Windows.Forms.Button
    Friend WithEvents btnStartspannungLesen As System.Windows.Forms.Button
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents txtBasisadresse As System.Windows.Forms.TextBox
    Friend WithEvents txtStartspannung As System.Windows.Forms.TextBox
    Friend WithEvents txtBeschleunigung As System.Windows.Forms.TextBox
    Friend WithEvents txtBremsen As System.Windows.Forms.TextBox
    Friend WithEvents txtMaximalspannung As System.Windows.Forms.TextBox
    Friend WithEvents txtKPLast As System.Windows.Forms.TextBox
    Friend WithEvents txtKILast As System.Windows.Forms.TextBox
    Friend WithEvents txtKDLast As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDecoderListeAblegen As System.Windows.Forms.Button
    Friend WithEvents cbDecoderWert0 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDecoderWert1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDecoderWert2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDecoderWert3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDecoderWert4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDecoderWert5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDecoderWert6 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDecoderWert7 As System.Windows.Forms.CheckBox
    Friend WithEvents nudDecoderWert As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnDecoderWertSchreiben As System.Windows.Forms.Button
    Friend WithEvents btnDecoderWertLesen As System.Windows.Forms.Button
    Friend WithEvents nudDecoderAdresse As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    ''' <summary>
    ''' ToolStripStatusLabel is not a Control and has no Invoke of its own. A change to ssStatusSS
    ''' or SSVersionZentrale from another thread has to be marshalled through the form or the
    ''' StatusStrip.
    ''' </summary>
    Friend WithEvents ssStatusSchnittstelle As System.Windows.Forms.StatusStrip
    Friend WithEvents ssStatusSS As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SSVersionZentrale As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents panSOFunktionsbefehleWiederholung As System.Windows.Forms.Panel
    Friend WithEvents panSOGeschwindigkeitsbefehleWiederholung As System.Windows.Forms.Panel
    Friend WithEvents panSummenAnzahlDerMeldebits As System.Windows.Forms.Panel
    Friend WithEvents panSOS88AnzahlStrang3 As System.Windows.Forms.Panel
    Friend WithEvents panSOS88AnzahlStrang2 As System.Windows.Forms.Panel
    Friend WithEvents panSOS88AnzahlStrang1 As System.Windows.Forms.Panel
    Friend WithEvents panAnzahlWeichenrückmelder As System.Windows.Forms.Panel
    Friend WithEvents panSOOffsetWeichenrückmeldung As System.Windows.Forms.Panel
    Friend WithEvents panSOS88Timing As System.Windows.Forms.Panel
    Friend WithEvents panPoMWiederholung As System.Windows.Forms.Panel
    Friend WithEvents panExtendetProgramCommands As System.Windows.Forms.Panel
    Friend WithEvents panSOExtendetResets As System.Windows.Forms.Panel
    Friend WithEvents panSOTotzeitAbschaltung As System.Windows.Forms.Panel
    Friend WithEvents panAbschaltzeitProgrammiergleis As System.Windows.Forms.Panel
    Friend WithEvents panAbschaltzeitHauptgleis As System.Windows.Forms.Panel
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents numSOCTSUsage As System.Windows.Forms.NumericUpDown
    Friend WithEvents panSOCTSUsage As System.Windows.Forms.Panel
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Konfiguration As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmKonfigurationÖffnen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmKonfigurationSpeichern As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler may touch controls
    ''' directly. While that handler runs, the form cannot repaint or take input, and later ticks
    ''' wait.
    ''' </summary>
    Friend WithEvents tmrTakt1s As System.Windows.Forms.Timer
    Friend WithEvents lblProgrammierungLäuft As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting ProgressBar.Value outside Minimum..Maximum throws ArgumentOutOfRangeException. With
    ''' the default range of 0 to 100, showing step 3 of 8 needs scaling first: 3 * 100 \ 8 = 37.
    ''' </summary>
    Friend WithEvents pcbDecoder As System.Windows.Forms.ProgressBar
    Friend WithEvents lblProgrammierungKlennkinieLäuft As System.Windows.Forms.Label
    Friend WithEvents pcbKennlinie As System.Windows.Forms.ProgressBar
    Friend WithEvents btnNeuStarten As System.Windows.Forms.Button
    Friend WithEvents txtSchreibindex2 As System.Windows.Forms.TextBox
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents txtLeseindex2 As System.Windows.Forms.TextBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    ''' <summary>
    ''' tmrZyklus is the same kind of timer as tmrTakt1s. Both dispatch on the single UI thread, so
    ''' their Tick handlers never run at the same time.
    ''' </summary>
    Friend WithEvents tmrZyklus As System.Windows.Forms.Timer
    Friend WithEvents tkbTestSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents btnReglerLicht As System.Windows.Forms.Button
    Friend WithEvents btnReglerVorwärts As System.Windows.Forms.Button
    Friend WithEvents btnReglerRückwärts As System.Windows.Forms.Button
    Friend WithEvents btnReglerF4 As System.Windows.Forms.Button
    Friend WithEvents btnReglerF3 As System.Windows.Forms.Button
    Friend WithEvents btnReglerF2 As System.Windows.Forms.Button
    Friend WithEvents btnReglerF1 As System.Windows.Forms.Button
    Friend WithEvents btnLogfile As System.Windows.Forms.Button

    'Sendedatenfächer erstellen und füllen
    Private myDatensätze As clsDaten
    ''' <summary>
    ''' Like myDatensätze above, this stays Nothing until an instance is assigned, and using a
    ''' member before that throws NullReferenceException.
    ''' </summary>
    Private myBefehle As clsBefehle

    'Empfangsdatensätze für Lokdatenbank
    Public EmpfLokadresse As String
    ''' <summary>
    ''' Received values are kept as text, so they must be parsed before any arithmetic. Until
    ''' assigned they are Nothing: VB's = comparison and Len treat that like an empty string, but
    ''' instance members such as .Length throw.
    ''' </summary>
    Public EmpfSpeedSteps As String
    Public EmpfFormat As String
    Public EmpfName As String

    ''' <summary>
    ''' DataReceived on a SerialPort is raised on a thread-pool thread, not the UI thread. A handler
    ''' for it must use Invoke or BeginInvoke on the form before writing to any text box or label.
    ''' Opening a port name that is already open elsewhere throws UnauthorizedAccessException.
    ''' </summary>
    Friend WithEvents Port As SerialPort
    ''' <summary>
    ''' An EncodingInfo only describes an encoding; GetEncoding must be called on an entry to get an
    ''' Encoding that can convert bytes and text.
    ''' </summary>
    Private mEncodings() As EncodingInfo
    Private C As String


    'Für Start Routine -----------
    Private TextEmpfang As String
    Private TextSenden As String
    ''' <summary>
    ''' This buffer has no size yet. A plain ReDim discards its contents, so growing it while
    ''' keeping bytes already received needs ReDim Preserve.
    ''' </summary>
    Private Empfang() As Byte
    ''' <summary>
    ''' When used as a position in Empfang, this must stay below Empfang.Length: a 16-byte buffer
    ''' allows 0 to 15.
    ''' </summary>
    Private EmpfangZaehler As Integer
    Private EmpfangAktiv As Boolean
    ''' <summary>
    ''' Text passed to SerialPort.Write(String) goes through the port's Encoding, which is ASCII by
    ''' default, so any character above 127 is sent as '?'. Only a Byte array such as Sendedaten
    ''' carries values 128 to 255 unchanged.
    ''' </summary>
    Private Sendung As String
    Private Sendedaten() As Byte
    Private EnterEmpfangen As Boolean
    Private P50Xa_Protokoll As Boolean
    ' ------------------------------

    Private StopUhrStart As Double
    ''' <summary>
    ''' Both Doubles start at 0. A difference between StopUhr and StopUhrStart only means something
    ''' if both were read from the same time source in the same unit.
    ''' </summary>
    Private StopUhr As Double
    Private Empfangsstring As String
    Private BtnZyklLesen As Boolean
    Private VerbindungOK As Boolean
    ''' <summary>
    ''' VB checks integer overflow by default. Incrementing this past Integer.MaxValue
    ''' (2,147,483,647) throws OverflowException unless the counter is reset first.
    ''' </summary>
    Private ZählerZyklus As Integer
    Private TestSpeedGeändert As Boolean

    '1 sekündlich Zentrale nach Status abfragen.
    Public PollingStatusInformationen As Boolean

    'Sendefach -------------------------------
    Public SendefachIndex() As Integer
    ''' <summary>
    ''' SendefachIndex, SendefachBefehl, SendefachDatenstring, SendefachDatenarray,
    ''' SendefachP50XbLänge and SendefachStatus are declared side by side. Used as one table, each
    ''' ReDim must give all of them the same upper bound, or an index valid in one throws
    ''' IndexOutOfRangeException in another.
    ''' </summary>
    Public SendefachBefehl() As String
    Public SendefachDatenstring() As String
    ''' <summary>
    ''' ReDim Preserve can only change the last dimension of a two-dimensional array. Adding rows
    ''' while keeping data therefore works only if the entry number is the second index, or by
    ''' copying into a new array.
    ''' </summary>
    Public SendefachDatenarray(,) As Byte
    Public SendefachP50XbLänge() As Integer
    Public SendefachStatus() As Integer

    ''' <summary>
    ''' Both counters start at 0 and so are equal before anything is stored. As positions into the
    ''' Sendefach arrays they must stay within the bounds: ReDim x(9) allows 0 to 9, which is ten
    ''' entries.
    ''' </summary>
    Public SchreibIndexZähler As Integer
    Public LeseIndexZähler As Integer
    Public Protokoll As String
    Public Busy As Boolean
    Private ProgrammStart As Boolean

    Private SSInitAbbruch As Boolean
    ''' <summary>
    ''' A Byte holds 0 to 255. Assigning an Integer outside that range throws OverflowException
    ''' rather than wrapping.
    ''' </summary>
    Private LetzterP50XbBefehl As Byte

    Public DatenLesen As Boolean

    Private LokFunktion1 As String
    Private LokFunktion2 As String
    Private LokFunktion3 As String
    Private LokFunktion4 As String

    Private ReglerLichtEin As String
    Private ReglerRichtung As String
    Private ReglerWeicheRichtung As String


    ''' <summary>
    ''' Process.Start can return Nothing when no new process is started, for example when the shell
    ''' hands a document to an already running program, so this must be checked before use. A
    ''' returned Process holds an OS handle until it is disposed.
    ''' </summary>
    Private ReleaseNotesProcess As System.Diagnostics.Process

    Private ZentraleAbbruch As Boolean
    Private LokFehler As Boolean
    Private SendenEnde As Boolean
    Private EmpfangenEnde As Boolean
    Private OptionenMerker As Boolean
    Private PTGleis As Boolean
    Private MultiMausKompatibel As Boolean

    Public Programmierindex As Integer    'Zählt die CVs beim Lesen

    Private Programmiermodus As Boolean
    Private CV17Daten As Integer
    Private CV18Daten As Integer
    Private ProgrammierAbbruch As Boolean

    ''' <summary>
    ''' If this is copied into pcbDecoder or pcbKennlinie, it must fit that bar's range, as
    ''' described for the progress bar above.
    ''' </summary>
    Private ProcesbarWert As Integer
    Private ProgrammierungLäuft As Boolean

    'Für Lokdatenbank
    Public LokDatenLesen As Boolean
    Private myLokDatensätze As clsLokDaten    'Lokdatensätze für die Datenbank


    Public EmpfBasisadresse As String
    Public EmpfLokname As String

    Public EmpfStartspannung As String
    Public EmpfBeschleunigungsrate As String
    Public EmpfBremsrate As String
    Public EmpfMaximalspannung As String
    Public EmpfConfigDaten As String

    Public EmpfKPLastregelparameter As String
    Public EmpfKILastregelparameter As String
    Public EmpfKDLastregelparameter As String

    Public EmpfVersionLokdecoder As String
    Public EmpfLokdecoderHersteller As String

    ''' <summary>
    ''' The twenty-eight values are separate fields, not an array, so they cannot be looped over by
    ''' index. Filling or reading all of them takes one statement per field.
    ''' </summary>
    Public EmpfFahrstufe1 As String
    Public EmpfFahrstufe2 As String
    Public EmpfFahrstufe3 As String
    Public EmpfFahrstufe4 As String
    Public EmpfFahrstufe5 As String
    Public EmpfFahrstufe6 As String
    Public EmpfFahrstufe7 As String
    Public EmpfFahrstufe8 As String
    Public EmpfFahrstufe9 As String
    Public EmpfFahrstufe10 As String
    Public EmpfFahrstufe11 As String
    Public EmpfFahrstufe12 As String
    Public EmpfFahrstufe13 As String
    Public EmpfFahrstufe14 As String
    Public EmpfFahrstufe15 As String
    Public EmpfFahrstufe16 As String
    Public EmpfFahrstufe17 As String
    Public EmpfFahrstufe18 As String
    Public EmpfFahrstufe19 As String
    Public EmpfFahrstufe20 As String
    Public EmpfFahrstufe21 As String
    Public EmpfFahrstufe22 As String
    Public EmpfFahrstufe23 As String
    Public EmpfFahrstufe24 As String
    Public EmpfFahrstufe25 As String
    Public EmpfFahrstufe26 As String
    Public EmpfFahrstufe27 As String
    Public EmpfFahrstufe28 As String

    Public EmpfMittlerespannung As String

    ''' <summary>
    ''' With no bounds declared, this array is Nothing until ReDim or assignment, so reading
    ''' SOBefehl(0) before then throws NullReferenceException.
    ''' </summary>
    Private SOBefehl() As String            ' Steuereinheit-Konfiguration Befehl
    Private SOLesenAktiv As Boolean
    Private SOBefehlDireckt As Boolean

End Class
