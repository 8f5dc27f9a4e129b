Imports Programma = Test_risposta_multipla.My.MyProject

''' <summary>
''' xUnit tests that drive the program's own forms and check which windows open, what they display
''' and what is left visible once the program's buttons are pressed.
''' </summary>
Public Class ScrivaniaTest

    <Fact>
    Public Sub Crea_TEST_apre_Argomenti_e_ESCI_la_chiude()
        Esegui(Sub()
                   ' C:\TEST is deleted first, so the Directory.Exists check further down can only
                   ' pass if this run creates the directory.
                   Cancella("C:\TEST")
                   NuoveFinestre()
                   Dim Argomenti = Programma.Forms.Argomenti
                   ' The flag changes only inside the callback, so the Assert.True below fails if
                   ' the callback body never runs.
                   Dim Argomenti_Aperto = False
                   DallaScrivania(Function(Scrivania) Scrivania.Button_Argomenti, Argomenti, Sub()
                                                                                                Argomenti_Aperto = True
                                                                                                Argomenti.Button3.PerformClick()
                                                                                            End Sub)
                   Assert.True(Directory.Exists("C:\TEST"))
                   Assert.True(Argomenti_Aperto)
                   ' After the flow ends, the Scrivania form is expected to be hidden.
                   Assert.False(Programma.Forms.Scrivania.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub GUIDA_e_immagine_aprono_Guida_e_Info_che_si_chiudono()
        Esegui(Sub()
                   NuoveFinestre()
                   Dim Scrivania = Programma.Forms.Scrivania
                   Dim Guida = Programma.Forms.Guida
                   Dim Info = Programma.Forms.Info
                   ' Texts are appended in callback order: index 0 must come from Guida and index
                   ' 1 from Info, so both assertions below rely on that order.
                   Dim Testi As New List(Of String)
                   ' Every callback is set up before ShowDialog, which blocks until Scrivania
                   ' closes; pressing Button_Esci is the last step inside.
                   Quando(Scrivania, Sub()
                                         Quando(Guida, Sub()
                                                           Testi.Add(Guida.TextBox_Guida.Text)
                                                           Guida.Button3.PerformClick()
                                                       End Sub)
                                         Scrivania.Button_Info.PerformClick()
                                         Quando(Info, Sub()
                                                          Testi.Add(Info.Label_Intestazione.Text & " " & Info.Label_Release.Text & " " & Info.Label_Contatto.Text)
                                                          Info.Button3.PerformClick()
                                                      End Sub)
                                         Clicca(Scrivania.PictureBox1)
                                         Scrivania.Button_Esci.PerformClick()
                                     End Sub)
                   Scrivania.ShowDialog()
                   ' Contains rather than Equal, because the semicolon-separated column header
                   ' only needs to appear somewhere in the Guida text.
                   Assert.Contains("Domanda;Risposta A;Risposta B;Risposta C;Risposta esatta;Argomento", Testi(0))
                   Assert.Equal("SOFTWARE PER L'ELABORAZIONE DI TEST A RISPOSTA MULTIPLA Release 3.0 info@software.example", Testi(1))
                   ' Or evaluates both sides, so the assertion fails if either form is still
                   ' visible.
                   Assert.False(Guida.Visible Or Info.Visible)
               End Sub)
    End Sub
End Class
