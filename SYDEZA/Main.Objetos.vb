Imports System.Data.OleDb
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    '----------------------------------------------------- OBJETOS

    ''' <summary>
    ''' Renames the object selected in lstbox_OBJETOS: its OBJETOS row, its synonyms' rows and its
    ''' entry in the list. The other object handlers find the row by this box's text.
    ''' </summary>
    Private Sub txt_Nombre_Objeto_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Nombre_Objeto.LostFocus
        txt_Nombre_Objeto.Text = Replace(txt_Nombre_Objeto.Text, """", "")
        txt_Nombre_Objeto.Text = Replace(txt_Nombre_Objeto.Text, "'", "")

        Dim NombreAnterior As String = lstbox_OBJETOS.SelectedItem.ToString

        Dim Conexion As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)
        Conexion.Open()

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.Nombre = ? WHERE OBJETOS.Nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", txt_Nombre_Objeto.Text)
        Cmd.Parameters.AddWithValue("@nombre", NombreAnterior)
        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Dim CmdSinonimos As New OleDbCommand("UPDATE SINONIMOS_OBJETOS SET SINONIMOS_OBJETOS.Objeto = ? WHERE SINONIMOS_OBJETOS.Objeto = ?", Conexion)
        CmdSinonimos.Parameters.AddWithValue("@valor", txt_Nombre_Objeto.Text)
        CmdSinonimos.Parameters.AddWithValue("@nombre", NombreAnterior)
        Datos = CmdSinonimos.ExecuteReader(CommandBehavior.CloseConnection)
        CmdSinonimos.Dispose()

        Conexion.Close()

        lstbox_OBJETOS.Items(lstbox_OBJETOS.SelectedIndex) = txt_Nombre_Objeto.Text
    End Sub

    ''' <summary>
    ''' Shows the name on the two Instead pages. Nothing is written here: the loader sets this box.
    ''' </summary>
    Private Sub txt_Nombre_Objeto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Nombre_Objeto.TextChanged
        txt_Nombre_Objeto1.Text = txt_Nombre_Objeto.Text
        txt_Nombre_Objeto2.Text = txt_Nombre_Objeto.Text
    End Sub

    ''' <summary>
    ''' Writes one text column of the object whose name is in txt_Nombre_Objeto.
    ''' </summary>
    Private Sub GuardarCampoObjeto(ByVal Columna As String, ByVal Valor As Object)
        Dim Conexion As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)
        Conexion.Open()

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS." & Columna & " = ? WHERE OBJETOS.nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", Valor)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()
    End Sub

    Private Sub cbo_ARTICULO_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_ARTICULO.LostFocus
        GuardarCampoObjeto("Articulo", cbo_ARTICULO.Text)
    End Sub

    Private Sub cbo_ARTICULO_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_ARTICULO.SelectedIndexChanged
        GuardarCampoObjeto("Articulo", cbo_ARTICULO.Text)
    End Sub

    Private Sub cbo_LOCALIZACION_OBJETO_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_LOCALIZACION_OBJETO.LostFocus
        GuardarCampoObjeto("LocalizacionObjeto", cbo_LOCALIZACION_OBJETO.Text)
    End Sub

    ''' <summary>
    ''' A location and Llevado al inicio exclude each other: a location unticks that box, whose
    ''' handler keeps False.
    ''' </summary>
    Private Sub cbo_LOCALIZACION_OBJETO_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_LOCALIZACION_OBJETO.TextChanged
        If Not cbo_LOCALIZACION_OBJETO.Text = "" Then
            chk_Objeto_Llevada_Al_Inicio.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Nothing to do on each keystroke: LostFocus saves the description.
    ''' </summary>
    Private Sub txt_Objeto_Descripción_Inicial_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Objeto_Descripción_Inicial.TextChanged

    End Sub

    Private Sub chk_Objeto_Llave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_Llave.CheckedChanged
        pic_LLAVE.Visible = chk_Objeto_Llave.Checked
        cbo_PUERTA_CON_LLAVE.Visible = chk_Objeto_Llave.Checked
        lbl_Puerta_Que_Abre_La_LLave.Visible = chk_Objeto_Llave.Checked

        GuardarCampoObjeto("llave", chk_Objeto_Llave.Checked)
    End Sub

    Private Sub chk_Objeto_Capacidad_De_Carga_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_Capacidad_De_Carga.CheckedChanged
        txt_Objeto_Capacidad_De_Carga.Visible = chk_Objeto_Capacidad_De_Carga.Checked

        GuardarCampoObjeto("capacidaddecarga", chk_Objeto_Capacidad_De_Carga.Checked)
    End Sub

    ''' <summary>
    ''' As for rooms: the label shows the file's name; the path is kept in RutaGráficoObjeto.
    ''' </summary>
    Private Sub PictureBox_GRAFICO_OBJETOS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_GRAFICO_OBJETOS.Click
        Dim dlgAbrir As New OpenFileDialog

        If dlgAbrir.ShowDialog() = DialogResult.OK Then
            lbl_RUTA_DEL_GRAFICO_OBJETOS.Text = dlgAbrir.SafeFileName
            If Not MostrarGrafico(PictureBox_GRAFICO_OBJETOS, dlgAbrir.FileName) Then Exit Sub

            GuardarCampoObjeto("GráficoObjeto", lbl_RUTA_DEL_GRAFICO_OBJETOS.Text)
            GuardarCampoObjeto("RutaGráficoObjeto", dlgAbrir.FileName)
        End If
    End Sub

    Private Sub btn_ELIMINAR_GRAFICO_OBJETO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_ELIMINAR_GRAFICO_OBJETO.Click
        PictureBox_GRAFICO_OBJETOS.Image = Nothing
        lbl_RUTA_DEL_GRAFICO_OBJETOS.Text = ""
        GuardarCampoObjeto("GráficoObjeto", "")
        GuardarCampoObjeto("RutaGráficoObjeto", "")
    End Sub

    Private Sub btn_Ver_Texto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Ver_Texto.Click, Button9.Click, Button10.Click
        ListarPropiedadesObjetos()
    End Sub

    '----------------------------------------------------- ORDENAR Y BUSCAR OBJETOS

    ''' <summary>
    ''' The object handlers find the row by name, so the list may be shown in any order.
    ''' </summary>
    Private Sub OrdenarObjetosAscendente_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click, OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem.Click
        OrdenarListaAlfabeticamente(lstbox_OBJETOS, False)
    End Sub

    Private Sub OrdenarObjetosDescendente_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click, OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem.Click
        OrdenarListaAlfabeticamente(lstbox_OBJETOS, True)
    End Sub

    Private Sub OrdenarporCreaciónToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdenarporCreaciónToolStripMenuItem1.Click
        OrdenarObjetosPorCreacion()
    End Sub

    Private Sub BuscarObjeto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click, BuscarObjetoToolStripMenuItem.Click
        BuscarEnLista(lstbox_OBJETOS, "Nombre del objeto:", "Buscar objeto", "No existe ningún objeto con el nombre ")
    End Sub

End Class
