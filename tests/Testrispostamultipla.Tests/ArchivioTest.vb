Imports Programma = Test_risposta_multipla.My.MyProject

''' <summary>
''' Each test drives the real forms through the desk on the forms' thread, starting from fresh
''' default instances.
''' </summary>
Public Class ArchivioTest

    <Fact>
    Public Sub Argomenti_carica_il_CSV_e_abilita_Inserisci_Domande()
        Esegui(Sub()
                   NuoveFinestre()
                   ' A header row followed by three topics; the header is not counted as a topic.
                   File.WriteAllText("argomenti.csv", "Argomenti" & vbCrLf & "Storia" & vbCrLf & "Geografia" & vbCrLf & "Scienze" & vbCrLf)
                   CaricaArgomenti("argomenti.csv")
                   Assert.Equal(3, ContTotalArgomenti)
                   Assert.Equal({"Storia", "Geografia", "Scienze"}, {Argomento(1), Argomento(2), Argomento(3)})
                   Assert.Equal("Hai caricato 3 Argomenti: ", Programma.Forms.Argomenti.Label_Info1.Text)
                   ' Each listed topic is preceded by a newline, so the list's first line is
                   ' empty.
                   Assert.Equal({"", "Storia", "Geografia", "Scienze"}, Programma.Forms.Argomenti.TextBox_Lista.Lines)
                   Assert.True(Programma.Forms.Scrivania.Button_Domande.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub Domande_carica_il_CSV_conta_per_argomento_e_abilita_Elaborazione()
        Esegui(Sub()
                   NuoveFinestre()
                   ' The archive interleaves the codes S1, G1, S2 and so on, so slot 2 holds G1
                   ' and slot 7 holds S4.
                   CaricaArchivio()
                   Assert.Equal(7, ContTotalDomande)
                   Assert.Equal({"Domanda G1", "A-G1", "B-G1", "C-G1", "R-G1", "Geografia"}, {DOM(2), RISP_A(2), RISP_B(2), RISP_C(2), RISP_Esatta(2), ARG(2)})
                   Assert.Equal({"Domanda S4", "Storia"}, {DOM(7), ARG(7)})
                   ' Storia has S1 to S4, Geografia G1 to G3, and Scienze none.
                   Assert.Equal({4, 3, 0}, {ContArg(1), ContArg(2), ContArg(3)})
                   Assert.Equal("Hai caricato 7 Domande", Programma.Forms.Domande.Label_Info1.Text)
                   Assert.Contains("Domanda S4 - Storia", Programma.Forms.Domande.TextBox_Lista.Lines)
                   Assert.True(Programma.Forms.Scrivania.Button_Elaborazione.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub Un_nuovo_caricamento_di_Domande_conta_da_capo_e_salta_le_righe_malformate()
        Esegui(Sub()
                   NuoveFinestre()
                   CaricaArchivio()
                   File.WriteAllText("poche.csv", "Domanda;Risposta A;Risposta B;Risposta C;Risposta esatta;Argomento" & vbCrLf &
                                     """Rotta""x;x;y;z;x;Storia" & vbCrLf & "Nuova;x;y;z;x;Scienze" & vbCrLf)
                   CaricaDomande("poche.csv")
                   Assert.Equal({"Valore non valido"}, Messaggi)
                   ' The header is skipped and the broken row is dropped, so only "Nuova" is
                   ' stored, in slot 1.
                   Assert.Equal(1, ContTotalDomande)
                   Assert.Equal({"Nuova", "Scienze"}, {DOM(1), ARG(1)})
                   ' The topics from the earlier load are recounted against the new single
                   ' question.
                   Assert.Equal({0, 0, 1}, {ContArg(1), ContArg(2), ContArg(3)})
               End Sub)
    End Sub

    <Fact>
    Public Sub Un_file_non_csv_e_rifiutato_da_Argomenti_e_Domande()
        Esegui(Sub()
                   NuoveFinestre()
                   CaricaArchivio()
                   ' A .txt name fails the extension check before anything is read.
                   File.WriteAllText("altro.txt", "Argomenti;Arte" & vbCrLf)
                   CaricaArgomenti("altro.txt")
                   CaricaDomande("altro.txt")
                   Assert.Equal({"ATTENZIONE ! Il file selezionato non è valido", "ATTENZIONE ! Il file selezionato non è valido"}, Messaggi)
                   ' Both rejections leave the counts from the first load unchanged.
                   Assert.Equal({3, 7}, {ContTotalArgomenti, ContTotalDomande})
                   Assert.Equal("Storia", Argomento(1))
               End Sub)
    End Sub
End Class
