Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Programma = Test_risposta_multipla.My.MyProject

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helper: runs every test on one thread of its own, where the forms' default instances live,
''' in a working folder of its own (C:\TEST and the licence files land there);
''' closes each message box and keeps its text.
''' </summary>
Public Module Finestre

    Public ReadOnly Cartella As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "lavoro")
    Public ReadOnly Messaggi As New List(Of String)
    Private ReadOnly Coda As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private ReadOnly Avvio As New Lazy(Of Boolean)(AddressOf Avvia)
    Private ErrorePasso As ExceptionDispatchInfo
    Private Chiusi As Integer

    Private Function Avvia() As Boolean
        If Directory.Exists(Cartella) Then Directory.Delete(Cartella, True)
        Directory.CreateDirectory(Cartella)
        ' Stand-in for the Windows fonts folder that Elaborazione reads Arial from.
        Process.Start(New ProcessStartInfo("ln", "-s /usr/share/fonts/truetype/liberation/LiberationSans-Regular.ttf ""c:\windows\fonts\arial.ttf""") With {.WorkingDirectory = Cartella, .UseShellExecute = False}).WaitForExit()
        Directory.SetCurrentDirectory(Cartella)
        Dim Filo As New Thread(AddressOf Ciclo) With {.IsBackground = True}
        Filo.SetApartmentState(ApartmentState.STA)
        Filo.Start()
        Return True
    End Function

    Private Sub Ciclo()
        Dim Orologio As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler Orologio.Tick, Sub() ChiudiMessaggi()
        Orologio.Start()
        For Each Azione In Coda.GetConsumingEnumerable()
            Azione()
        Next
    End Sub

    Private Function ApertiMessaggi() As List(Of Form)
        Return Application.OpenForms.OfType(Of Form)().Where(Function(F) F.Visible AndAlso F.GetType().Name = "MessageBoxForm").ToList()
    End Function

    Private Sub ChiudiMessaggi()
        For Each Messaggio In ApertiMessaggi()
            Messaggi.Add(CStr(Messaggio.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Messaggio)))
            Messaggio.Close()
            Chiusi += 1
        Next
    End Sub

    ''' <summary>Runs a test on the forms' thread and throws what it threw.</summary>
    Public Sub Esegui(ByVal Prova As Action)
        Dim Pronto = Avvio.Value
        Dim Errore As ExceptionDispatchInfo = Nothing
        Using Fatto As New ManualResetEventSlim()
            Coda.Add(Sub()
                         Try
                             Messaggi.Clear()
                             ErrorePasso = Nothing
                             Prova()
                         Catch ex As Exception
                             Errore = ExceptionDispatchInfo.Capture(ex)
                         End Try
                         If Errore Is Nothing Then Errore = ErrorePasso
                         Fatto.Set()
                     End Sub)
            Assert.True(Fatto.Wait(TimeSpan.FromSeconds(60)), "Tempo scaduto")
        End Using
        If Errore IsNot Nothing Then Errore.Throw()
    End Sub

    ''' <summary>
    ''' Runs Passo inside the modal loop of Modulo once it is shown and no message box has been
    ''' open for a whole tick (so its Load has ended); a failing step closes Modulo, so the loop
    ''' that waits for it ends.
    ''' </summary>
    Public Sub Quando(ByVal Modulo As Form, ByVal Passo As Action)
        Dim Orologio As New Windows.Forms.Timer With {.Interval = 100}
        Dim Visti = -1
        AddHandler Orologio.Tick, Sub()
                                      Dim Ora = Chiusi
                                      If Not Modulo.Visible OrElse ApertiMessaggi().Count > 0 OrElse Ora <> Visti Then
                                          Visti = Ora
                                          Return
                                      End If
                                      Orologio.Dispose()
                                      Try
                                          Passo()
                                      Catch ex As Exception
                                          If ErrorePasso Is Nothing Then ErrorePasso = ExceptionDispatchInfo.Capture(ex)
                                          Modulo.Close()
                                      End Try
                                  End Sub
        Orologio.Start()
    End Sub

    ''' <summary>Drops every default instance of the program's forms, as a new start of it would.</summary>
    Public Sub NuoveFinestre()
        For Each Proprieta In GetType(Programma.MyForms).GetProperties()
            Proprieta.SetValue(Programma.Forms, Nothing)
        Next
    End Sub

    ''' <summary>Shows the desk, opens Dialogo with one of its buttons, runs Passo in it, then ESCI.</summary>
    Public Sub DallaScrivania(ByVal Pulsante As Func(Of Scrivania, Button), ByVal Dialogo As Form, ByVal Passo As Action)
        Dim Scrivania = Programma.Forms.Scrivania
        Quando(Scrivania, Sub()
                              Quando(Dialogo, Passo)
                              Pulsante(Scrivania).PerformClick()
                              Scrivania.Button_Esci.PerformClick()
                          End Sub)
        Scrivania.ShowDialog()
    End Sub

    ''' <summary>
    ''' Deletes a Windows path of the program and all below it. Mono keeps a path with backslashes
    ''' as one name in the working folder, so what is below it stands beside it.
    ''' </summary>
    Public Sub Cancella(ByVal Percorso As String)
        For Each Voce In Directory.GetFileSystemEntries(".").Where(Function(V) Path.GetFileName(V).StartsWith(Percorso))
            If Directory.Exists(Voce) Then Directory.Delete(Voce) Else File.Delete(Voce)
        Next
    End Sub

    ''' <summary>A click on a control that has no PerformClick, such as a PictureBox.</summary>
    Public Sub Clicca(ByVal Controllo As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Controllo, {EventArgs.Empty})
    End Sub
End Module
