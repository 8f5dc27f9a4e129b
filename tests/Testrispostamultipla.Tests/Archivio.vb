Imports Programma = Test_risposta_multipla.My.MyProject

''' <summary>Test helper: writes topic and question files and loads them from the desk.</summary>
Public Module Archivio

    Public Sub CaricaArgomenti(ByVal Percorso As String)
        Dim Argomenti = Programma.Forms.Argomenti
        DallaScrivania(Function(Scrivania) Scrivania.Button_Argomenti, Argomenti, Sub()
                                                                                     Argomenti.TextBox1.Text = Percorso
                                                                                     Argomenti.Button2.PerformClick()
                                                                                     Argomenti.Button3.PerformClick()
                                                                                 End Sub)
    End Sub

    Public Sub CaricaDomande(ByVal Percorso As String)
        Dim Domande = Programma.Forms.Domande
        DallaScrivania(Function(Scrivania) Scrivania.Button_Domande, Domande, Sub()
                                                                                 Domande.TextBox1.Text = Percorso
                                                                                 Domande.Button2.PerformClick()
                                                                                 Domande.Button3.PerformClick()
                                                                             End Sub)
    End Sub

    ''' <summary>
    ''' Topics Storia, Geografia and Scienze; Storia has questions S1 to S4, Geografia G1 to G3,
    ''' Scienze none. The right answer of question X is "R-X".
    ''' </summary>
    Public Sub CaricaArchivio()
        File.WriteAllText("argomenti.csv", "Argomenti" & vbCrLf & "Storia" & vbCrLf & "Geografia" & vbCrLf & "Scienze" & vbCrLf)
        Dim Righe As New List(Of String) From {"Domanda;Risposta A;Risposta B;Risposta C;Risposta esatta;Argomento"}
        For Each Voce In {"S1", "G1", "S2", "G2", "S3", "G3", "S4"}
            Righe.Add("Domanda " & Voce & ";A-" & Voce & ";B-" & Voce & ";C-" & Voce & ";R-" & Voce & ";" & If(Voce.StartsWith("S"), "Storia", "Geografia"))
        Next
        File.WriteAllLines("domande.csv", Righe)
        CaricaArgomenti("argomenti.csv")
        CaricaDomande("domande.csv")
    End Sub

    ''' <summary>
    ''' Loads the archive into an empty C:\TEST, then from the desk sets 2 questions of Storia and
    ''' 3 of Geografia per test, confirms and generates Quanti tests; Poi runs before it closes.
    ''' </summary>
    Public Sub Genera(ByVal Quanti As Integer, Optional ByVal Poi As Action(Of Elaborazione) = Nothing)
        Cancella("C:\TEST")
        CaricaArchivio()
        Dim Elaborazione = Programma.Forms.Elaborazione
        DallaScrivania(Function(Scrivania) Scrivania.Button_Elaborazione, Elaborazione, Sub()
                                                                                           Elaborazione.NumericUpDown1.Value = 2
                                                                                           Elaborazione.NumericUpDown2.Value = 3
                                                                                           Elaborazione.NumericUpDown_Test_da_Generare.Value = Quanti
                                                                                           Elaborazione.Button_Conferma.PerformClick()
                                                                                           Elaborazione.Button_Genera.PerformClick()
                                                                                           If Poi IsNot Nothing Then Poi(Elaborazione)
                                                                                           Elaborazione.Button3.PerformClick()
                                                                                       End Sub)
    End Sub
End Module
