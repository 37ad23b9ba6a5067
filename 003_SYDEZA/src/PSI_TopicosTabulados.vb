Public Class PSI_TopicosTabulados

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        AñadirTopicosYRespuestas.lbl_NOMBRE_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.Text = lbl_NOMBRE_PSI_TOPICOS_TABULADOS.Text
        ' The dialog's default instance is reused, so earlier text is cleared.
        AñadirTopicosYRespuestas.rtxt_TOPICO.Text = ""
        AñadirTopicosYRespuestas.rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA.Text = ""
        AñadirTopicosYRespuestas.ShowDialog()
    End Sub

    Private Sub lsb_PSIS_TOPICO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lsb_PSIS_TOPICO.SelectedIndexChanged
        ' Both lists must hold the same count in the same order, since index i pairs a topic with
        ' its answer. The loop stops because setting an unchanged index raises no event.
        lsb_PSIS_RESPUESTA.SelectedIndex = lsb_PSIS_TOPICO.SelectedIndex
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub lsb_PSIS_RESPUESTA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lsb_PSIS_RESPUESTA.SelectedIndexChanged
        lsb_PSIS_TOPICO.SelectedIndex = lsb_PSIS_RESPUESTA.SelectedIndex
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim linea_borrar As Integer

        ' The index is read once, before either removal changes the selection.
        linea_borrar = lsb_PSIS_TOPICO.SelectedIndex

        If linea_borrar >= 0 Then
            lsb_PSIS_RESPUESTA.Items.RemoveAt(linea_borrar)
            lsb_PSIS_TOPICO.Items.RemoveAt(linea_borrar)
        End If
    End Sub
End Class
