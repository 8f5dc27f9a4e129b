Imports Programma = Test_risposta_multipla.My.MyProject

''' <summary>
''' Test helper: the mail server stand-in stubs/smtp_server.py on a free port of this machine, with
''' a password and a Maildir of its own, from the first test of PostaTest to the last.
''' </summary>
Public Class ServerPosta
    Implements IDisposable

    ''' <summary>
    ''' Port found free at startup and then passed to the server script.
    ''' </summary>
    Public ReadOnly Porta As Integer
    ''' <summary>
    ''' A random hexadecimal password, which also makes the Maildir name unique.
    ''' </summary>
    Public ReadOnly Password As String = Guid.NewGuid().ToString("N")
    Public ReadOnly Maildir As String = Path.Combine(Path.GetTempPath(), "posta-" & Password)
    Private ReadOnly Processo As Process

    Public Sub New()
        ' Port 0 lets the system pick a free port; the listener is stopped so that the server can
        ' bind it.
        Dim Ascolto As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Ascolto.Start()
        Porta = CType(Ascolto.LocalEndpoint, Net.IPEndPoint).Port
        Ascolto.Stop()
        Dim Cartella = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        ' Walks up from the test binaries' folder until the one containing stubs/smtp_server.py is
        ' found.
        While Not File.Exists(Path.Combine(Cartella.FullName, "stubs", "smtp_server.py"))
            Cartella = Cartella.Parent
        End While
        ' Passes port, password and Maildir as three arguments; standard output is redirected to
        ' read the ready line.
        Processo = Process.Start(New ProcessStartInfo("/usr/bin/python3", String.Join(" ", Path.Combine(Cartella.FullName, "stubs", "smtp_server.py"), Porta, Password, Maildir)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the server prints "pronto", so no test sends before it listens.
        Assert.Equal("pronto", Processo.StandardOutput.ReadLine())
    End Sub

    Public Function Lettere() As List(Of String)
        ' Every letter delivered to Maildir/new, with carriage returns removed to ease matching.
        Return Directory.GetFiles(Path.Combine(Maildir, "new")).Select(Function(Lettera) File.ReadAllText(Lettera).Replace(vbCr, "")).ToList()
    End Function

    ''' <summary>
    ''' Stops the server and removes its Maildir once the last test of the class has finished.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Processo.Kill()
        Processo.WaitForExit()
        Directory.Delete(Maildir, True)
    End Sub
End Class

''' <summary>
''' As a class fixture, one ServerPosta is created for all tests of this class and disposed after
''' them.
''' </summary>
Public Class PostaTest
    Implements IClassFixture(Of ServerPosta)

    Private ReadOnly Server As ServerPosta

    Public Sub New(ByVal Server As ServerPosta)
        Me.Server = Server
    End Sub

    ''' <summary>From the desk, loads the addresses into Posta, types the sender and the server, INSERISCI, then Passo.</summary>
    Private Sub Posta(ByVal Indirizzi As String, ByVal Passo As Action(Of Posta))
        Dim Modulo = Programma.Forms.Posta
        DallaScrivania(Function(Scrivania) Scrivania.Button_Posta, Modulo, Sub()
                                                                              Modulo.TextBox1.Text = Indirizzi
                                                                              Modulo.Button2.PerformClick()
                                                                              Modulo.TextBox_posta.Text = "prof@scuola.example"
                                                                              ' The server's own password, so the login succeeds
                                                                              ' unless a test changes it.
                                                                              Modulo.TextBox_Password.Text = Server.Password
                                                                              Modulo.TextBox_SMTP.Text = "localhost"
                                                                              ' The port text must match the server started by the
                                                                              ' fixture.
                                                                              Modulo.TextBox_SMTP_Porta.Text = CStr(Server.Porta)
                                                                              Modulo.TextBox_Messaggio.Text = "Buon lavoro"
                                                                              Modulo.Button_OK_Posta.PerformClick()
                                                                              Passo(Modulo)
                                                                              Modulo.Button3.PerformClick()
                                                                          End Sub)
    End Sub

    <Fact>
    Public Sub Ogni_indirizzo_riceve_il_suo_compito()
        Esegui(Sub()
                   NuoveFinestre()
                   ' Two tests for two addresses, so each address can receive one.
                   Genera(2)
                   File.WriteAllText("indirizzi.csv", "Indirizzi" & vbCrLf & "uno@scuola.example" & vbCrLf & "due@scuola.example" & vbCrLf)
                   ' Drops the messages from generation so that only the mail messages are
                   ' checked.
                   Messaggi.Clear()
                   Posta("indirizzi.csv", Sub(Modulo) Modulo.Button_InviaTest.PerformClick())
                   Assert.Equal({"I TEST SONO STATI INVIATI"}, Messaggi)
                   Dim Lettere = Server.Lettere()
                   Assert.Equal(2, Lettere.Count)
                   For Each k In {1, 2}
                       ' Each letter is located by its To header; Single fails if an address got
                       ' none or more than one.
                       Dim Lettera = Lettere.Single(Function(L) L.Contains("To: " & {"uno", "due"}(k - 1) & "@scuola.example" & vbLf))
                       Assert.Contains("Subject: TEST a risposta multipla" & vbLf, Lettera)
                       Assert.Contains(vbLf & "Buon lavoro" & vbLf, Lettera)
                       ' Starts at the attachment's file name, skips its headers up to the blank
                       ' line, and reads the base64 body up to the next boundary.
                       Dim Allegato = Lettera.Substring(Lettera.IndexOf("Compito" & k & ".pdf"))
                       Allegato = Allegato.Substring(Allegato.IndexOf(vbLf & vbLf) + 2)
                       ' The decoded attachment must equal the generated PDF byte for byte.
                       Assert.Equal(File.ReadAllBytes("C:\TEST\Compito" & k & ".pdf"), Convert.FromBase64String(Allegato.Substring(0, Allegato.IndexOf(vbLf & "--")).Replace(vbLf, "")))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub Nulla_e_inviato_con_troppi_indirizzi_senza_compiti_con_un_server_che_rifiuta_o_con_un_file_non_csv()
        Esegui(Sub()
                   NuoveFinestre()
                   Genera(1)
                   File.WriteAllText("indirizzi.csv", "Indirizzi" & vbCrLf & "uno@scuola.example" & vbCrLf & "due@scuola.example" & vbCrLf)
                   File.WriteAllText("uno.csv", "Indirizzi" & vbCrLf & "uno@scuola.example" & vbCrLf)
                   File.WriteAllText("indirizzi.txt", "Indirizzi;tre@scuola.example" & vbCrLf)
                   Dim Prima = Server.Lettere().Count
                   Messaggi.Clear()
                   Posta("indirizzi.csv", Sub(Modulo)
                                              Modulo.Button_InviaTest.PerformClick()
                                              ' One address now matches the single test, so the
                                              ' next send is stopped only by the server.
                                              Modulo.TextBox1.Text = "uno.csv"
                                              Modulo.Button2.PerformClick()
                                              Modulo.TextBox_Password.Text = "sbagliata"
                                              Modulo.Button_InviaTest.PerformClick()
                                              ' Removing the generated files makes the next send
                                              ' find no tests.
                                              Cancella("C:\TEST")
                                              Modulo.Button_InviaTest.PerformClick()
                                              Modulo.TextBox1.Text = "indirizzi.txt"
                                              Modulo.Button2.PerformClick()
                                          End Sub)
                   Assert.Equal(4, Messaggi.Count)
                   ' The failure message lists the address followed by the server's own error
                   ' text, so only its start is checked before it is removed.
                   Assert.StartsWith("ATTENZIONE ! Test non inviati a:" & vbLf & "uno@scuola.example: ", Messaggi(1))
                   Messaggi.RemoveAt(1)
                   Assert.Equal({"ATTENZIONE ! Nr. Domande < Nr. Indirizzi E-mail", "Nella cartella C:\TEST non esistono Domande", "ATTENZIONE ! Il file selezionato non è valido"}, Messaggi)
                   ' The count comes from the last accepted address file, uno.csv; the rejected
                   ' .txt file does not change it.
                   Assert.Equal(1, cont_Email)
                   ' No refused attempt delivered any letter.
                   Assert.Equal(Prima, Server.Lettere().Count)
               End Sub)
    End Sub
End Class
