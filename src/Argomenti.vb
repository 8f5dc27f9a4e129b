''' <summary>
''' Lets the user pick a semicolon-delimited CSV file and loads every field after the first into the
''' shared Argomento array, with ContTotalArgomenti as the count. Button1 opens the dialog, whose
''' FileOk handler puts the path in TextBox1. Button2 parses that path, lists the values and enables
''' Scrivania's Button_Domande. Button3 closes the form.
''' </summary>
Public Class Argomenti

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

        TextBox1.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim PathFile As String = TextBox1.Text
        Dim estensione As String
        Dim lPath As Integer
        Dim Contatore As Integer = 0
        Dim Valori(200000) As Object

        lPath = Len(PathFile)

        ' Only the last three characters are checked, case-sensitively against "csv" or "CSV", so
        ' "a.Csv" is rejected.
        If lPath >= 3 Then
            estensione = PathFile.Substring(lPath - 3)
        Else
            estensione = ""
        End If

        If (lPath > 0 And estensione = "csv") Or (lPath > 0 And estensione = "CSV") Then

            Using MioFile As New Microsoft.VisualBasic.FileIO.TextFieldParser(PathFile)
                MioFile.TextFieldType = FileIO.FieldType.Delimited
                MioFile.SetDelimiters(";")
                While Not MioFile.EndOfData
                    Try
                        Dim currentLine As Object = MioFile.ReadFields()
                        For Each currentField As String In currentLine
                            Contatore += 1
                            ' Fields from all lines go into one flat buffer starting at index 1.
                            ' For example, a line "Titolo" followed by "A;B" fills Valori(1) to
                            ' Valori(3).
                            Valori(Contatore) = currentField
                        Next
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        ' The malformed line is reported and skipped, and parsing continues with
                        ' the next line.
                        MsgBox("Valore non valido")
                    End Try
                End While
            End Using

            Label_Info1.Visible = True
            ' One is subtracted for the first field, so the example above reports 2.
            Label_Info1.Text = ("Hai caricato " & (Contatore - 1) & " Argomenti: ")

            ContTotalArgomenti = 0

            ' Starting at 2 skips the first field. An empty file leaves Contatore at 0, so nothing
            ' is copied.
            For i = 2 To Contatore
                ContTotalArgomenti += 1
                Argomento(ContTotalArgomenti) = Valori(i)
            Next

            For InArr2 = 1 To ContTotalArgomenti
                ' Text is appended to what TextBox_Lista already holds, so loading a second file
                ' adds to the earlier list.
                TextBox_Lista.Text = TextBox_Lista.Text & Environment.NewLine & Argomento(InArr2)
            Next
        Else
            MsgBox("ATTENZIONE ! Il file selezionato non è valido", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        'abilita il pulsante nella mia scrivania
        Scrivania.Button_Domande.Enabled = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Me.Close()
    End Sub
End Class
