Partial Public Class Main
    Inherits System.Windows.Forms.Form

    '----------------------------------------------------- LOCALIDADES

    ''' <summary>
    ''' True while CargarLaBaseDeDatosDesdeListboxLocalidades fills the room's boxes, so the
    ''' handlers those boxes raise then do not write.
    ''' </summary>
    Public CargandoLocalidad As Boolean

    ''' <summary>
    ''' Writes one column of the room whose ID is in txt_ID.
    ''' </summary>
    Private Sub GuardarCampoLocalidad(ByVal Columna As String, ByVal Valor As String)
        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        Dim mySQL As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES." & Columna & " = ? WHERE LOCALIDADES.ID = ?", cnPracticas)
        mySQL.Parameters.AddWithValue("?", Valor)
        mySQL.Parameters.AddWithValue("?", CInt(txt_ID.Text))
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)
        mySQL.Dispose()

        cnPracticas.Close()
    End Sub

    Private Sub txt_LOCALIDADES_NOMBRE_IMPRESO_LostFocus(sender As Object, e As System.EventArgs) Handles txt_LOCALIDADES_NOMBRE_IMPRESO.LostFocus
        txt_LOCALIDADES_NOMBRE_IMPRESO.Text = Replace(txt_LOCALIDADES_NOMBRE_IMPRESO.Text, """", "")
        txt_LOCALIDADES_NOMBRE_IMPRESO.Text = Replace(txt_LOCALIDADES_NOMBRE_IMPRESO.Text, "'", "")
        GuardarCampoLocalidad("NombreImpreso", txt_LOCALIDADES_NOMBRE_IMPRESO.Text)
    End Sub

    Private Sub txt_LOCALIDAD_DESCRIPCION_INICIAL_LostFocus(sender As Object, e As System.EventArgs) Handles txt_LOCALIDAD_DESCRIPCION_INICIAL.LostFocus
        txt_LOCALIDAD_DESCRIPCION_INICIAL.Text = Replace(txt_LOCALIDAD_DESCRIPCION_INICIAL.Text, """", "")
        txt_LOCALIDAD_DESCRIPCION_INICIAL.Text = Replace(txt_LOCALIDAD_DESCRIPCION_INICIAL.Text, "'", "")
        GuardarCampoLocalidad("Descripción_Inicial", txt_LOCALIDAD_DESCRIPCION_INICIAL.Text)
    End Sub

    ''' <summary>
    ''' The description is kept as it is typed; the text a room load puts in the box is not
    ''' written back.
    ''' </summary>
    Private Sub txt_LOCALIDAD_DESCRIPCION_INICIAL_TextChanged(sender As Object, e As System.EventArgs) Handles txt_LOCALIDAD_DESCRIPCION_INICIAL.TextChanged
        If CargandoLocalidad Then
            Exit Sub
        End If
        GuardarCampoLocalidad("Descripción_Inicial", txt_LOCALIDAD_DESCRIPCION_INICIAL.Text)
    End Sub

    Private Sub txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA_LostFocus(sender As Object, e As System.EventArgs) Handles txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA.LostFocus
        txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA.Text = Replace(txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA.Text, """", "")
        txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA.Text = Replace(txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA.Text, "'", "")
        GuardarCampoLocalidad("Descripción_Una_Vez_Visitada", txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA.Text)
    End Sub

    ''' <summary>
    ''' Same refill as the N combo, here for subir.
    ''' </summary>
    Private Sub cbo_SUBIR_DropDown(sender As Object, e As System.EventArgs) Handles cbo_SUBIR.DropDown
        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        Dim mySQL As New OleDb.OleDbCommand("SELECT * FROM LOCALIDADES", cnPracticas)
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)

        cbo_SUBIR.Items.Clear()
        Me.cbo_SUBIR.Items.Add("")
        While myReader.Read
            Me.cbo_SUBIR.Items.Add(myReader.Item("NombreLocalidad").ToString)
        End While
        mySQL.Dispose()
        cnPracticas.Close()
        ValorAnteriorDelCombo = cbo_SUBIR.Text
    End Sub

    ''' <summary>
    ''' As Form1 does, the label shows the file's name; the path is kept in RutaDelGráfico.
    ''' </summary>
    Private Sub PictureBox_GRAFICO_LOCALIDAD_Click(sender As Object, e As System.EventArgs) Handles PictureBox_GRAFICO_LOCALIDAD.Click
        Dim ficheroGraficoLocalidad As String

        Dim dlgAbrir As New OpenFileDialog

        If dlgAbrir.ShowDialog() = DialogResult.OK Then
            ficheroGraficoLocalidad = dlgAbrir.FileName

            lbl_RUTA_DEL_GRAFICO_LOCALIDAD.Text = dlgAbrir.SafeFileName
            If Not MostrarGrafico(PictureBox_GRAFICO_LOCALIDAD, ficheroGraficoLocalidad) Then Exit Sub

            GuardarCampoLocalidad("Gráfico", lbl_RUTA_DEL_GRAFICO_LOCALIDAD.Text)
            GuardarCampoLocalidad("RutaDelGráfico", ficheroGraficoLocalidad)
        End If
    End Sub

    Private Sub btn_ELIMINAR_GRAFICO_LOCALIDAD_Click(sender As Object, e As System.EventArgs) Handles btn_ELIMINAR_GRAFICO_LOCALIDAD.Click
        PictureBox_GRAFICO_LOCALIDAD.Image = Nothing
        lbl_RUTA_DEL_GRAFICO_LOCALIDAD.Text = ""
        GuardarCampoLocalidad("Gráfico", "")
        GuardarCampoLocalidad("RutaDelGráfico", "")
    End Sub

    Private Sub btn_LOCALIDADES_GENERAR_CODIGO_INFORM_Click(sender As Object, e As System.EventArgs) Handles btn_LOCALIDADES_GENERAR_CODIGO_INFORM.Click
        ListarPropiedadesLocalidad()
    End Sub

    '----------------------------------------------------- ORDENAR Y BUSCAR LOCALIDADES

    Private Sub OrdenarLocalidadesAscendente_Click(sender As Object, e As System.EventArgs) Handles ToolStripButton5.Click, OrdenarAlfabéticamenteToolStripMenuItem.Click
        OrdenarListaAlfabeticamente(lst_LOCALIDADES, False)
    End Sub

    Private Sub OrdenarLocalidadesDescendente_Click(sender As Object, e As System.EventArgs) Handles ToolStripButton6.Click, BuscarLocalidadToolStripMenuItem.Click
        OrdenarListaAlfabeticamente(lst_LOCALIDADES, True)
    End Sub

    Private Sub OrdenarLocalidadesPorCreacion_Click(sender As Object, e As System.EventArgs) Handles ToolStripButton14.Click, OrdenarPorCreaciónToolStripMenuItem.Click
        OrdenarLocalidadesPorCreacion()
    End Sub

    ''' <summary>
    ''' Sorts the names in a list of rooms, objects or PSIs and selects again the entry that was
    ''' selected. The loaders find the row by name, so the new order changes no saved row.
    ''' </summary>
    Private Sub OrdenarListaAlfabeticamente(ByVal Lista As ListBox, ByVal Descendente As Boolean)
        Dim Seleccionada As Object = Lista.SelectedItem

        Dim Nombres As New List(Of String)
        For Each Nombre As String In Lista.Items
            Nombres.Add(Nombre)
        Next
        Nombres.Sort(StringComparer.CurrentCultureIgnoreCase)
        If Descendente Then
            Nombres.Reverse()
        End If

        Lista.Items.Clear()
        Lista.Items.AddRange(Nombres.ToArray)

        If Seleccionada IsNot Nothing Then
            Lista.SelectedItem = Seleccionada
        End If
    End Sub

    Private Sub BuscarLocalidad_Click(sender As Object, e As System.EventArgs) Handles ToolStripButton7.Click, BuscarLocalidadToolStripMenuItem1.Click
        BuscarEnLista(lst_LOCALIDADES, "Nombre de la localidad:", "Buscar localidad", "No existe ninguna localidad con el nombre ")
    End Sub

    ''' <summary>
    ''' Asks for a name and selects it in the list; a name that is not there is reported.
    ''' </summary>
    Private Sub BuscarEnLista(ByVal Lista As ListBox, ByVal Pregunta As String, ByVal Titulo As String, ByVal NoExiste As String)
        Dim NombreBuscado As String = InputBox(Pregunta, Titulo)

        ' InputBox returns an empty string on Cancel.
        If NombreBuscado = "" Then
            Exit Sub
        End If

        Dim Posicion As Integer = Lista.FindStringExact(NombreBuscado)
        If Posicion = -1 Then
            MsgBox(NoExiste & """" & NombreBuscado & """.", , UCase(Titulo))
        Else
            Lista.SelectedIndex = Posicion
        End If
    End Sub

End Class
