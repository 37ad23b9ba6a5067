Imports System.IO

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ' ------------------------------------------------------------------------------------------
    ' PESTAÑA INICIO: cada ajuste se guarda en la fila de INICIO al dejar el campo.
    ' ------------------------------------------------------------------------------------------

    ''' <summary>
    ''' Writes one value into the given column of INICIO, as the banner and status line handlers do.
    ''' </summary>
    Private Sub GuardarEnInicio(columna As String, valor As Object)
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim command As New OleDb.OleDbCommand("UPDATE INICIO SET INICIO." & columna & " = ?", StarConn)
        command.Parameters.AddWithValue("@valor", valor)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' Removes double and single quotes from the box itself, so what is seen is what is stored.
    ''' </summary>
    Private Function QuitarComillas(caja As Control) As String
        caja.Text = Replace(caja.Text, """", "")
        caja.Text = Replace(caja.Text, "'", "")
        Return caja.Text
    End Function

    Private Sub txt_Título_De_La_Aventura_LostFocus(sender As Object, e As EventArgs) Handles txt_Título_De_La_Aventura.LostFocus
        GuardarEnInicio("NombreDelJuego", Strings.Left(QuitarComillas(txt_Título_De_La_Aventura), 50))
    End Sub

    Private Sub txt_Autor_De_La_Aventura_LostFocus(sender As Object, e As EventArgs) Handles txt_Autor_De_La_Aventura.LostFocus
        GuardarEnInicio("Autor", Strings.Left(QuitarComillas(txt_Autor_De_La_Aventura), 50))
    End Sub

    Private Sub txt_Trama_de_la_historia_LostFocus(sender As Object, e As EventArgs) Handles txt_Trama_de_la_historia.LostFocus
        GuardarEnInicio("TramaDeLaHistoria", QuitarComillas(txt_Trama_de_la_historia))
    End Sub

    Private Sub txt_Version_LostFocus(sender As Object, e As EventArgs) Handles txt_Version.LostFocus
        GuardarEnInicio("VersionJuego", QuitarComillas(txt_Version))
    End Sub

    Private Sub txt_Año_Creación_LostFocus(sender As Object, e As EventArgs) Handles txt_Año_Creación.LostFocus
        GuardarEnInicio("AñoCreacion", QuitarComillas(txt_Año_Creación))
    End Sub

    Private Sub txt_Descripción_De_La_Historia_LostFocus(sender As Object, e As EventArgs) Handles txt_Descripción_De_La_Historia.LostFocus
        GuardarEnInicio("DescripcionDeLaHistoria", QuitarComillas(txt_Descripción_De_La_Historia))
    End Sub

    Private Sub rtxt_DESCRIPCIÓN_DEL_JUGADOR_LostFocus(sender As Object, e As EventArgs) Handles rtxt_DESCRIPCIÓN_DEL_JUGADOR.LostFocus
        GuardarEnInicio("DescripcionJugador", QuitarComillas(rtxt_DESCRIPCIÓN_DEL_JUGADOR))
    End Sub

    Private Sub rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA_CheckedChanged(sender As Object, e As EventArgs) Handles rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA.CheckedChanged
        GuardarEnInicio("DescLocalAbrev", rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA.Checked)
    End Sub

    Private Sub rbtn_DESCRIPCION_LOCALIDAD_COMPLETA_CheckedChanged(sender As Object, e As EventArgs) Handles rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.CheckedChanged
        GuardarEnInicio("DescLocalCompleta", rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.Checked)
    End Sub

    Private Sub chk_MARCADOR_DE_PUNTOS_CheckedChanged(sender As Object, e As EventArgs) Handles chk_MARCADOR_DE_PUNTOS.CheckedChanged
        GuardarEnInicio("MarcadorPuntos", chk_MARCADOR_DE_PUNTOS.Checked)
    End Sub

    Private Sub chk_PREVENCION_DE_DESHACER_CheckedChanged(sender As Object, e As EventArgs) Handles chk_PREVENCION_DE_DESHACER.CheckedChanged
        GuardarEnInicio("PrevencionUndo", chk_PREVENCION_DE_DESHACER.Checked)
    End Sub

    ''' <summary>
    ''' The file name is shown in the label and kept in Gráfico; the full path, which the loader
    ''' gives to the picture box, in RutaDelGráfico.
    ''' </summary>
    Private Sub PictureBox_GRAFICO_INICIO_Click(sender As Object, e As EventArgs) Handles PictureBox_GRAFICO_INICIO.Click
        Dim dlgAbrir As New OpenFileDialog

        If dlgAbrir.ShowDialog() = DialogResult.OK Then
            lbl_RUTA_DEL_GRAFICO_INICIO.Text = dlgAbrir.SafeFileName
            If Not MostrarGrafico(PictureBox_GRAFICO_INICIO, dlgAbrir.FileName) Then Exit Sub
            GuardarEnInicio("Gráfico", dlgAbrir.SafeFileName)
            GuardarEnInicio("RutaDelGráfico", dlgAbrir.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Shows the picture file in the box. A file that is no picture is refused with its message,
    ''' and False tells the caller to save nothing.
    ''' </summary>
    Private Function MostrarGrafico(caja As PictureBox, ruta As String) As Boolean
        Try
            caja.Image = Image.FromFile(ruta)
            Return True
        Catch ex As System.Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Private Sub bto_ELIMINAR_GRAFICO_INICIO_Click(sender As Object, e As EventArgs) Handles bto_ELIMINAR_GRAFICO_INICIO.Click
        PictureBox_GRAFICO_INICIO.Image = Nothing
        lbl_RUTA_DEL_GRAFICO_INICIO.Text = ""
        GuardarEnInicio("Gráfico", "")
        GuardarEnInicio("RutaDelGráfico", "")
    End Sub

    Private Sub btn_Ver_Texto_Opciones_Inicio_Click(sender As Object, e As EventArgs) Handles btn_Ver_Texto_Opciones_Inicio.Click
        Call ListarPropiedadesIniciales()
    End Sub

    ' ------------------------------------------------------------------------------------------
    ' PESTAÑAS MAPA, ORTOGRAFÍA Y NUEVAS ACCIONES
    ' ------------------------------------------------------------------------------------------

    Private Sub TabMAPA_Click(sender As System.Object, e As System.EventArgs) Handles TabMAPA.Click

    End Sub

    Private Sub btn_FUENTE_MAPA_Click(sender As Object, e As EventArgs) Handles btn_FUENTE_MAPA.Click
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            lbl_FUENTE_MAPA.Text = FontDialog1.Font.Name
        End If
    End Sub

    Private Sub btn_FUENTE_DEL_TÍTULO_Click(sender As Object, e As EventArgs) Handles btn_FUENTE_DEL_TÍTULO.Click
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            lbl_FUENTE_DEL_TÍTULO.Text = FontDialog1.Font.Name
        End If
    End Sub

    ''' <summary>
    ''' The fonts of the annotations (Label77), subtitles (Label80) and room names (Label92).
    ''' </summary>
    Private Sub FuenteDelMapa_Click(sender As Object, e As EventArgs) Handles Button3.Click, Button4.Click, Button5.Click
        Dim Etiqueta As Label = If(sender Is Button3, Label77, If(sender Is Button4, Label80, Label92))
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            Etiqueta.Text = FontDialog1.Font.Name
        End If
    End Sub

    Private Sub btn_VER_TEXTO_MAPA_Click(sender As Object, e As EventArgs) Handles btn_VER_TEXTO_MAPA.Click
        Call ListarPropiedadesDelMapa()
    End Sub

    Private Sub CargarFicheroToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CargarFicheroToolStripMenuItem.Click
        Dim dlgAbrir As New OpenFileDialog
        ' A missing file is reported here, as CargarLaBaseDeDatos does, not by the dialog.
        dlgAbrir.CheckFileExists = False

        If dlgAbrir.ShowDialog() = DialogResult.OK Then
            If Not File.Exists(dlgAbrir.FileName) Then
                MsgBox("Se ha producido un error al abrir el fichero")
                Exit Sub
            End If
            rtxt_TEXTO_FUENTE_ORIGINAL.Text = File.ReadAllText(dlgAbrir.FileName)
        End If
    End Sub

    ''' <summary>
    ''' The new verb is understood as the command chosen in the list; a change to either rebuilds
    ''' the line.
    ''' </summary>
    Private Sub cbo_NUEVA_ACCION_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_NUEVA_ACCION.SelectedIndexChanged, txt_VERBO_EN_INFINITIVO.TextChanged
        rtxt_NUEVA_ACCION.Text = "Understand the command """ & txt_VERBO_EN_INFINITIVO.Text & """ as """ & LCase(cbo_NUEVA_ACCION.Text) & """."
    End Sub
End Class
