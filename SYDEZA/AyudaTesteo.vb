''' <summary>
''' Each time the window is activated, it finds the first "PURLOIN" in the rich text box and sets a
''' bold font from that position; the button closes the window.
''' </summary>
Public Class AyudaTesteo

    Private Sub btn_CERRAR_Click(sender As System.Object, e As System.EventArgs) Handles btn_CERRAR.Click
        Me.Close()
    End Sub

    Private Sub AyudaTesteo_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        Dim pos As Integer = RichTextBox1.Find("PURLOIN")
        ' Find returns -1 when the word is absent, so the formatting is left unchanged.
        If pos < 0 Then Exit Sub
        RichTextBox1.SelectionStart = pos
        ' Some parts of text… more bold.
        Using newFont2 As New Font(RichTextBox1.Font, FontStyle.Bold)
            RichTextBox1.SelectionFont = newFont2
        End Using
    End Sub
End Class
