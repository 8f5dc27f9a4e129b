''' <summary>
''' Lets the user pick a semicolon-separated question file and loads it into shared arrays indexed
''' from 1. Button1 opens the file dialog, whose FileOk handler copies the chosen path into
''' TextBox1. Button2 reads the path from TextBox1, so a typed path works too. It skips the header
''' row, fills DOM, RISP_A, RISP_B, RISP_C, RISP_Esatta and ARG, counts each topic's questions
''' against Argomento, and enables the desk's Elaborazione button. Topics must be loaded before
''' questions for those counts to be filled. Button3 closes the form.
''' </summary>
Public Class Domande

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

        TextBox1.Text = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Loads the questions CSV: a header row, then one question a row as
    ''' Domanda;Risposta A;Risposta B;Risposta C;Risposta esatta;Argomento, from index 1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim PathFile As String = TextBox1.Text
        Dim estensione As String
        Dim lPath As Integer
        Dim Righe As Integer = 0

        lPath = Len(PathFile)

        If lPath >= 3 Then
            ' Only the last three characters are compared, in exactly two casings, so "a.Csv" is
            ' rejected. A path shorter than three characters gets an empty extension and is
            ' rejected as well.
            estensione = PathFile.Substring(lPath - 3)
        Else
            estensione = ""
        End If

        If (lPath > 0 And estensione = "csv") Or (lPath > 0 And estensione = "CSV") Then

            ' The count restarts on every accepted file. Only slots 1 to the new count are
            ' overwritten, so the higher slots keep values from an earlier, longer file.
            ContTotalDomande = 0

            Using MioFile As New Microsoft.VisualBasic.FileIO.TextFieldParser(PathFile)
                MioFile.TextFieldType = FileIO.FieldType.Delimited
                MioFile.SetDelimiters(";")
                While Not MioFile.EndOfData
                    Try
                        Dim currentLine As String() = MioFile.ReadFields()
                        ' This counter advances only after ReadFields succeeds, so a malformed row
                        ' is neither taken as the header nor stored as a question.
                        Righe += 1
                        'la prima riga è l'intestazione
                        If Righe > 1 Then
                            ContTotalDomande += 1
                            DOM(ContTotalDomande) = currentLine(0)
                            RISP_A(ContTotalDomande) = currentLine(1)
                            RISP_B(ContTotalDomande) = currentLine(2)
                            RISP_C(ContTotalDomande) = currentLine(3)
                            RISP_Esatta(ContTotalDomande) = currentLine(4)
                            ARG(ContTotalDomande) = currentLine(5)
                        End If
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        ' The bad row is reported and skipped, and reading goes on with the next
                        ' line.
                        MsgBox("Valore non valido")
                    End Try
                End While
            End Using

            Label_Info1.Visible = True
            Label_Info1.Text = ("Hai caricato " & ContTotalDomande & " Domande")

            'conta le domande di ciascun argomento
            For k = 1 To ContTotalArgomenti
                ContArg(k) = 0
                For i = 1 To ContTotalDomande
                    If ARG(i) = Argomento(k) Then
                        ContArg(k) += 1
                    End If
                Next
            Next

            For InArr2 = 1 To ContTotalDomande
                ' The list is appended to and never cleared. Each entry starts with a newline, so
                ' the first line is empty and a second load lands below the first.
                TextBox_Lista.Text = TextBox_Lista.Text & Environment.NewLine & DOM(InArr2) & " - " & ARG(InArr2)
            Next
        Else
            MsgBox("ATTENZIONE ! Il file selezionato non è valido", MsgBoxStyle.Exclamation)
            ' Leaving here keeps the earlier arrays, counts and the Elaborazione button state
            ' unchanged.
            Exit Sub
        End If

        'abilita il pulsante nella mia scrivania
        Scrivania.Button_Elaborazione.Enabled = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Me.Close()
    End Sub
End Class
