Imports System.Data
Imports System.Data.OleDb
Imports System.Windows.Forms

Partial Module Module2

    ''' <summary>
    ''' The editing controls of the rooms tab. The list, its label and the toolbar stay visible so
    ''' the first room can be created; lbl_ID, txt_ID and chk_OSCURA keep their own visibility.
    ''' </summary>
    Private Function ControlesLocalidades() As Control()
        Return New Control() {Main.lbl_NOMBRE_DE_LA_LOCALIDAD, Main.txt_LOCALIDAD_NOMBRE,
            Main.Label154, Main.txt_LOCALIDADES_NOMBRE_IMPRESO,
            Main.lbl_DESCRIPCION_INICIAL, Main.txt_LOCALIDAD_DESCRIPCION_INICIAL,
            Main.Label1, Main.txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA,
            Main.Label2, Main.Panel1, Main.Panel2, Main.Panel3, Main.CheckBox1,
            Main.Label16, Main.PictureBox_GRAFICO_LOCALIDAD, Main.lbl_RUTA_DEL_GRAFICO_LOCALIDAD, Main.btn_ELIMINAR_GRAFICO_LOCALIDAD,
            Main.btn_LOCALIDADES_GENERAR_CODIGO_INFORM}
    End Function

    ''' <summary>
    ''' The editing controls of the objects' properties page. The list and the toolbar stay
    ''' visible; lbl_ID_OBJETO and txt_ID_OBJETO stay hidden as the designer leaves them.
    ''' </summary>
    Private Function ControlesObjetos() As Control()
        Return New Control() {Main.lbl_Nombre_Objeto, Main.txt_Nombre_Objeto,
            Main.lbl_Articulo_Objeto, Main.cbo_ARTICULO,
            Main.lbl_Nombre_Impreso_Objeto, Main.txt_Nombre_Impreso_Objeto,
            Main.lbl_Objeto_Apariencia_Inicial, Main.txt_Objeto_Apariencia_Inicial,
            Main.lbl_Objeto_Descripción_Inicial, Main.txt_Objeto_Descripción_Inicial,
            Main.lbl_Objeto_Apariencia_Una_Vez_Examinado, Main.txt_Objeto_Apariencia_Una_Vez_Examinado,
            Main.lbl_LOCALIZACION_OBJETO, Main.cbo_LOCALIZACION_OBJETO, Main.chk_Objeto_Femenino,
            Main.GroupBox6, Main.GroupBox9, Main.GroupBox12, Main.GroupBox13, Main.GroupBox20, Main.gROUPBOX,
            Main.Label69, Main.PictureBox_GRAFICO_OBJETOS, Main.lbl_RUTA_DEL_GRAFICO_OBJETOS, Main.btn_ELIMINAR_GRAFICO_OBJETO,
            Main.btn_Ver_Texto}
    End Function

    ''' <summary>
    ''' The editing controls of the PSIs' properties page. The list and the toolbar stay visible;
    ''' the controls the designer hides stay hidden.
    ''' </summary>
    Private Function ControlesPSIs() As Control()
        Return New Control() {Main.GroupBox7, Main.GroupBox5,
            Main.lbl_LOCALIZACIÓN_PSI, Main.cbo_LOCALIZACION_PSI,
            Main.lbl_PSI_NOMBRE_IMPRESO, Main.txt_PSI_NOMBRE_IMPRESO,
            Main.lbl_PSI_APARIENCIA_INICIAL, Main.txt_PSI_APARIENCIA_INICIAL,
            Main.lbl_PSI_DESCRIPCION_INICIAL, Main.txt_PSI_DESCRIPCION_INICIAL,
            Main.lbl_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO, Main.txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO,
            Main.Label67, Main.PictureBox_GRAFICO_PSIS, Main.lbl_RUTA_DEL_GRAFICO_PSIs, Main.btn_ELIMINAR_GRAFICO_PSI,
            Main.btn_PSIS_VER_TEXTO}
    End Function

    Public Sub OcultarControlesLocalidades()
        For Each Elemento As Control In ControlesLocalidades()
            Elemento.Visible = False
        Next
        Main.chk_OSCURA.Visible = False
    End Sub

    Public Sub MostrarControlesLocalidades()
        For Each Elemento As Control In ControlesLocalidades()
            Elemento.Visible = True
        Next
        ' As the room loader does: a door has no Oscura box.
        Main.chk_OSCURA.Visible = Not Main.chk_PUERTA.Checked
    End Sub

    ''' <summary>
    ''' Also takes the two Instead pages out of TabControl2; MostrarControlesObjetos puts them back.
    ''' </summary>
    Public Sub OcultarControlesObjetos()
        For Each Elemento As Control In ControlesObjetos()
            Elemento.Visible = False
        Next
        Main.Objetos_Acciones_Instead_I.Parent = Nothing
        Main.Objetos_Acciones_Instead_II.Parent = Nothing
    End Sub

    Public Sub MostrarControlesObjetos()
        For Each Elemento As Control In ControlesObjetos()
            Elemento.Visible = True
        Next
        Main.Objetos_Acciones_Instead_I.Parent = Main.TabControl2
        Main.Objetos_Acciones_Instead_II.Parent = Main.TabControl2
    End Sub

    Public Sub OcultarControlesPSIs()
        For Each Elemento As Control In ControlesPSIs()
            Elemento.Visible = False
        Next
    End Sub

    Public Sub MostrarControlesPSIs()
        For Each Elemento As Control In ControlesPSIs()
            Elemento.Visible = True
        Next
    End Sub

    ''' <summary>
    ''' Fills TvwTopicoPredefinidos from PSIS_RESPUESTAS_PREDEFINIDAS: one node per Categoria, in
    ''' the order the categories first appear, with the Topico of each of its rows under it.
    ''' </summary>
    Public Sub CargarTreeViewRespuestasPredefinidas()

        Dim cs As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cn As New OleDbConnection(cs)
        cn.Open()

        Dim commandRespuestasPredefinidas As New OleDbCommand("SELECT * FROM PSIS_RESPUESTAS_PREDEFINIDAS", cn)
        Dim readerRespuestasPredefinidas As OleDbDataReader = commandRespuestasPredefinidas.ExecuteReader(CommandBehavior.CloseConnection)

        Main.TvwTopicoPredefinidos.Nodes.Clear()

        While readerRespuestasPredefinidas.Read
            Dim Categoria As String = readerRespuestasPredefinidas("Categoria").ToString

            Dim NodoCategoria As TreeNode = Nothing
            For Each Nodo As TreeNode In Main.TvwTopicoPredefinidos.Nodes
                If Nodo.Text = Categoria Then
                    NodoCategoria = Nodo
                End If
            Next
            If NodoCategoria Is Nothing Then
                NodoCategoria = Main.TvwTopicoPredefinidos.Nodes.Add(Categoria)
            End If

            NodoCategoria.Nodes.Add(readerRespuestasPredefinidas("Topico").ToString)
        End While

        commandRespuestasPredefinidas.Dispose()
        cn.Close()

    End Sub

    ''' <summary>
    ''' Opens DarFormato, where bold and italic text becomes the game's text marks.
    ''' </summary>
    Public Sub DarFormatoTexto()
        DarFormato.ShowDialog()
    End Sub

End Module
