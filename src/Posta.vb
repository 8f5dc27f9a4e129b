Imports System.Net.Mail
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Net
Imports System.Net.Mime.MediaTypeNames


Public Class Posta


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        TextBox1.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click 'carica il file con gli indirizzi
        Dim ipath, ext As String


        Dim count, lun As Integer
        Dim tmpL(200000)


        ipath = TextBox1.Text
        count = 0
        lun = Len(ipath)

        ' The extension is the last three characters, and only "csv" or "CSV" is accepted.
        If lun >= 3 Then ext = ipath.Substring(lun - 3) Else ext = ""
        'Se il file è CSV
        If lun > 0 And ext = "csv" Or ext = "CSV" Then

            Using reader As New FileIO.TextFieldParser(ipath)
                reader.TextFieldType = FileIO.FieldType.Delimited
                reader.SetDelimiters(";") 'separatore del file csv
                Dim currentfield As String
                Dim currentRow

                'Loop through each row in the file
                Do While reader.EndOfData = False

                    Try
                        currentRow = reader.ReadFields()
                        'Loop through all fields in the file. 
                        'If any lines are corrupt, report an error and continue parsing. 

                        For Each currentfield In currentRow
                            count = count + 1
                            ' tmpL starts at index 1, and every field of every row counts as one
                            ' entry, not one per row.
                            tmpL(count) = currentfield

                        Next

                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException


                        MsgBox("Valore non valido")

                    End Try

                Loop

            End Using


            Label_Info1.Visible = True

            ' The first field is treated as a header and skipped: a file with a header and 3
            ' addresses gives count = 4, reports 3 and fills Email(1) to Email(3).
            Label_Info1.Text = "Hai caricato " & (count - 1) & " Indirizzi E-mail: "
            ' The Email array is refilled from index 1, but the list text below is appended to, so
            ' loading again adds to what is shown.
            cont_Email = 0

            For i = 2 To count
                cont_Email = cont_Email + 1
                Email(cont_Email) = tmpL(i)
            Next

            For s = 1 To cont_Email
                TextBox_Email.Text = TextBox_Email.Text & Environment.NewLine & Email(s)
            Next

        Else
            MsgBox("ATTENZIONE ! Il file selezionato non è valido", MsgBoxStyle.Exclamation)
            Exit Sub

        End If
    End Sub

    Private Sub Button_OK_Posta_Click(sender As Object, e As EventArgs) Handles Button_OK_Posta.Click
        Button_InviaTest.Enabled = True
    End Sub

    Private Sub Button_InviaTest_Click(sender As Object, e As EventArgs) Handles Button_InviaTest.Click

        ' Only the first test file is checked here; later ones are opened one by one inside the
        ' loop.
        If (System.IO.File.Exists("C:\TEST\Compito1.pdf")) Then

            If (cont_Email <= Nr_Test_Generati) Then
                Dim NonInviati As String = ""

                For k = 1 To cont_Email

                    Dim message As New MailMessage()

                    ' An error for one recipient is noted and sending moves on to the next one.
                    Try
                        message.From = New MailAddress(TextBox_posta.Text)
                        message.To.Add(Email(k))

                        message.Subject = "TEST a risposta multipla"



                        message.Body = TextBox_Messaggio.Text

                        ' Recipient k always gets Compito{k}.pdf, which is why the number of
                        ' generated tests must be at least cont_Email.
                        Dim attachment = New Attachment("C:\TEST\Compito" & k & ".pdf")

                        message.Attachments.Add(attachment)

                        Using smtp As New SmtpClient(TextBox_SMTP.Text)
                            smtp.Port = VB.Int(TextBox_SMTP_Porta.Text)

                            smtp.EnableSsl = True
                            smtp.Credentials = New System.Net.NetworkCredential(TextBox_posta.Text, TextBox_Password.Text)
                            smtp.Send(message)
                        End Using

                    Catch ex As Exception
                        NonInviati = NonInviati & Environment.NewLine & Email(k) & ": " & ex.Message
                    End Try
                    message.Dispose()

                Next

                If NonInviati <> "" Then
                    MsgBox("ATTENZIONE ! Test non inviati a:" & NonInviati, MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            Else
                MsgBox("ATTENZIONE ! Nr. Domande < Nr. Indirizzi E-mail", MsgBoxStyle.Exclamation)
                Exit Sub

            End If
        Else
            MsgBox("Nella cartella C:\TEST non esistono Domande", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        MsgBox("I TEST SONO STATI INVIATI", MsgBoxStyle.Exclamation)


    End Sub

    Private Sub Button_ApriCartella_Click(sender As Object, e As EventArgs) Handles Button_ApriCartella.Click

        Process.Start("Explorer.exe", "C:\TEST\")


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
