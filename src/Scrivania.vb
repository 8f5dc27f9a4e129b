''' <summary>
''' Acts as the program's launching menu. On load it creates the C:\TEST folder if it is missing and
''' leaves an existing one untouched. Each button, and the picture box, opens another form through
''' its default instance with ShowDialog. Because these dialogs are modal, only one is open at a
''' time, and this form waits until it is closed. Button_Esci closes this form itself.
''' </summary>
Public Class Scrivania


    Private Sub Scrivania_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If System.IO.Directory.Exists("C:\TEST") = False Then
            My.Computer.FileSystem.CreateDirectory("C:\TEST")

        End If

    End Sub

    Private Sub Button_Argomenti_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Argomenti.Click
        Argomenti.ShowDialog()
    End Sub

    Private Sub Button_Info_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Info.Click
        Guida.ShowDialog()
    End Sub

    Private Sub Button_Domande_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Domande.Click
        Domande.ShowDialog()
    End Sub

    Private Sub Button_Elaborazione_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Elaborazione.Click
        Elaborazione.ShowDialog()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Info.ShowDialog()
    End Sub

    Private Sub Button_Posta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Posta.Click
        Posta.ShowDialog()
    End Sub

    Private Sub Button_Esci_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Esci.Click
        Me.Close()
    End Sub
End Class
