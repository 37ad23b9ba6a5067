Imports SYDEZA

''' <summary>
''' Each test starts from a fresh game built by JuegoConPSIs, works the main window through
''' Dialogos, and then checks both the on-screen lists and the rows read back from the game file
''' with SQL.
''' </summary>
<TestFixture>
Public Class PsisTests

    ''' <summary>
    ''' Returns its argument unchanged. Passing a lambda through it gives the lambda the type
    ''' Action(Of Form), so it reaches Responder as that delegate rather than as an anonymous
    ''' delegate type.
    ''' </summary>
    Private Shared Function Accion(a As Action(Of Form)) As Action(Of Form)
        Return a
    End Function

    ''' <summary>Runs the steps in the open form's own loop, so the InputBoxes they open are answered.</summary>
    Private Shared Sub Despues(f As Form, pasos As Action)
        ' BeginInvoke queues the steps on the form's thread and returns at once, so the steps run
        ' later from the form's own message loop instead of inside the caller.
        f.BeginInvoke(pasos)
    End Sub

    ''' <summary>
    ''' A new game, opened so the lists hold only its entries, with the given PSIs created through
    ''' the toolbar's "Crear Nuevo PSI".
    ''' </summary>
    Private Shared Function JuegoConPSIs(ParamArray nombres() As String) As String
        ' The returned path is the game file that the tests query directly with SQL.
        Dim ruta = Dialogos.NuevoJuego()
        ' Reopening the game reloads the lists so they hold only this game's entries.
        Dialogos.Abrir(ruta)
        For Each n In nombres
            ' The name must be given before the click, because the click's handler is what asks
            ' for the new PSI's name.
            Dialogos.Responder(n)
            Dialogos.Disparar(Dialogos.Ventana().ToolStripButtonNUEVO_PSI, "Click")
        Next
        Return ruta
    End Function

    Private Shared Function Leer(ruta As String, sql As String) As String
        ' CStr turns the scalar into text, so counts come back as strings (see the "1" check
        ' further down), while direct Consultar calls compare against numbers.
        Return CStr(Dialogos.Consultar(ruta, sql))
    End Function

    ''' <summary>The text the ListarProp window shows when the given click opens it.</summary>
    Private Shared Function Listado(control As Object) As String
        ' Stays Nothing unless the click opens a ListarProp form and the action below runs before
        ' Disparar returns.
        Dim texto As String = Nothing
        Dialogos.Responder(Accion(Sub(f)
                                      texto = CType(f, ListarProp).Rtxt_Propiedades_Objetos.Text
                                      ' Closing the window is what lets the click that opened it
                                      ' finish, so the caller gets control back.
                                      f.Close()
                                  End Sub))
        Dialogos.Disparar(control, "Click")
        Return texto
    End Function

    <Test>
    Public Sub NuevoPSICreaLaFilaYLaSeleccionaEnLaLista()
        Dim m = Dialogos.Ventana()
        ' Farero is created and selected first, so the new PSI below is added after it.
        Dim ruta = JuegoConPSIs("Farero")
        Dialogos.Responder("Vigía")
        ' The menu item creates a PSI just as the toolbar button does: Vigía is appended after
        ' Farero, becomes the selection, and the file now has two PSIS rows.
        Dialogos.Disparar(m.NuevoPSIToolStripMenuItem, "Click")
        Assert.That(m.lst_PSIS.Items, [Is].EqualTo({"Farero", "Vigía"}))
        Assert.That(m.txt_Nombre_PSI.Text, [Is].EqualTo("Vigía"))
        Assert.That(Dialogos.Consultar(ruta, "SELECT COUNT(*) FROM PSIS"), [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub SeleccionarUnPSICargaSusSinonimosTopicosYRespuestas()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConPSIs("Farero", "Vigía")
        ' These rows are written straight into the file, bypassing the window, so the test checks
        ' only the loading path.
        Dialogos.Consultar(ruta, "UPDATE PSIS SET TipoPSI = 'Mujer', NombreImpresoPSI = 'la vigía' WHERE NombrePSI = 'Vigía'")
        Dialogos.Consultar(ruta, "INSERT INTO SINONIMOS_PSI (PSI, Sinonimo) VALUES ('Vigía', 'guarda')")
        Dialogos.Consultar(ruta, "INSERT INTO PSIS_TOPICOS_TABULADOS (PSI, Topico, Respuesta) VALUES ('Farero', 'luz', 'Se apagó'), ('Vigía', 'mar', 'Está en calma')")
        Dialogos.Consultar(ruta, "INSERT INTO PSIS_PRE_RESPUESTAS_ALEATORIAS (PSI, PreRespuestaAleatoria) VALUES ('Vigía', 'Mmm')")
        Dialogos.Consultar(ruta, "INSERT INTO PSIS_RESPUESTAS_ALEATORIAS (PSI, RespuestaAleatoria) VALUES ('Vigía', 'No sé')")
        ' Opening again clears the list while a PSI is selected.
        Dialogos.Abrir(ruta)
        ' After reopening, the first PSI (Farero) is the one selected, so only its topic luz is
        ' shown.
        Assert.That(m.lsb_PSIS_TOPICO.Items, [Is].EqualTo({"luz"}))
        ' Selecting index 1 (Vigía) reloads every panel from that PSI's rows.
        m.lst_PSIS.SelectedIndex = 1
        Assert.That(m.txt_Nombre_PSI.Text, [Is].EqualTo("Vigía"))
        Assert.That(m.rbt_Mujer.Checked)
        Assert.That(m.txt_PSI_NOMBRE_IMPRESO.Text, [Is].EqualTo("la vigía"))
        ' Synonyms are shown on the default SinonimosPSIs instance from My.Forms, not on the main
        ' window.
        Assert.That(SYDEZA.My.MyProject.Forms.SinonimosPSIs.lsb_SINONIMOS_PSIS.Items, [Is].EqualTo({"guarda"}))
        Assert.That(m.lsb_PSIS_TOPICO.Items, [Is].EqualTo({"mar"}))
        Assert.That(m.lsb_PSIS_RESPUESTA.Items, [Is].EqualTo({"Está en calma"}))
        Assert.That(m.lsb_PRE_RESPUESTAS_ALEATORIAS.Items, [Is].EqualTo({"Mmm"}))
        Assert.That(m.lsb_RESPUESTAS_ALEATORIAS.Items, [Is].EqualTo({"No sé"}))
    End Sub

    <Test>
    Public Sub LaLocalizacionOfreceLasLocalidadesYSeGuarda()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConPSIs("Farero")
        Dialogos.Consultar(ruta, "INSERT INTO LOCALIDADES (NombreLocalidad) VALUES ('Faro')")
        ' The drop-down is filled with the two fixed entries first, followed by each row of
        ' LOCALIDADES.
        Dialogos.Disparar(m.cbo_LOCALIZACION_PSI, "DropDown")
        Assert.That(m.cbo_LOCALIZACION_PSI.Items, [Is].EqualTo({"fuera de escena", "aquí", "Faro"}))
        m.cbo_LOCALIZACION_PSI.Text = "Faro"
        ' LostFocus is the event that stores the typed location for the selected PSI.
        Dialogos.Disparar(m.cbo_LOCALIZACION_PSI, "LostFocus")
        ' The text is cleared so that the value seen after reopening can only have come from the
        ' file.
        m.cbo_LOCALIZACION_PSI.Text = ""
        Dialogos.Abrir(ruta)
        Assert.That(m.cbo_LOCALIZACION_PSI.Text, [Is].EqualTo("Faro"))
    End Sub

    <Test>
    Public Sub SinonimosAbreLaVentanaQueGuardaYBorraSinonimos()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConPSIs("Farero")
        ' These steps run once SinonimosPSIs is open; Despues defers them to that form's loop so
        ' the name prompts raised by its buttons get answered.
        Dialogos.Responder(Accion(Sub(f) Despues(f, Sub()
                                                        Dim s = CType(f, SinonimosPSIs)
                                                        Dialogos.Responder("viejo", "marino")
                                                        ' The two clicks use the answers in order, adding
                                                        ' viejo and then marino.
                                                        Dialogos.Disparar(s.btn_SINÓNIMOS_PSIS, "Click")
                                                        Dialogos.Disparar(s.btn_SINÓNIMOS_PSIS, "Click")
                                                        s.lsb_SINONIMOS_PSIS.SelectedItem = "viejo"
                                                        ' Deleting the selected viejo leaves only marino,
                                                        ' both in the list and in SINONIMOS_PSI under
                                                        ' Farero.
                                                        Dialogos.Disparar(s.btn_SINONIMOS_Eliminar_psis, "Click")
                                                        f.Close()
                                                    End Sub)))
        Dialogos.Disparar(m.btn_PSIS_Sinonimos, "Click")
        Dialogos.Abrir(ruta)
        Assert.That(SYDEZA.My.MyProject.Forms.SinonimosPSIs.lsb_SINONIMOS_PSIS.Items, [Is].EqualTo({"marino"}))
        Assert.That(Leer(ruta, "SELECT group_concat(PSI || ':' || Sinonimo) FROM SINONIMOS_PSI"), [Is].EqualTo("Farero:marino"))
    End Sub

    ''' <summary>Opens AñadirTopicosYRespuestas with the click and accepts the given topic and answer.</summary>
    Private Shared Sub Topico(boton As Object, topico As String, respuesta As String, ParamArray sinonimos() As String)
        ' Fills the topic and its answer in the dialog. With no sinonimos, Button3 is never
        ' clicked and only Button2 is pressed.
        Dialogos.Responder(Accion(Sub(f) Despues(f, Sub()
                                                        Dim d = CType(f, AñadirTopicosYRespuestas)
                                                        d.rtxt_TOPICO.Text = topico
                                                        d.rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA.Text = respuesta
                                                        For Each s In sinonimos
                                                            ' Each synonym is given just before its Button3
                                                            ' click, which asks for it; these synonyms end up in
                                                            ' PSIS_SINONIMOS_TOPICOS.
                                                            Dialogos.Responder(s)
                                                            Dialogos.Disparar(d.Button3, "Click")
                                                        Next
                                                        Dialogos.Disparar(d.Button2, "Click")
                                                    End Sub)))
        ' The click opens the dialog, and the steps queued above run from inside it.
        Dialogos.Disparar(boton, "Click")
    End Sub

    <Test>
    Public Sub LosTopicosSeAñadenModificanYSeLeenAlReabrir()
        Dim m = Dialogos.Ventana()
        ' Farero is created last and so stays selected; the topics below go to Farero, not to
        ' Otro.
        Dim ruta = JuegoConPSIs("Otro", "Farero")
        ' Earlier messages are cleared so that only those raised by the following steps are
        ' counted.
        Dialogos.Mensajes.Clear()
        Topico(m.btn_AÑADIR_TOPICOS, "luz", "Se apagó", "faro")
        Topico(m.btn_AÑADIR_TOPICOS, "mar", "Bravo")
        Assert.That(Dialogos.Mensajes, [Is].Empty)
        ' Module2.txtBase holds the path of the game currently open.
        Assert.That(Module2.txtBase, [Is].EqualTo(ruta))
        Assert.That(m.lsb_PSIS_TOPICO.Items, [Is].EqualTo({"luz", "mar"}))
        ' The topic and answer lists run in parallel, so selecting answer 1 also selects topic 1.
        m.lsb_PSIS_RESPUESTA.SelectedIndex = 1
        Assert.That(m.lsb_PSIS_TOPICO.SelectedIndex, [Is].EqualTo(1))
        ' The label shows the Id of the selected topic's row in PSIS_TOPICOS_TABULADOS.
        Assert.That(m.lbl_NRO_DE_TOPICO_EN_BD.Text, [Is].EqualTo(Leer(ruta, "SELECT Id FROM PSIS_TOPICOS_TABULADOS WHERE Topico = 'mar'").ToString))
        ' With mar still selected, Button8 replaces its answer: Bravo becomes En calma.
        Topico(m.Button8, "mar", "En calma")
        Dialogos.Abrir(ruta)
        ' After reopening, Otro comes first, so Farero has to be selected by hand.
        m.lst_PSIS.SelectedItem = "Farero"
        Assert.That(m.lsb_PSIS_RESPUESTA.Items, [Is].EqualTo({"Se apagó", "En calma"}))
        Assert.That(Leer(ruta, "SELECT PSI || ':' || Topico || ':' || Sinonimo FROM PSIS_SINONIMOS_TOPICOS"), [Is].EqualTo("Farero:luz:faro"))
        ' A topic already there is added too, with a warning.
        Topico(m.btn_AÑADIR_TOPICOS, "MAR", "Tranquilo")
        ' The match ignores case: MAR is taken as the existing mar, gives exactly one warning, and
        ' is still added.
        Assert.That(Dialogos.Mensajes, [Is].EqualTo({"El tópico ya existe en el listado, aún así lo añado..."}))
    End Sub

    <Test>
    Public Sub EliminarQuitaElTopicoSeleccionadoDeLasListasYDelFichero()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConPSIs("Farero")
        Topico(m.btn_AÑADIR_TOPICOS, "luz", "Se apagó")
        Topico(m.btn_AÑADIR_TOPICOS, "mar", "Bravo")
        ' Index 0 is luz, so deleting it drops luz from both parallel lists and removes its row
        ' from the file.
        m.lsb_PSIS_TOPICO.SelectedIndex = 0
        Dialogos.Disparar(m.btn_ELIMINAR_TOPICOS, "Click")
        Assert.That(m.lsb_PSIS_TOPICO.Items, [Is].EqualTo({"mar"}))
        Assert.That(m.lsb_PSIS_RESPUESTA.Items, [Is].EqualTo({"Bravo"}))
        Assert.That(Leer(ruta, "SELECT group_concat(Topico) FROM PSIS_TOPICOS_TABULADOS"), [Is].EqualTo("mar"))
    End Sub

    <Test>
    Public Sub LasRespuestasAleatoriasSeAñadenModificanYBorran()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConPSIs("Farero")
        ' The three answers are used in order: two adds, then the Button2 edit.
        Dialogos.Responder("Hmm", "Bah", "Vaya")
        Dialogos.Disparar(m.btn_AÑADIR_PRE_RESPUESTA_ALEATORIA, "Click")
        Dialogos.Disparar(m.btn_AÑADIR_PRE_RESPUESTA_ALEATORIA, "Click")
        ' Worked trace: the adds give Hmm, Bah; Button2 turns Bah into Vaya, giving Hmm, Vaya;
        ' deleting index 0 later leaves Vaya.
        Dialogos.Disparar(m.Button2, "Click")
        ' The third answer is Nothing: Button7 receives it and the list stays Ni idea, No sé, so
        ' deleting index 0 leaves No sé.
        Dialogos.Responder("Ni idea", "No sé", Nothing)
        Dialogos.Disparar(m.btn_AÑADIR_RESPUESTA_ALEATORIA, "Click")
        Dialogos.Disparar(m.btn_AÑADIR_RESPUESTA_ALEATORIA, "Click")
        Dialogos.Disparar(m.Button7, "Click")
        m.lsb_RESPUESTAS_ALEATORIAS.SelectedIndex = 0
        Dialogos.Disparar(m.btn_ELIMINAR_RESPUESTA_ALEATORIA, "Click")
        m.lsb_PRE_RESPUESTAS_ALEATORIAS.SelectedIndex = 0
        Dialogos.Disparar(m.btn_ELIMINAR_PRE_RESPUESTA_ALEATORIA, "Click")
        ' Reopening shows that each change reached the file, not just the lists.
        Dialogos.Abrir(ruta)
        Assert.That(m.lsb_PRE_RESPUESTAS_ALEATORIAS.Items, [Is].EqualTo({"Vaya"}))
        Assert.That(m.lsb_RESPUESTAS_ALEATORIAS.Items, [Is].EqualTo({"No sé"}))
    End Sub

    <Test>
    Public Sub LasRespuestasPredefinidasSeEditanAñadenBorranYTraspasan()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConPSIs("Farero")
        ' The tabs holding the predefined-answer tree are selected before the tree is used.
        m.TabControl1.SelectedTab = m.TabPSIs
        m.TabControlPSIS.SelectedTab = m.TabPagePSI_RESPUESTAS_PREDEFINIDAS
        Dim tvw = m.TvwTopicoPredefinidos
        Assert.That(tvw.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text), [Does].Contain("Saludos").And.Contain("Despedida"))
        ' The fourth child of the seeded Saludos category is the topic Hola; selecting it shows
        ' that topic and its seeded answer.
        tvw.SelectedNode = tvw.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "Saludos").Nodes(3)
        Assert.That(m.txt_TOPICO_RESPUESTA_PREDEFINIDA.Text, [Is].EqualTo("Hola"))
        Assert.That(m.rtxt_RESPUESTAS_PREDEFINIDAS.Text, [Is].EqualTo("Hola amigo. ¿Qué hay?"))
        m.rtxt_RESPUESTAS_PREDEFINIDAS.Text = "Hola, forastero"
        ' LostFocus stores the edited answer for the Hola topic.
        Dialogos.Disparar(m.rtxt_RESPUESTAS_PREDEFINIDAS, "LostFocus")
        Dialogos.Responder("Buenas")
        ' Button17 takes Buenas as a new synonym of Hola; Button18 then brings the topic and its
        ' edited answer into the selected PSI's topics.
        Dialogos.Disparar(m.Button17, "Click")
        Dialogos.Disparar(m.Button18, "Click")
        Assert.That(m.lsb_PSIS_TOPICO.Items, [Is].EqualTo({"Hola"}))
        Assert.That(Leer(ruta, "SELECT PSI || ':' || Topico || ':' || Respuesta FROM PSIS_TOPICOS_TABULADOS"), [Is].EqualTo("Farero:Hola:Hola, forastero"))
        Assert.That(Leer(ruta, "SELECT COUNT(*) FROM PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS WHERE Topico = 'Hola' AND Sinonimo = 'Buenas'"), [Is].EqualTo("1"))
        ' The seeded rows for Te odio hold both spellings, joined here with '|' in row order.
        Assert.That(Leer(ruta, "SELECT group_concat(Sinonimo, '|') FROM PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS WHERE Topico = 'Te odio'"), [Is].EqualTo("Ojalá te mueras.|Ojala te mueras."))
        ' The topic's synonyms, seeded and added, come with it into the PSI's text.
        Assert.That(Listado(m.Button13), [Does].Contain(" or ""Qué tal""").And.Contain(" or ""Buenas"""))

        ' Button14 takes two answers, a category and then a topic, and leaves the new node
        ' Oficios\Trabajo selected.
        Dialogos.Responder("Oficios", "Trabajo")
        Dialogos.Disparar(m.Button14, "Click")
        Assert.That(tvw.SelectedNode.FullPath, [Is].EqualTo("Oficios\Trabajo"))
        tvw.SelectedNode = tvw.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "Despedida")
        Dialogos.Disparar(m.Button15, "Click")
        ' After Button15 and Button16 on the selected Despedida category, that category is gone
        ' from the tree while Oficios stays.
        Dialogos.Disparar(m.Button16, "Click")
        Dim categorias = tvw.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToList()
        Assert.That(categorias, [Does].Contain("Oficios").And.Not.Contain("Despedida"))
    End Sub

    <Test>
    Public Sub ModificarSinTopicoSeleccionadoNoCambiaNada()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConPSIs("Otro", "Farero")
        Topico(m.btn_AÑADIR_TOPICOS, "luz", "Se apagó")
        m.lsb_PSIS_TOPICO.SelectedIndex = 0
        ' Another PSI, with no topic selected; the answer queued for the dialog stays unused.
        m.lst_PSIS.SelectedItem = "Otro"
        ' With no topic of Otro selected, the Button8 dialog never runs its steps, so nothing
        ' changes.
        Topico(m.Button8, "mar", "Bravo")
        ' The leftover answers are cleared so that they cannot be consumed by a later test.
        Dialogos.Respuestas.Clear()
        ' Otro has no topics; Farero's luz row stays untouched in the file.
        Assert.That(m.lsb_PSIS_TOPICO.Items, [Is].Empty)
        Assert.That(Leer(ruta, "SELECT group_concat(PSI || ':' || Topico || ':' || Respuesta) FROM PSIS_TOPICOS_TABULADOS"), [Is].EqualTo("Farero:luz:Se apagó"))
    End Sub

    <Test>
    Public Sub ElTipoYLosTextosDelPSISeGuardanYSeLeenAlReabrir()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConPSIs("Farero", "Vigía")
        ' Vigía, created last, is selected, and the three name boxes on the other tabs follow that
        ' selection.
        Assert.That({m.txt_PSI_TOPICOS_TABULADOS.Text, m.txt_PSI_PRE_RESPUESTAS_ALEATORIAS.Text, m.txt_PSI_RESP_PREDEFINIDAS.Text}, [Is].All.EqualTo("Vigía"))
        Dialogos.Disparar(m.rbt_Animal, "Click")
        Dim cajas = {m.txt_PSI_NOMBRE_IMPRESO, m.txt_PSI_APARIENCIA_INICIAL, m.txt_PSI_DESCRIPCION_INICIAL, m.txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO}
        For Each caja In cajas
            ' Each box is given its own control name as text, so every stored value can be told
            ' apart; LostFocus saves it.
            caja.Text = caja.Name
            Dialogos.Disparar(caja, "LostFocus")
        Next
        m.lst_PSIS.SelectedItem = "Farero"
        ' Switching to Farero empties the boxes and loads its name; clicking rbt_Mujer stores
        ' Mujer as Farero's type.
        Dialogos.Disparar(m.rbt_Mujer, "Click")
        Assert.That(m.txt_PSI_TOPICOS_TABULADOS.Text, [Is].EqualTo("Farero"))
        Assert.That(cajas.Select(Function(c) c.Text), [Is].All.Empty)
        ' Back on Vigía, its Animal type and the four texts come back from what was stored.
        m.lst_PSIS.SelectedItem = "Vigía"
        Assert.That(m.rbt_Animal.Checked)
        Assert.That(cajas.Select(Function(c) c.Text), [Is].EqualTo(cajas.Select(Function(c) c.Name)))

        Dialogos.Abrir(ruta)
        ' After reopening, Farero comes first and is selected, so its Mujer type is shown.
        Assert.That(m.rbt_Mujer.Checked)
        ' ToolStripButton19 lists every PSI.
        Dim texto = Listado(m.ToolStripButton19)
        Assert.That(texto, [Does].Contain("Farero is a woman.").And.Contain("Vigía is an animal."))
        ' The initial and the examined descriptions are combined into a single [if
        ' unexamined]...[else]... value.
        Assert.That(texto, [Does].Contain("The printed name is ""txt_PSI_NOMBRE_IMPRESO"".").And.Contain("The initial appearance is ""txt_PSI_APARIENCIA_INICIAL"".").And.Contain("The description is ""[if unexamined]txt_PSI_DESCRIPCION_INICIAL[else]txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO""."))
    End Sub

    <Test>
    Public Sub GenerarDePropiedadesYListarTodosSeparanLasPreRespuestasConOr()
        Dim m = Dialogos.Ventana()
        JuegoConPSIs("Farero")
        Dialogos.Responder("A", "B", "C")
        For i = 1 To 3
            Dialogos.Disparar(m.btn_AÑADIR_PRE_RESPUESTA_ALEATORIA, "Click")
        Next
        ' The three pre-answers are joined with [or] inside [one of]...[in random order].
        Assert.That(Listado(m.btn_PSIS_VER_TEXTO), [Does].Contain("PROPIEDADES DEL PSI: Farero").And.Contain("[one of]A[or]B[or]C[in random order]"))
        ' Perro names the new PSI, which becomes the selection; Guau is its only pre-answer and so
        ' carries no [or].
        Dialogos.Responder("Perro", "Guau")
        Dialogos.Disparar(m.ToolStripButtonNUEVO_PSI, "Click")
        Dialogos.Disparar(m.btn_AÑADIR_PRE_RESPUESTA_ALEATORIA, "Click")
        Assert.That(Listado(m.btn_PSIS_VER_TEXTO), [Does].Contain("[one of]Guau[in random order]"))
        ' The full listing holds both PSIs' pre-answer blocks.
        Assert.That(Listado(m.ToolStripButton19), [Does].Contain("[one of]A[or]B[or]C[in random order]").And.Contain("[one of]Guau[in random order]"))
    End Sub

    <Test>
    Public Sub ElGraficoSeEligeSeGuardaYSeQuita()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConPSIs("Farero")
        ' A unique temp name (a Guid) keeps runs apart; the 2x2 bitmap is just enough for a valid
        ' PNG.
        Dim png = IO.Path.Combine(IO.Path.GetTempPath(), "sydeza-" & Guid.NewGuid().ToString("N") & ".png")
        Using b As New Drawing.Bitmap(2, 2)
            b.Save(png, Drawing.Imaging.ImageFormat.Png)
        End Using
        ' The path is the answer to the file choice that the picture-box click asks for.
        Dialogos.Responder(png)
        Dialogos.Disparar(m.PictureBox_GRAFICO_PSIS, "Click")
        ' The label is cleared so that the value after reopening can only come from the file.
        m.lbl_RUTA_DEL_GRAFICO_PSIs.Text = ""
        Dialogos.Abrir(ruta)
        ' The label shows only the file name, while ImageLocation keeps the full path.
        Assert.That(m.lbl_RUTA_DEL_GRAFICO_PSIs.Text, [Is].EqualTo(IO.Path.GetFileName(png)))
        Assert.That(m.PictureBox_GRAFICO_PSIS.ImageLocation, [Is].EqualTo(png))
        Dialogos.Disparar(m.btn_ELIMINAR_GRAFICO_PSI, "Click")
        Assert.That(m.PictureBox_GRAFICO_PSIS.Image, [Is].Null)
        ' Removing the graphic empties both columns, so their concatenation is an empty string.
        Assert.That(Leer(ruta, "SELECT GraficoPSI || RutaGraficoPSI FROM PSIS"), [Is].Empty)
    End Sub

    <Test>
    Public Sub LaListaSeOrdenaYBuscaPorNombre()
        Dim m = Dialogos.Ventana()
        JuegoConPSIs("Vigía", "ana", "Farero")
        ' The sort ignores case, giving ana, Farero, Vigía; the selection stays on Farero, the
        ' last one created.
        Dialogos.Disparar(m.ToolStripButton11, "Click")
        Assert.That(m.lst_PSIS.Items, [Is].EqualTo({"ana", "Farero", "Vigía"}))
        Assert.That(m.txt_Nombre_PSI.Text, [Is].EqualTo("Farero"))
        Dialogos.Disparar(m.OrdenarObjetosAlfabéticamenteDescendenteToolStripMenuItem1, "Click")
        Assert.That(m.lst_PSIS.Items, [Is].EqualTo({"Vigía", "Farero", "ana"}))
        Dialogos.Responder("vigía")
        ' The search also ignores case: vigía finds Vigía and selects it.
        Dialogos.Disparar(m.ToolStripButton13, "Click")
        Assert.That(m.txt_Nombre_PSI.Text, [Is].EqualTo("Vigía"))
        Dialogos.Mensajes.Clear()
        Dialogos.Responder("Nadie")
        Dialogos.Disparar(m.BuscarPSIToolStripMenuItem, "Click")
        ' A name that matches nothing gives exactly this message and leaves the selection on
        ' Vigía.
        Assert.That(Dialogos.Mensajes, [Is].EqualTo({"No existe ningún PSI con el nombre ""Nadie""."}))
        Assert.That(m.txt_Nombre_PSI.Text, [Is].EqualTo("Vigía"))
    End Sub

    <Test>
    Public Sub ElCodigoGeneradoYElListadoMuestranLoEscrito()
        Dim m = Dialogos.Ventana()
        JuegoConPSIs("Farero", "Vigía")
        ' The topic goes to Vigía, the PSI selected after creation.
        Topico(m.btn_AÑADIR_TOPICOS, "mar", "En calma")
        m.lst_PSIS.SelectedIndex = 0
        ' The double quotes in the printed name come out as single quotes in the generated text
        ' (see impreso).
        m.txt_PSI_NOMBRE_IMPRESO.Text = "el ""viejo"" farero"
        Dialogos.Disparar(m.txt_PSI_NOMBRE_IMPRESO, "LostFocus")
        m.txt_PSI_OBJETO_QUE_SE_LE_DA.Text = "moneda"
        ' With the checkbox ticked, Button11's text includes the rule for giving that object to
        ' the PSI.
        m.chk_PSI_DAR_OBJETO.Checked = True
        Dim impreso = "The printed name is ""el 'viejo' farero""."
        Dim texto = Listado(m.Button11)
        Assert.That(texto, [Does].Contain("PROPIEDADES DEL PSI: Farero").And.Contain("Instead of giving moneda to Farero").And.Contain(impreso))
        m.chk_PSI_DAR_OBJETO.Checked = False
        texto = Listado(m.ToolStripButton19)
        ' The full listing shows the mar topic as both "mar" and "MAR", along with both PSIs.
        Assert.That(texto, [Does].Contain("PROPIEDADES DEL PSI: Farero").And.Contain("""mar"" or ""MAR""").And.Contain("PROPIEDADES DEL PSI: Vigía").And.Contain(impreso))
    End Sub

End Class
