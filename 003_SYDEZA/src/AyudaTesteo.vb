Public Class AyudaTesteo

    Private Sub btn_CERRAR_Click(sender As System.Object, e As System.EventArgs) Handles btn_CERRAR.Click
        Me.Close()
    End Sub

    Private Sub AyudaTesteo_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        RichTextBox1.SelectionStart = RichTextBox1.Find("PURLOIN")
        ' Some parts of text… more bold.
        Dim newFont2 As New Font(RichTextBox1.Font, FontStyle.Bold)
        ' Find has already selected the keyword, so only that word turns bold; this reruns on
        ' every activation.
        RichTextBox1.SelectionFont = newFont2
    End Sub
End Class
