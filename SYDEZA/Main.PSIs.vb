Partial Public Class Main
    Inherits System.Windows.Forms.Form

    '----------------------------------------------------- PSIS

    ''' <summary>
    ''' Runs one SQL statement on the game file, binding the values to its ? in order.
    ''' </summary>
    Private Sub EjecutarSQLPSI(ByVal SQL As String, ByVal ParamArray Valores() As Object)
        ' Each call opens its own connection to the file named by txtBase and closes it before
        ' returning, so no connection is held between saves.
        Dim cnPracticas As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)
        cnPracticas.Open()
        Dim mySQL As New OleDb.OleDbCommand(SQL, cnPracticas)
        For Each Valor As Object In Valores
            ' OLE DB binds ? markers by position, so "?" is only a label and Valores must follow
            ' the markers' order. In the location save below, the location text fills the first ?
            ' and the PSI name fills the second.
            mySQL.Parameters.AddWithValue("?", Valor)
        Next
        ' The statement runs here. The reader is not read, and the connection is closed right
        ' after.
        Dim myReader As OleDb.OleDbDataReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)
        mySQL.Dispose()
        cnPracticas.Close()
    End Sub

    Private Sub NuevoPSI_Click(sender As Object, e As EventArgs) Handles ToolStripButtonNUEVO_PSI.Click, NuevoPSIToolStripMenuItem.Click
        ' Only delegates to CrearNuevoPSI.
        Call CrearNuevoPSI()
    End Sub

    Private Sub lst_PSIS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lst_PSIS.SelectedIndexChanged
        ' Clearing the list also raises this, with no PSI selected.
        If lst_PSIS.SelectedIndex <> -1 Then
            ' Only delegates to CargarLaBaseDeDatosDesdeListboxPSIS.
            Call CargarLaBaseDeDatosDesdeListboxPSIS()
        End If
    End Sub

    Private Sub cbo_LOCALIZACION_PSI_LostFocus(sender As Object, e As EventArgs) Handles cbo_LOCALIZACION_PSI.LostFocus
        ' The save runs each time focus leaves the box, keyed by the name in txt_Nombre_PSI. Every
        ' PSIS row with that name is changed.
        EjecutarSQLPSI("UPDATE PSIS SET PSIS.LocalizacionPSI = ? WHERE PSIS.NombrePSI = ?", cbo_LOCALIZACION_PSI.Text, txt_Nombre_PSI.Text)
    End Sub

    ''' <summary>
    ''' The button's text is the TipoPSI the loader reads back. Only the user's choice raises Click.
    ''' </summary>
    Private Sub TipoPSI_Click(sender As Object, e As EventArgs) Handles rbt_Hombre.Click, rbt_Mujer.Click, rbt_Animal.Click
        ' All three buttons share this handler, so sender is whichever was clicked. Its Text is
        ' written verbatim as the type.
        EjecutarSQLPSI("UPDATE PSIS SET PSIS.TipoPSI = ? WHERE PSIS.NombrePSI = ?", CType(sender, RadioButton).Text, txt_Nombre_PSI.Text)
    End Sub

    ''' <summary>
    ''' Each box keeps its text in the PSIS column at the same place in Columnas.
    ''' </summary>
    Private Sub TextoPSI_LostFocus(sender As Object, e As EventArgs) Handles txt_PSI_NOMBRE_IMPRESO.LostFocus, txt_PSI_APARIENCIA_INICIAL.LostFocus, txt_PSI_DESCRIPCION_INICIAL.LostFocus, txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.LostFocus
        ' Cajas and Columnas must keep the same length and order, because a box's position in one
        ' picks its column in the other.
        Dim Cajas() As TextBox = {txt_PSI_NOMBRE_IMPRESO, txt_PSI_APARIENCIA_INICIAL, txt_PSI_DESCRIPCION_INICIAL, txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO}
        Dim Columnas() As String = {"NombreImpresoPSI", "AparienciaInicialPSI", "DescripcionInicialPSI", "DescripcionPSIunavezexaminado"}
        ' Array.IndexOf gives the sender's position. For example, txt_PSI_DESCRIPCION_INICIAL is
        ' at 2, so Columnas(2) gives DescripcionInicialPSI. The column name is concatenated
        ' because ? can carry only values. A sender not in Cajas gives -1, and Columnas(-1)
        ' throws.
        EjecutarSQLPSI("UPDATE PSIS SET PSIS." & Columnas(Array.IndexOf(Cajas, sender)) & " = ? WHERE PSIS.NombrePSI = ?", CType(sender, TextBox).Text, txt_Nombre_PSI.Text)
    End Sub

    ''' <summary>
    ''' Shows the name on the topics, random-replies and predefined-replies pages.
    ''' </summary>
    Private Sub txt_Nombre_PSI_TextChanged(sender As Object, e As EventArgs) Handles txt_Nombre_PSI.TextChanged
        ' These copies are only for display. The saves on those pages still read txt_Nombre_PSI.
        txt_PSI_TOPICOS_TABULADOS.Text = txt_Nombre_PSI.Text
        txt_PSI_PRE_RESPUESTAS_ALEATORIAS.Text = txt_Nombre_PSI.Text
        txt_PSI_RESP_PREDEFINIDAS.Text = txt_Nombre_PSI.Text
    End Sub

    Private Sub txt_PSI_OBJETO_QUE_SE_LE_DA_TextChanged(sender As Object, e As EventArgs) Handles txt_PSI_OBJETO_QUE_SE_LE_DA.TextChanged
        ' No column keeps it: ListarPsis and ListarTodosLosPSIs read the box itself.
    End Sub

    Private Sub btn_PSIS_Sinonimos_Click(sender As Object, e As EventArgs) Handles btn_PSIS_Sinonimos.Click
        ' ShowDialog blocks until SinonimosPSIs is closed.
        SinonimosPSIs.ShowDialog()
    End Sub

    '----------------------------------------------------- TÓPICOS Y RESPUESTAS

    ''' <summary>
    ''' Opens AñadirTopicosYRespuestas for this PSI in the given mode, with the topic's synonyms.
    ''' </summary>
    Private Sub AbrirAñadirTopicosYRespuestas(ByVal Tipo As String, ByVal Topico As String, ByVal Respuesta As String)
        ' The mode is stored in shared form state before the dialog opens. The two callers pass
        ' AÑADIR or MODIFICAR.
        TipoLlamadaAñadirTopicosYRespuestas = Tipo
        AñadirTopicosYRespuestas.lbl_NOMBRE_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.Text = txt_Nombre_PSI.Text
        ' The dialog's default instance is reused, so earlier text is cleared.
        AñadirTopicosYRespuestas.rtxt_TOPICO.Text = Topico
        AñadirTopicosYRespuestas.rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA.Text = Respuesta

        Dim cnn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)
        cnn.Open()
        ' Synonyms are matched on both PSI and topic, so the same topic text under another PSI
        ' keeps its own synonyms.
        Dim cmd As New OleDb.OleDbCommand("SELECT * FROM PSIS_SINONIMOS_TOPICOS WHERE PSI = ? AND Topico = ?", cnn)
        cmd.Parameters.AddWithValue("?", txt_Nombre_PSI.Text)
        cmd.Parameters.AddWithValue("?", Topico)
        Dim rd As OleDb.OleDbDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        ' The dialog's default instance still holds the previous topic's synonyms, so the list is
        ' cleared before it is refilled.
        AñadirTopicosYRespuestas.lsb_SINONIMO_DEL_TOPICO.Items.Clear()
        While rd.Read
            AñadirTopicosYRespuestas.lsb_SINONIMO_DEL_TOPICO.Items.Add(rd("Sinonimo").ToString)
        End While
        ' Because of CommandBehavior.CloseConnection, closing the reader also closes cnn.
        rd.Close()

        ' Modal: this returns only after the dialog is closed.
        AñadirTopicosYRespuestas.ShowDialog()
    End Sub

    Private Sub btn_AÑADIR_TOPICOS_Click(sender As Object, e As EventArgs) Handles btn_AÑADIR_TOPICOS.Click
        ' Empty topic and reply open the dialog blank, ready for a new topic.
        AbrirAñadirTopicosYRespuestas("AÑADIR", "", "")
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' With no topic selected there is nothing to modify.
        If lsb_PSIS_TOPICO.SelectedIndex = -1 Then
            Exit Sub
        End If
        ' The reply is read from the other list at the same index. The selection handlers keep
        ' that index equal to the topic's.
        AbrirAñadirTopicosYRespuestas("MODIFICAR", CStr(lsb_PSIS_TOPICO.SelectedItem), CStr(lsb_PSIS_RESPUESTA.SelectedItem))
    End Sub

    Private Sub lsb_PSIS_TOPICO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lsb_PSIS_TOPICO.SelectedIndexChanged
        ' Both lists must hold the same count in the same order, since index i pairs a topic with
        ' its answer. The loop stops because setting an unchanged index raises no event.
        lsb_PSIS_RESPUESTA.SelectedIndex = lsb_PSIS_TOPICO.SelectedIndex

        ' Row i of the list is row i of the PSI's topics in table order, as the loader lists them.
        If lsb_PSIS_TOPICO.SelectedIndex <> -1 Then
            Dim cnn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)
            cnn.Open()
            ' There is no ORDER BY, so rows come back in the table's order. The positional lookup
            ' below depends on that order matching the list.
            Dim cmd As New OleDb.OleDbCommand("SELECT Id FROM PSIS_TOPICOS_TABULADOS WHERE PSI = ?", cnn)
            cmd.Parameters.AddWithValue("?", txt_Nombre_PSI.Text)
            Dim rd As OleDb.OleDbDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            ' The loop makes SelectedIndex + 1 reads, leaving the reader on row i. Selecting index
            ' 2, for example, reads three times and stops on the third Id.
            For i = 0 To lsb_PSIS_TOPICO.SelectedIndex
                rd.Read()
            Next
            ' The Id is kept in lbl_NRO_DE_TOPICO_EN_BD. The delete button reads the row to remove
            ' from there.
            lbl_NRO_DE_TOPICO_EN_BD.Text = rd("Id").ToString
            rd.Close()
        End If
    End Sub

    Private Sub lsb_PSIS_RESPUESTA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lsb_PSIS_RESPUESTA.SelectedIndexChanged
        ' This mirrors the topic list's handler. Keeping both lists in step means the Id lookup
        ' runs whichever list is clicked.
        lsb_PSIS_TOPICO.SelectedIndex = lsb_PSIS_RESPUESTA.SelectedIndex
    End Sub

    Private Sub btn_ELIMINAR_TOPICOS_Click(sender As Object, e As EventArgs) Handles btn_ELIMINAR_TOPICOS.Click
        Dim linea_borrar As Integer

        ' The index is read once, before either removal changes the selection.
        linea_borrar = lsb_PSIS_TOPICO.SelectedIndex

        If linea_borrar >= 0 Then
            ' The row is deleted by the Id found at selection time, not by list position. CInt
            ' throws if the label does not hold a number.
            EjecutarSQLPSI("DELETE FROM PSIS_TOPICOS_TABULADOS WHERE Id = ?", CInt(lbl_NRO_DE_TOPICO_EN_BD.Text))
            ' Both lists lose the same index, which keeps topics and replies paired by position.
            lsb_PSIS_RESPUESTA.Items.RemoveAt(linea_borrar)
            lsb_PSIS_TOPICO.Items.RemoveAt(linea_borrar)
        End If
    End Sub

    '----------------------------------------------------- RESPUESTAS ALEATORIAS

    ''' <summary>
    ''' Adds, modifies or removes one of this PSI's replies in Lista and in its table; Columna
    ''' holds the reply, PSI the PSI's name.
    ''' </summary>
    Private Sub AñadirRespuestaAleatoria(ByVal Lista As ListBox, ByVal Tabla As String, ByVal Columna As String)
        ' Lista is one of the two random-reply lists, and the caller passes its table and column
        ' with it. Cancel, or an empty answer, adds nothing.
        Dim Nueva As String = InputBox("Teclea la nueva respuesta:", "Añadir Respuesta")
        ' InputBox returns an empty string on Cancel.
        If Nueva = "" Then
            Exit Sub
        End If
        ' Items.Add returns the new item's index, so the added reply becomes the selected one.
        Lista.SelectedIndex = Lista.Items.Add(Nueva)
        ' Table and column are concatenated because ? can carry only values. For pre-replies this
        ' builds INSERT INTO PSIS_PRE_RESPUESTAS_ALEATORIAS (PSI, PreRespuestaAleatoria) VALUES
        ' (?, ?).
        EjecutarSQLPSI("INSERT INTO " & Tabla & " (PSI, " & Columna & ") VALUES (?, ?)", txt_Nombre_PSI.Text, Nueva)
    End Sub

    Private Sub ModificarRespuestaAleatoria(ByVal Lista As ListBox, ByVal Tabla As String, ByVal Columna As String)
        If Lista.SelectedIndex = -1 Then
            Exit Sub
        End If
        ' The old text is kept because the row is found by its text and PSI, not by an Id.
        Dim Anterior As String = Lista.SelectedItem
        Dim Nueva As String = InputBox("Modifica la respuesta:", "Modificar Respuesta", Anterior)
        ' Both Cancel and a cleared box give an empty string, so a reply cannot be emptied here.
        If Nueva = "" Then
            Exit Sub
        End If
        Lista.Items(Lista.SelectedIndex) = Nueva
        ' Rows are matched by old text and PSI. If this PSI holds the same reply twice, both rows
        ' change while only the selected list entry does.
        EjecutarSQLPSI("UPDATE " & Tabla & " SET " & Columna & " = ? WHERE " & Columna & " = ? AND PSI = ?", Nueva, Anterior, txt_Nombre_PSI.Text)
    End Sub

    Private Sub EliminarRespuestaAleatoria(ByVal Lista As ListBox, ByVal Tabla As String, ByVal Columna As String)
        If Lista.SelectedIndex = -1 Then
            Exit Sub
        End If
        ' Every row of this PSI with the selected text is deleted. Two identical replies both go,
        ' though only one list entry is removed.
        EjecutarSQLPSI("DELETE FROM " & Tabla & " WHERE " & Columna & " = ? AND PSI = ?", Lista.SelectedItem, txt_Nombre_PSI.Text)
        ' The SQL runs first, while the item and index are still selected; removing the item
        ' afterwards changes the selection.
        Lista.Items.RemoveAt(Lista.SelectedIndex)
    End Sub

    Private Sub btn_AÑADIR_PRE_RESPUESTA_ALEATORIA_Click(sender As Object, e As EventArgs) Handles btn_AÑADIR_PRE_RESPUESTA_ALEATORIA.Click
        ' Pre-replies and random replies share the three helpers above and differ only in list,
        ' table and column.
        AñadirRespuestaAleatoria(lsb_PRE_RESPUESTAS_ALEATORIAS, "PSIS_PRE_RESPUESTAS_ALEATORIAS", "PreRespuestaAleatoria")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ModificarRespuestaAleatoria(lsb_PRE_RESPUESTAS_ALEATORIAS, "PSIS_PRE_RESPUESTAS_ALEATORIAS", "PreRespuestaAleatoria")
    End Sub

    Private Sub btn_ELIMINAR_PRE_RESPUESTA_ALEATORIA_Click(sender As Object, e As EventArgs) Handles btn_ELIMINAR_PRE_RESPUESTA_ALEATORIA.Click
        EliminarRespuestaAleatoria(lsb_PRE_RESPUESTAS_ALEATORIAS, "PSIS_PRE_RESPUESTAS_ALEATORIAS", "PreRespuestaAleatoria")
    End Sub

    Private Sub btn_AÑADIR_RESPUESTA_ALEATORIA_Click(sender As Object, e As EventArgs) Handles btn_AÑADIR_RESPUESTA_ALEATORIA.Click
        AñadirRespuestaAleatoria(lsb_RESPUESTAS_ALEATORIAS, "PSIS_RESPUESTAS_ALEATORIAS", "RespuestaAleatoria")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ModificarRespuestaAleatoria(lsb_RESPUESTAS_ALEATORIAS, "PSIS_RESPUESTAS_ALEATORIAS", "RespuestaAleatoria")
    End Sub

    Private Sub btn_ELIMINAR_RESPUESTA_ALEATORIA_Click(sender As Object, e As EventArgs) Handles btn_ELIMINAR_RESPUESTA_ALEATORIA.Click
        EliminarRespuestaAleatoria(lsb_RESPUESTAS_ALEATORIAS, "PSIS_RESPUESTAS_ALEATORIAS", "RespuestaAleatoria")
    End Sub

    '----------------------------------------------------- RESPUESTAS PREDEFINIDAS

    ''' <summary>
    ''' The selected topic node of TvwTopicoPredefinidos (its parent is the category), or Nothing.
    ''' </summary>
    Private Function TopicoPredefinidoSeleccionado() As TreeNode
        ' A node with a parent is a topic and a root node is a category, so a selected category
        ' gives Nothing. AndAlso skips reading Parent when nothing is selected.
        If TvwTopicoPredefinidos.SelectedNode IsNot Nothing AndAlso TvwTopicoPredefinidos.SelectedNode.Parent IsNot Nothing Then
            Return TvwTopicoPredefinidos.SelectedNode
        End If
        Return Nothing
    End Function

    Private Sub TvwTopicoPredefinidos_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TvwTopicoPredefinidos.AfterSelect
        ' Both boxes are cleared first, so selecting a category, or a topic with no row, leaves
        ' them empty.
        txt_TOPICO_RESPUESTA_PREDEFINIDA.Text = ""
        rtxt_RESPUESTAS_PREDEFINIDAS.Text = ""
        Dim Nodo As TreeNode = TopicoPredefinidoSeleccionado()
        If Nodo Is Nothing Then
            Exit Sub
        End If

        Dim cnn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)
        cnn.Open()
        Dim cmd As New OleDb.OleDbCommand("SELECT * FROM PSIS_RESPUESTAS_PREDEFINIDAS WHERE Categoria = ? AND Topico = ?", cnn)
        cmd.Parameters.AddWithValue("?", Nodo.Parent.Text)
        cmd.Parameters.AddWithValue("?", Nodo.Text)
        Dim rd As OleDb.OleDbDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        ' Only the first matching row is shown if several share the same category and topic.
        If rd.Read Then
            txt_TOPICO_RESPUESTA_PREDEFINIDA.Text = rd("Topico").ToString
            rtxt_RESPUESTAS_PREDEFINIDAS.Text = rd("Respuesta").ToString
        End If
        rd.Close()
    End Sub

    Private Sub rtxt_RESPUESTAS_PREDEFINIDAS_LostFocus(sender As Object, e As EventArgs) Handles rtxt_RESPUESTAS_PREDEFINIDAS.LostFocus
        Dim Nodo As TreeNode = TopicoPredefinidoSeleccionado()
        If Nodo IsNot Nothing Then
            ' With a category selected, or nothing selected, no write happens.
            EjecutarSQLPSI("UPDATE PSIS_RESPUESTAS_PREDEFINIDAS SET Respuesta = ? WHERE Categoria = ? AND Topico = ?", rtxt_RESPUESTAS_PREDEFINIDAS.Text, Nodo.Parent.Text, Nodo.Text)
        End If
    End Sub

    ''' <summary>
    ''' Adds a topic, with no reply yet, to the selected category (or to the one typed), and
    ''' selects it so its reply can be written.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Dim Categoria As String = ""
        If TvwTopicoPredefinidos.SelectedNode IsNot Nothing Then
            ' A selected category gives its own text and a selected topic gives its parent's text.
            ' That text becomes the default in the prompt below.
            Categoria = If(TopicoPredefinidoSeleccionado() Is Nothing, TvwTopicoPredefinidos.SelectedNode, TvwTopicoPredefinidos.SelectedNode.Parent).Text
        End If
        Categoria = InputBox("Categoría del nuevo tópico:", "Añadir Tópico", Categoria)
        If Categoria = "" Then
            Exit Sub
        End If
        Dim Topico As String = InputBox("Nombre del nuevo tópico:", "Añadir Tópico")
        If Topico = "" Then
            Exit Sub
        End If

        ' The row is stored with an empty reply before the tree changes. The reply is written
        ' later from the reply box.
        EjecutarSQLPSI("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS (Categoria, Topico, Respuesta) VALUES (?, ?, ?)", Categoria, Topico, "")

        Dim NodoCategoria As TreeNode = Nothing
        ' Only root nodes are searched. There is no Exit For, so if several roots share the text,
        ' the last one is used.
        For Each Nodo As TreeNode In TvwTopicoPredefinidos.Nodes
            If Nodo.Text = Categoria Then
                NodoCategoria = Nodo
            End If
        Next
        If NodoCategoria Is Nothing Then
            ' Nodes.Add(String) returns the new node, so a category is created when none matched.
            NodoCategoria = TvwTopicoPredefinidos.Nodes.Add(Categoria)
        End If
        ' Selecting the new topic raises AfterSelect, which loads the row just inserted into the
        ' two boxes.
        TvwTopicoPredefinidos.SelectedNode = NodoCategoria.Nodes.Add(Topico)
    End Sub

    ''' <summary>
    ''' Removes the selected topic, or the selected category with all its topics.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Dim Nodo As TreeNode = TvwTopicoPredefinidos.SelectedNode
        If Nodo Is Nothing Then
            Exit Sub
        End If
        If Nodo.Parent Is Nothing Then
            ' A root node is a category, so the rows of all its topics are deleted.
            EjecutarSQLPSI("DELETE FROM PSIS_RESPUESTAS_PREDEFINIDAS WHERE Categoria = ?", Nodo.Text)
        Else
            EjecutarSQLPSI("DELETE FROM PSIS_RESPUESTAS_PREDEFINIDAS WHERE Categoria = ? AND Topico = ?", Nodo.Parent.Text, Nodo.Text)
        End If
        ' Removing a node also removes its child nodes from the tree, matching the category-wide
        ' delete.
        Nodo.Remove()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' Only delegates to CargarTreeViewRespuestasPredefinidas.
        Call CargarTreeViewRespuestasPredefinidas()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Dim Nodo As TreeNode = TopicoPredefinidoSeleccionado()
        If Nodo Is Nothing Then
            MsgBox("Selecciona primero un tópico.", , "AÑADIR SINÓNIMO")
            Exit Sub
        End If
        Dim Sinonimo As String = InputBox("Nombre para el sinónimo de """ & Nodo.Text & """:", "Añadir Sinónimo")
        If Sinonimo <> "" Then
            ' Synonyms are keyed by topic text alone, not by category. Topics with the same name
            ' in different categories share them.
            EjecutarSQLPSI("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS (Topico, Sinonimo) VALUES (?, ?)", Nodo.Text, Sinonimo)
        End If
    End Sub

    ''' <summary>
    ''' Passes the selected topic, its reply and its synonyms into this PSI's topics, as
    ''' AñadirTopicosYRespuestas adds one.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' Or evaluates both sides. Either a missing topic selection or an empty PSI name stops the
        ' transfer.
        If TopicoPredefinidoSeleccionado() Is Nothing Or txt_Nombre_PSI.Text = "" Then
            MsgBox("Selecciona primero un PSI y un tópico.", , "TRASPASAR")
            Exit Sub
        End If
        ' Topic and reply are added to both lists together, so index i still pairs a topic with
        ' its reply.
        lsb_PSIS_TOPICO.Items.Add(txt_TOPICO_RESPUESTA_PREDEFINIDA.Text)
        lsb_PSIS_RESPUESTA.Items.Add(rtxt_RESPUESTAS_PREDEFINIDAS.Text)
        ' The texts come from the boxes, which AfterSelect filled from the selected row and which
        ' may have been edited since.
        EjecutarSQLPSI("INSERT INTO PSIS_TOPICOS_TABULADOS (PSI, Topico, Respuesta) VALUES (?, ?, ?)", txt_Nombre_PSI.Text, txt_TOPICO_RESPUESTA_PREDEFINIDA.Text, rtxt_RESPUESTAS_PREDEFINIDAS.Text)
        ' INSERT ... SELECT copies each synonym of the predefined topic as a row for this PSI, and
        ' inserts nothing if it has none. The three values fill the two selected constants and
        ' then the WHERE, in that order.
        EjecutarSQLPSI("INSERT INTO PSIS_SINONIMOS_TOPICOS (PSI, Topico, Sinonimo) SELECT ?, ?, Sinonimo FROM PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS WHERE Topico = ?", txt_Nombre_PSI.Text, txt_TOPICO_RESPUESTA_PREDEFINIDA.Text, TopicoPredefinidoSeleccionado().Text)
    End Sub

    '----------------------------------------------------- GRÁFICO

    ''' <summary>
    ''' As for rooms, the label shows the file's name; the path is kept in RutaGraficoPSI.
    ''' </summary>
    Private Sub PictureBox_GRAFICO_PSIS_Click(sender As Object, e As EventArgs) Handles PictureBox_GRAFICO_PSIS.Click
        Dim dlgAbrir As New OpenFileDialog

        If dlgAbrir.ShowDialog() = DialogResult.OK Then
            ' The label changes before the image is loaded. If MostrarGrafico returns False,
            ' nothing is saved, though the label already shows the new name.
            lbl_RUTA_DEL_GRAFICO_PSIs.Text = dlgAbrir.SafeFileName
            If Not MostrarGrafico(PictureBox_GRAFICO_PSIS, dlgAbrir.FileName) Then Exit Sub
            ' Both columns are written in one UPDATE. The object page writes them in two separate
            ' saves.
            EjecutarSQLPSI("UPDATE PSIS SET PSIS.GraficoPSI = ?, PSIS.RutaGraficoPSI = ? WHERE PSIS.NombrePSI = ?", lbl_RUTA_DEL_GRAFICO_PSIs.Text, dlgAbrir.FileName, txt_Nombre_PSI.Text)
        End If
    End Sub

    Private Sub btn_ELIMINAR_GRAFICO_PSI_Click(sender As Object, e As EventArgs) Handles btn_ELIMINAR_GRAFICO_PSI.Click
        PictureBox_GRAFICO_PSIS.Image = Nothing
        lbl_RUTA_DEL_GRAFICO_PSIs.Text = ""
        ' Picture, label and both columns are cleared together.
        EjecutarSQLPSI("UPDATE PSIS SET PSIS.GraficoPSI = ?, PSIS.RutaGraficoPSI = ? WHERE PSIS.NombrePSI = ?", "", "", txt_Nombre_PSI.Text)
    End Sub

    '----------------------------------------------------- ORDENAR, BUSCAR Y LISTAR PSIS

    ' These two menu items sit in the PSI menu despite their names.
    Private Sub OrdenarPSIsAscendente_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click, OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem1.Click
        ' False sorts ascending and True sorts descending, as the two handlers pass it.
        OrdenarListaAlfabeticamente(lst_PSIS, False)
    End Sub

    Private Sub OrdenarPSIsDescendente_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click, OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem1.Click
        OrdenarListaAlfabeticamente(lst_PSIS, True)
    End Sub

    Private Sub BuscarPSI_Click(sender As Object, e As EventArgs) Handles ToolStripButton13.Click, BuscarPSIToolStripMenuItem.Click
        ' Uses the same search helper as the objects page, with texts for PSIs.
        BuscarEnLista(lst_PSIS, "Nombre del PSI:", "Buscar PSI", "No existe ningún PSI con el nombre ")
    End Sub

    Private Sub GenerarCodigoPSI_Click(sender As Object, e As EventArgs) Handles btn_PSIS_VER_TEXTO.Click, Button11.Click, Button12.Click, Button13.Click
        ' Four buttons share this handler.
        Call ListarPsis()
    End Sub

End Class
