Imports Programma = Test_risposta_multipla.My.MyProject

Public Class AttivazioneTest

    ''' <summary>
    ''' Folder where the trial writes winBC.bll; deleting it makes the next start a first start.
    ''' </summary>
    Private Const Licenza As String = "C:\Documents and Settings\All Users\winBCC"

    ''' <summary>A start of the program: a new Attivazione as the main form, run until it closes.</summary>
    Private Sub Avvia(Optional ByVal Passo As Action(Of Attivazione) = Nothing, Optional ByVal Passo_Scrivania As Action(Of Scrivania) = Nothing)
        ' Fresh default instances make each start behave like a new run of the program.
        NuoveFinestre()
        Dim Modulo = Programma.Forms.Attivazione
        ' The hooks are registered before Application.Run so that they fire inside its loop once
        ' their form is visible.
        If Passo IsNot Nothing Then Quando(Modulo, Sub() Passo(Modulo))
        If Passo_Scrivania IsNot Nothing Then Quando(Programma.Forms.Scrivania, Sub() Passo_Scrivania(Programma.Forms.Scrivania))
        ' Blocks until Attivazione closes, either through the step itself or when a failing step
        ' closes it.
        Application.Run(Modulo)
    End Sub

    Private Sub PrimoAvvio(ByVal Passo As Action(Of Attivazione))
        ' Without the licence folder, the program shows the installation code and the trial
        ' button.
        Cancella(Licenza)
        Avvia(Passo)
    End Sub

    <Fact>
    Public Sub Prova_di_30_giorni_poi_il_nuovo_avvio_apre_la_Scrivania()
        Esegui(Sub()
                   Dim Codice As String = Nothing
                   Dim Prova_Visibile = False
                   PrimoAvvio(Sub(Modulo)
                                  Codice = Modulo.Label_Codice_Installazione.Text
                                  Prova_Visibile = Modulo.Button_Trial.Visible
                                  Modulo.Button_Trial.PerformClick()
                              End Sub)
                   ' The installation code shown on a first start is nine digits.
                   Assert.Matches("^\d{9}$", Codice)
                   Assert.True(Prova_Visibile)
                   Assert.True(File.Exists(Licenza & "\winBC.bll"))
                   Assert.Equal("Il perido prova di 30 gg parte da oggi, riavvia il programma !", Messaggi.Single())

                   Dim Scrivania_Aperta = False
                   ' The licence written by the trial is still present, so this start reaches the
                   ' desk; ESCI ends it.
                   Avvia(Passo_Scrivania:=Sub(Scrivania)
                                              Scrivania_Aperta = True
                                              Scrivania.Button_Esci.PerformClick()
                                          End Sub)
                   Assert.True(Scrivania_Aperta)
               End Sub)
    End Sub

    <Fact>
    Public Sub Chiave_vuota_o_errata_non_valida()
        Esegui(Sub()
                   ' An empty key and a short wrong key must each be refused.
                   For Each Chiave In {"", "123"}
                       PrimoAvvio(Sub(Modulo)
                                      Modulo.TextBox_Codice.Text = Chiave
                                      Modulo.Button_Codice.PerformClick()
                                  End Sub)
                   Next
                   Assert.Equal({"La chiave inserita non è valida !", "La chiave inserita non è valida !"}, Messaggi)
                   ' A refused key writes no licence file.
                   Assert.False(File.Exists(Licenza & "\winBC.bll"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Prova_piu_vecchia_di_30_giorni_rifiutata()
        Esegui(Sub()
                   ' A first trial creates the licence folder and file, which the next line
                   ' overwrites.
                   PrimoAvvio(Sub(Modulo) Modulo.Button_Trial.PerformClick())
                   ' A start date 31 days back, one past the 30 allowed, followed by a second
                   ' line.
                   File.WriteAllText(Licenza & "\winBC.bll", CStr(Date.Today.AddDays(-31)) & vbCrLf & "999-666")
                   ' Clears the trial message of the first start so that only the messages of the
                   ' next start are checked.
                   Messaggi.Clear()
                   Dim Prova_Visibile = True
                   Dim Chiave_Visibile = False
                   Avvia(Sub(Modulo)
                             Prova_Visibile = Modulo.Button_Trial.Visible
                             Chiave_Visibile = Modulo.TextBox_Codice.Visible
                             ' Closing Attivazione ends Application.Run after the visibility
                             ' checks.
                             Modulo.Close()
                         End Sub)
                   Assert.Equal("Il perido di prova di 30 gg E' TERMINATO !", Messaggi.Single())
                   Assert.False(Prova_Visibile)
                   ' An expired trial hides the trial button and leaves only key entry.
                   Assert.True(Chiave_Visibile)
               End Sub)
    End Sub
End Class
