Imports System.Threading

''' <summary>
''' Runs each test body on one thread that owns galvoMex's default frmHaupt, as the program's own
''' UI thread does, and connects it to the station stand-in on /dev/ttyUSB0.
''' </summary>
Public Module Oberflaeche
    Private ReadOnly Auftraege As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private Faden As Thread

    Public Sub Ausfuehren(ByVal Auftrag As Action)
        SyncLock Auftraege
            If Faden Is Nothing Then
                Faden = New Thread(Sub()
                                       For Each a As Action In Auftraege.GetConsumingEnumerable()
                                           a()
                                       Next
                                   End Sub)
                Faden.SetApartmentState(ApartmentState.STA)
                Faden.IsBackground = True
                Faden.Start()
            End If
        End SyncLock
        Dim Fertig As New ManualResetEventSlim
        Dim Fehler As Exception = Nothing
        Auftraege.Add(Sub()
                          Try
                              Auftrag()
                          Catch ex As Exception
                              Fehler = ex
                          Finally
                              Fertig.Set()
                          End Try
                      End Sub)
        If Not Fertig.Wait(180000) Then Throw New TimeoutException("Der Test hängt.")
        If Fehler IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Fehler).Throw()
    End Sub

    Public Function Haupt() As frmHaupt
        Dim f As frmHaupt = galvoMex.My.MyProject.Forms.frmHaupt
        If Not f.Visible Then f.Show()
        Return f
    End Function

    ''' <summary>Pumps messages until the condition holds or the time is up.</summary>
    Public Function Warten(ByVal Bedingung As Func(Of Boolean), Optional ByVal ms As Integer = 15000) As Boolean
        Dim Ende As Integer = Environment.TickCount + ms
        Do Until Bedingung()
            If Environment.TickCount > Ende Then Return False
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Return True
    End Function

    ''' <summary>Waits until every queued command has been sent and answered.</summary>
    Public Sub Leerlauf()
        Dim f As frmHaupt = Haupt()
        Assert.True(Warten(Function() Not f.Busy AndAlso f.SendefachStatus(f.LeseIndexZähler) <> 1), "Sendefach läuft nicht leer")
    End Sub

    ''' <summary>Sends a P50Xa command through the direct field and returns the station's answer.</summary>
    Public Function Direkt(ByVal f As frmHaupt, ByVal Befehl As String) As String
        Dim Reiter As TabPage = f.TabControl1.SelectedTab
        f.TabControl1.SelectedIndex = 0
        f.txtSenden.Text = Befehl
        f.btnSenden.PerformClick()
        Leerlauf()
        f.TabControl1.SelectedTab = Reiter
        Return f.txtEmpfangen.Text
    End Function

    Public Function Verbunden() As frmHaupt
        Dim f As frmHaupt = Haupt()
        If Not f.Port.IsOpen Then
            f.cboPorts.SelectedItem = "/dev/ttyUSB0"
            f.tsmVerbinden.PerformClick()
        End If
        Leerlauf()
        f.TabControl1.SelectedIndex = 0
        Return f
    End Function

    ''' <summary>Runs Bedienung on the next modal dialog (frmNeuerDatensatz, a message box, ...) that opens.</summary>
    Public Sub DialogBedienen(ByVal Bedienung As Action(Of Form))
        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms
                                   If d.Modal AndAlso d.Visible Then
                                       t.Stop()
                                       Bedienung(d)
                                       Exit Sub
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Clicks the button of a dialog whose text, name or DialogResult is Knopf.</summary>
    Public Sub Klicken(ByVal d As Form, ByVal Knopf As String)
        For Each b As Control In AlleSteuerelemente(d)
            If TypeOf b Is Button AndAlso (b.Text = Knopf OrElse b.Name = Knopf OrElse CType(b, Button).DialogResult.ToString = Knopf) Then
                CType(b, Button).PerformClick()
                Exit Sub
            End If
        Next
        Throw New InvalidOperationException("Kein Knopf " & Knopf & " in " & d.Text)
    End Sub

    ''' <summary>Answers the next dialog by clicking one of its buttons.</summary>
    Public Sub DialogBeantworten(ByVal Knopf As String)
        DialogBedienen(Sub(d) Klicken(d, Knopf))
    End Sub

    Private Iterator Function AlleSteuerelemente(ByVal c As Control) As IEnumerable(Of Control)
        For Each k As Control In c.Controls
            Yield k
            For Each kk As Control In AlleSteuerelemente(k)
                Yield kk
            Next
        Next
    End Function
End Module
