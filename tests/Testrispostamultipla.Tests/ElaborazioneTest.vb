Imports System.Text.RegularExpressions
Imports iTextSharp.text.pdf
Imports Programma = Test_risposta_multipla.My.MyProject

Public Class ElaborazioneTest

    <Fact>
    Public Sub GENERA_I_TEST_scrive_compiti_risposte_e_griglia()
        Esegui(Sub()
                   NuoveFinestre()
                   ' 2 Storia plus 3 Geografia questions give 5 questions for each of the 2 tests.
                   Genera(2)
                   Assert.Equal("Domande per ciascun Test = 5", Programma.Forms.Elaborazione.Label_Domande.Text)
                   For q = 1 To 2
                       ' Carriage returns are stripped so that the multiline anchors match line
                       ' ends.
                       Dim Compito = File.ReadAllText("C:\TEST\Compito" & q & ".txt").Replace(vbCr, "")
                       Dim Voci = Regex.Matches(Compito, "^(\d+)  Domanda (\w+)$", RegexOptions.Multiline).Cast(Of Match)().ToList()
                       Assert.Equal({"1", "2", "3", "4", "5"}, Voci.Select(Function(V) V.Groups(1).Value))
                       Dim Codici = Voci.Select(Function(V) V.Groups(2).Value).ToList()
                       ' Five distinct codes mean no question repeats within one test.
                       Assert.Equal(5, Codici.Distinct().Count())
                       Assert.Equal(2, Codici.Where(Function(C) C.StartsWith("S")).Count())
                       For Each Codice In Codici
                           ' Each question's three choices must appear together, in A, B, C order.
                           Assert.Contains("A >  A-" & Codice & vbLf & "B >  B-" & Codice & vbLf & "C >  C-" & Codice, Compito)
                       Next

                       ' One answer line per question: its number, the right answer and its topic.
                       Dim Risposte = Regex.Matches(File.ReadAllText("C:\TEST\Risposte" & q & ".txt").Replace(vbCr, ""), "^(\d+) Giusta:  (\S+)    Argomento:  (\w+)$", RegexOptions.Multiline).Cast(Of Match)()
                       ' The answers must follow the questions' order; the indexed Select numbers
                       ' them from 1.
                       Assert.Equal(Codici.Select(Function(C, i) (i + 1) & " R-" & C & " " & If(C.StartsWith("S"), "Storia", "Geografia")),
                                    Risposte.Select(Function(R) R.Groups(1).Value & " " & R.Groups(2).Value & " " & R.Groups(3).Value))

                       For Each Nome In {"Compito", "Risposte"}
                           ' PdfReader must be able to open each PDF and find at least one page.
                           Assert.True(New PdfReader("C:\TEST\" & Nome & q & ".pdf").NumberOfPages >= 1)
                       Next
                   Next
                   Assert.True(New PdfReader("C:\TEST\Griglia_Risposte.pdf").NumberOfPages >= 1)
                   ' Generating enables the desk's mail button.
                   Assert.True(Programma.Forms.Scrivania.Button_Posta.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub Un_secondo_GENERA_con_la_griglia_presente_e_rifiutato()
        Esegui(Sub()
                   NuoveFinestre()
                   Dim Prima As String = Nothing
                   ' Genera(1) writes Compito1 and then, before the form closes, tries to generate
                   ' again.
                   Genera(1, Sub(Elaborazione)
                                 Prima = File.ReadAllText("C:\TEST\Compito1.txt")
                                 Messaggi.Clear()
                                 Elaborazione.Button_Genera.PerformClick()
                             End Sub)
                   Assert.Equal({"Nella cartella C:\TEST esistono file di elaborazioni precedenti ! Bisogna cancellarli !"}, Messaggi)
                   ' The refused run must leave the first test unchanged and write no second one.
                   Assert.Equal(Prima, File.ReadAllText("C:\TEST\Compito1.txt"))
                   Assert.False(File.Exists("C:\TEST\Compito2.txt"))
               End Sub)
    End Sub

    <Fact>
    Public Sub I_contatori_seguono_gli_argomenti_e_Cancella_li_azzera()
        Esegui(Sub()
                   NuoveFinestre()
                   CaricaArchivio()
                   Dim Elaborazione = Programma.Forms.Elaborazione
                   ' Finds NumericUpDown1 to NumericUpDown20 anywhere in the form; Single fails if
                   ' a name is missing or repeated.
                   Dim Contatori = Enumerable.Range(1, 20).Select(Function(k) CType(Elaborazione.Controls.Find("NumericUpDown" & k, True).Single(), NumericUpDown)).ToList()
                   Dim Massimi As New List(Of Decimal)
                   Dim Visibili As New List(Of Boolean)
                   DallaScrivania(Function(Scrivania) Scrivania.Button_Elaborazione, Elaborazione, Sub()
                                                                                                       ' Each topic's maximum equals its question count: 4,
                                                                                                       ' 3 and 0.
                                                                                                       Massimi.AddRange(Contatori.Take(3).Select(Function(C) C.Maximum))
                                                                                                       Visibili.AddRange(Contatori.Select(Function(C) C.Visible))
                                                                                                       ' Nonzero values are set so that Cancella has
                                                                                                       ' something to reset.
                                                                                                       Contatori(0).Value = 4
                                                                                                       Contatori(1).Value = 1
                                                                                                       Elaborazione.Button_Cancella.PerformClick()
                                                                                                       Elaborazione.Button3.PerformClick()
                                                                                                   End Sub)
                   Assert.Equal({4D, 3D, 0D}, Massimi)
                   ' Only the first three counters, one per loaded topic, are visible.
                   Assert.Equal(Enumerable.Range(1, 20).Select(Function(k) k <= 3), Visibili)
                   Assert.All(Contatori, Sub(C) Assert.Equal(0D, C.Value))
                   ' Cancella also resets the per-test question total shown in the label.
                   Assert.Equal("Domande per ciascun Test = 0", Elaborazione.Label_Domande.Text)
               End Sub)
    End Sub
End Class
