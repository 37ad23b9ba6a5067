''' <summary>
''' Window whose only shown behavior is closing itself when Button2 is clicked.
''' </summary>
Public Class PSI_TopicosTabulados

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
