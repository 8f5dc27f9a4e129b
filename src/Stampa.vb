''' <summary>
''' Form whose only handled action is Button3, which closes it.
''' </summary>
Public Class Stampa

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
