''' <summary>
''' Decides at startup whether the program may run, based on two files in a shared folder: one holds
''' an installation code, the other a start date and a status marker. On load, a new folder gets a
''' nine-digit installation code built from three random numbers. The status file then decides the
''' path: the activated marker, or the trial marker within 30 days, opens Scrivania modally.
''' Otherwise the key entry controls are shown. The two buttons rewrite the status file and close
''' the form, so the new state is read on the next start.
''' </summary>
Public Class Attivazione
    Dim Data_Trial
    Dim Codice_Attivazione
    Dim Codice_Installazione
    Dim Chiave_Attivazione
    Dim Trial_Count As Integer
    Dim Y As Integer
    Private Sub Attivazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Vedo se esiste la corretta cartella
        If Not (IO.Directory.Exists("C:\Documents and Settings\All Users\winBCC")) Then
            My.Computer.FileSystem.CreateDirectory("C:\Documents and Settings\All Users\winBCC")
            ' Creao codice Installazione
            Dim Numero As New Random
            Dim Numero2 As New Random
            Dim Numero3 As New Random
            Dim A, B, C As Integer
            A = Numero.Next(500, 999)
            B = Numero2.Next(100, 200)
            C = Numero3.Next(350, 499)
            ' A & B & C joins the three numbers as text, and the result converts back to Integer.
            ' For example, 512, 150 and 400 give 512150400. Each part always has three digits, so
            ' the code has nine digits and fits in an Integer.
            Y = A & B & C
            Label_Codice_Installazione.Text = Y

            ' The code is appended as a single line, and Button_Codice_Click later reads it back
            ' with ReadLine.
            My.Computer.FileSystem.WriteAllText("C:\Documents and Settings\All Users\winBCC\winBCC.bll", Y, True)


        Else
            ' Visualizzo codice Istallazione e poi inserisco la chiave di attivazione
            If Not (IO.File.Exists("C:\Documents and Settings\All Users\winBCC\winBCC.bll")) Then
                ' Se non esiste il file creom l' interno e la variabile con il codice, almeno sono compatibili anche se lanciato nuovamente la versione
                ' con il codice di installazione.
                My.Computer.FileSystem.WriteAllText("C:\Documents and Settings\All Users\winBCC\winBCC.bll", Y, True)
            Else
                Dim Tipo_Istallazione
                Tipo_Istallazione = My.Computer.FileSystem.OpenTextFileReader("C:\Documents and Settings\All Users\winBCC\winBCC.bll")
                ' Only the first line is read, because the code was written as one line.
                Codice_Installazione = Tipo_Istallazione.ReadLine
                Label_Codice_Installazione.Text = Codice_Installazione
                Tipo_Istallazione.close()
            End If

        End If

        ' With no status file, neither a key nor a trial has been recorded, so both the key entry
        ' and the trial button are offered.
        If Not (IO.File.Exists("C:\Documents and Settings\All Users\winBCC\winBC.bll")) Then
            Label1.Visible = True
            Label2.Visible = True
            TextBox_Codice.Visible = True
            Button_Codice.Visible = True
            Button_Trial.Visible = True
        Else
            Dim Attivazione_Stream
            Attivazione_Stream = My.Computer.FileSystem.OpenTextFileReader("C:\Documents and Settings\All Users\winBCC\winBC.bll")
            Data_Trial = Attivazione_Stream.ReadLine
            Codice_Attivazione = Attivazione_Stream.ReadLine
            ' Counts whole days from the stored start date to today, reading the date back from
            ' the text that Date.Today was written as.
            Trial_Count = DateDiff(DateInterval.Day, Data_Trial, Date.Today)
            '' Inserirmo se scade il trial con maschera che chiede la regsitrazione

            If Codice_Attivazione = "@<>@" Then
                ' ShowDialog blocks until Scrivania closes, and then this form closes too.
                Scrivania.ShowDialog()
                Me.Close()
            ElseIf Codice_Attivazione = "999-666" And Trial_Count <= 30 Then
                Scrivania.ShowDialog()
                Me.Close()
            Else
                MsgBox("Il perido di prova di 30 gg E' TERMINATO !", MsgBoxStyle.Information, "INSERISCI LA CHIAVE DI ATTIVAZIONE !")
                Label1.Visible = True
                Label2.Visible = True
                TextBox_Codice.Visible = True
                Button_Codice.Visible = True
                ' The trial button stays hidden here, so an expired trial cannot be restarted from
                ' this form.
                Button_Trial.Visible = False
            End If
            Attivazione_Stream.close()
        End If
    End Sub

    Private Sub Button_Codice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Codice.Click
        Dim Chiave
        Dim Chiave_Installazione_1 As Double
        Dim Chiave_Installazione_2 As Double
        Dim Chiave_Installazione_3 As Double
        Chiave = My.Computer.FileSystem.OpenTextFileReader("C:\Documents and Settings\All Users\winBCC\winBCC.bll")
        Codice_Installazione = Chiave.ReadLine
        Chiave.close()

        ' The three slices overlap. With 512150400, Mid gives "512", "215040" and "0400". The
        ' expected key is therefore 215040 * (400 - 512) = -24084480.
        Chiave_Installazione_1 = Val(Mid(Codice_Installazione, 1, 3))
        Chiave_Installazione_2 = Val(Mid(Codice_Installazione, 3, 6))
        Chiave_Installazione_3 = Val(Mid(Codice_Installazione, 6, 9))
        Chiave_Attivazione = Chiave_Installazione_2 * (Chiave_Installazione_3 - Chiave_Installazione_1)

        ' Both an empty box and a wrong number close the form without writing anything.
        If TextBox_Codice.Text = "" Or Val(TextBox_Codice.Text) <> Chiave_Attivazione Then
            MsgBox("La chiave inserita non è valida !", MsgBoxStyle.Critical, "ATTENZIONE !")
            Me.Close()
        Else
            ' Generale la chiave d' installazione
            If IO.File.Exists("C:\Documents and Settings\All Users\winBCC\winBC.bll") Then
                ' The old file is deleted first because the writes below append; otherwise the
                ' activated marker would follow the old lines instead of being the second line
                ' read at load.
                My.Computer.FileSystem.DeleteFile("C:\Documents and Settings\All Users\winBCC\winBC.bll")
            End If
            Dim Data_Installazione As New List(Of String)
            Data_Installazione.Add(Date.Today)
            Data_Installazione.Add(vbCrLf)
            Data_Installazione.Add("@<>@")
            ' Writing the date, a CRLF and the marker produces the two lines that the load handler
            ' reads as Data_Trial and Codice_Attivazione.
            For n = 0 To 2
                My.Computer.FileSystem.WriteAllText("C:\Documents and Settings\All Users\winBCC\winBC.bll", Data_Installazione(n), True)
            Next
            MsgBox("La chiave inserita è valida, riavvia il programma !", MsgBoxStyle.Information, "OK !")
            Me.Close()
        End If
    End Sub

    Private Sub Button_Trial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Trial.Click
        Dim Data_Installazione As New List(Of String)
        Data_Installazione.Add(Date.Today)
        Data_Installazione.Add(vbCrLf)
        Data_Installazione.Add("999-666")
        ' Nothing is deleted here, because this button is only visible when the status file does
        ' not yet exist.
        For n = 0 To 2
            My.Computer.FileSystem.WriteAllText("C:\Documents and Settings\All Users\winBCC\winBC.bll", Data_Installazione(n), True)
        Next
        MsgBox("Il perido prova di 30 gg parte da oggi, riavvia il programma !", MsgBoxStyle.Information, "OK !")
        Me.Close()

    End Sub
End Class
