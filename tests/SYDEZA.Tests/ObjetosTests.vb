Imports SYDEZA

<TestFixture>
Public Class ObjetosTests

    ''' <summary>A new game holding the given objects, made through the tab's button.</summary>
    Private Function JuegoConObjetos(ParamArray nombres() As String) As String
        Dim m = Dialogos.Ventana()
        Dim ruta = Dialogos.NuevoJuego()
        ' Fichero > Nuevo leaves the previous game's lists; opening the new file empties them.
        Dialogos.Abrir(ruta)
        For Each nombre In nombres
            Dialogos.Responder(nombre)
            ' Each name is queued before the click that prompts for it, so the objects are created
            ' in argument order.
            Dialogos.Disparar(m.ToolStripButton1, "Click")
        Next
        Return ruta
    End Function

    ''' <summary>
    ''' Builds a query over OBJETOS for the row whose Nombre equals the given name. The columns
    ''' argument may be any SQL expression, including a || concatenation.
    ''' </summary>
    Private Function Objeto(ruta As String, columnas As String, nombre As String) As Object
        Return Dialogos.Consultar(ruta, "SELECT " & columnas & " FROM OBJETOS WHERE Nombre = '" & nombre & "'")
    End Function

    <Test>
    Public Sub DosObjetosSeCreanYSeleccionarUnoLoCargaSinEscribirEnElOtro()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConObjetos("lámpara")
        Dialogos.Responder("caja")
        ' The second object is made through the menu item instead of the toolbar button, so both
        ' ways of creating an object are covered.
        Dialogos.Disparar(m.CrearNuevoObjetoToolStripMenuItem, "Click")
        Assert.That(m.lstbox_OBJETOS.Items, [Is].EqualTo({"lámpara", "caja"}))
        Assert.That(Dialogos.Consultar(ruta, "SELECT group_concat(Nombre) FROM OBJETOS"), [Is].EqualTo("lámpara,caja"))
        ' Values are written directly into the file, so the controls filled by selecting index 0
        ' can only have read them. Llave and CapacidadDeCarga set to 1 should check two boxes.
        Dialogos.Consultar(ruta, "UPDATE OBJETOS SET NombreImpreso = 'lámpara de aceite', Articulo = 'la', LocalizacionObjeto = 'aquí', Llave = 1, CapacidadDeCarga = 1 WHERE Nombre = 'lámpara'")
        m.lstbox_OBJETOS.SelectedIndex = 0
        ' The object's name is expected in two name boxes at once, plus printed name, article and
        ' location.
        Assert.That({m.txt_Nombre_Objeto.Text, m.txt_Nombre_Objeto1.Text, m.txt_Nombre_Impreso_Objeto.Text, m.cbo_ARTICULO.Text, m.cbo_LOCALIZACION_OBJETO.Text},
                    [Is].EqualTo({"lámpara", "lámpara", "lámpara de aceite", "la", "aquí"}))
        Assert.That(m.chk_Objeto_Llave.Checked And m.chk_Objeto_Capacidad_De_Carga.Checked)
        m.lstbox_OBJETOS.SelectedIndex = 1
        Assert.That(m.txt_Nombre_Objeto2.Text, [Is].EqualTo("caja"))
        ' In SQLite, concatenating NULL gives NULL, so ifnull turns caja's empty article into ''.
        ' The result 00 shows that loading lámpara's values wrote nothing into caja, while the
        ' next check shows lámpara kept laaquí11.
        Assert.That(Objeto(ruta, "ifnull(Articulo, '') || Llave || CapacidadDeCarga", "caja"), [Is].EqualTo("00"))
        Assert.That(Objeto(ruta, "Articulo || LocalizacionObjeto || Llave || CapacidadDeCarga", "lámpara"), [Is].EqualTo("laaquí11"))
    End Sub

    <Test>
    Public Sub RenombrarCambiaLaFilaSusSinonimosYLaLista()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConObjetos("lampara", "caja")
        Dialogos.Consultar(ruta, "INSERT INTO SINONIMOS_OBJETOS (Objeto, Sinonimo) VALUES ('lampara', 'farol')")
        m.lstbox_OBJETOS.SelectedIndex = 0
        ' The typed name contains an apostrophe that is dropped: can'dil becomes candil in the
        ' list, in the OBJETOS row and in the synonym row that pointed at lampara.
        m.txt_Nombre_Objeto.Text = "can'dil"
        Dialogos.Disparar(m.txt_Nombre_Objeto, "LostFocus")
        Assert.That(m.lstbox_OBJETOS.Items, [Is].EqualTo({"candil", "caja"}))
        Assert.That(Dialogos.Consultar(ruta, "SELECT group_concat(Nombre) FROM OBJETOS"), [Is].EqualTo("candil,caja"))
        Assert.That(Dialogos.Consultar(ruta, "SELECT Objeto FROM SINONIMOS_OBJETOS WHERE Sinonimo = 'farol'"), [Is].EqualTo("candil"))
        ' Later saves reach the renamed row.
        m.txt_Nombre_Impreso_Objeto.Text = "candil viejo"
        Dialogos.Disparar(m.txt_Nombre_Impreso_Objeto, "LostFocus")
        Assert.That(Objeto(ruta, "NombreImpreso", "candil"), [Is].EqualTo("candil viejo"))
    End Sub

    <Test>
    Public Sub LoEditadoSeGuardaYSeLeeAlReabrir()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConObjetos("llave", "cofre")
        ' The object page is brought forward because a control inside a hidden tab page reports
        ' Visible as False in WinForms.
        m.TabControl1.SelectedTab = m.TabOBJETOS
        m.TabControl2.SelectedTab = m.TabPage_Objetos
        m.lstbox_OBJETOS.SelectedIndex = 0
        m.cbo_ARTICULO.SelectedItem = "una"
        ' Checking Llave shows the key picture, the door combo and its label; checking capacity
        ' shows the number box.
        m.chk_Objeto_Llave.Checked = True
        m.chk_Objeto_Capacidad_De_Carga.Checked = True
        Assert.That({m.pic_LLAVE.Visible, m.cbo_PUERTA_CON_LLAVE.Visible, m.lbl_Puerta_Que_Abre_La_LLave.Visible, m.txt_Objeto_Capacidad_De_Carga.Visible}, [Is].All.True)
        m.chk_Objeto_Femenino.Checked = True
        Dim textos = New Dictionary(Of Control, String) From {
            {m.txt_Nombre_Impreso_Objeto, "llave de hierro"}, {m.txt_Objeto_Apariencia_Inicial, "Brilla."},
            {m.txt_Objeto_Descripción_Inicial, "Es pesada."}, {m.txt_Objeto_Apariencia_Una_Vez_Examinado, "Oxidada."},
            {m.cbo_PUERTA_CON_LLAVE, "cofre"}, {m.txt_Objeto_Capacidad_De_Carga, "3"}, {m.cbo_LOCALIZACION_OBJETO, "aquí"},
            {m.txt_Objeto_Instead_Taking, "Quema"}, {m.txt_Objeto_Instead_Listening, "Tintinea"}}
        For Each t In textos
            t.Key.Text = t.Value
            Dialogos.Disparar(t.Key, "LostFocus")
        Next
        ' The expected una111cofre3aquí reads: article una, Llave 1, CapacidadDeCarga 1, Femenino
        ' 1, door cofre, capacity 3 and location aquí.
        Assert.That(Objeto(ruta, "Articulo || Llave || CapacidadDeCarga || Femenino || Puerta || NumeroCapacidadDeCarga || LocalizacionObjeto", "llave"), [Is].EqualTo("una111cofre3aquí"))

        ' Unchecking hides the four controls again. Both boxes are then rechecked so the file
        ' holds them on before reopening.
        m.chk_Objeto_Llave.Checked = False
        m.chk_Objeto_Capacidad_De_Carga.Checked = False
        Assert.That({m.pic_LLAVE.Visible, m.cbo_PUERTA_CON_LLAVE.Visible, m.lbl_Puerta_Que_Abre_La_LLave.Visible, m.txt_Objeto_Capacidad_De_Carga.Visible}, [Is].All.False)
        m.chk_Objeto_Llave.Checked = True
        m.chk_Objeto_Capacidad_De_Carga.Checked = True

        Dialogos.Abrir(ruta)
        ' After Abrir, selecting llave loads it, and each control must then hold exactly the value
        ' typed into it.
        m.lstbox_OBJETOS.SelectedItem = "llave"
        Assert.That(textos.Keys.Select(Function(c) c.Text), [Is].EqualTo(textos.Values))
        Assert.That(m.cbo_ARTICULO.Text, [Is].EqualTo("una"))
        Assert.That({m.chk_Objeto_Llave.Checked, m.chk_Objeto_Capacidad_De_Carga.Checked, m.chk_Objeto_Femenino.Checked, m.cbo_PUERTA_CON_LLAVE.Visible}, [Is].All.True)
    End Sub

    <Test>
    Public Sub CadaCasillaSeGuardaYSeLeeAlReabrir()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConObjetos("cosa")
        Dim casillas = New Dictionary(Of CheckBox, String) From {
            {m.chk_Objeto_Femenino, "Femenino"}, {m.chk_Objeto_Llevada_Al_Inicio, "LlevadoAlInicio"}, {m.chk_Objeto_Llave, "Llave"},
            {m.chk_Objeto_Contenedor, "Contenedor"}, {m.chk_Objeto_Aperturable, "Aperturable"}, {m.chk_Objeto_Cerrado, "Cerrado"},
            {m.chk_Objeto_Cerrado_Con_llave, "CerradoConLlave"}, {m.chk_Objeto_Capacidad_De_Carga, "CapacidadDeCarga"},
            {m.chk_Objeto_Transparente, "Transparente"}, {m.chk_Objeto_Luminoso, "Luminoso"}, {m.chk_Objeto_Interruptor_ON, "InterruptorON"},
            {m.chk_Objeto_Interruptor_OFF, "InterruptorOFF"}, {m.chk_Objeto_Ubicuo, "Ubicuo"}, {m.chk_Objeto_En_Todas_Partes, "EnTodasPartes"},
            {m.chk_Objeto_Comestible, "Comestible"}, {m.chk_Objeto_Entrable, "Entrable"}, {m.chk_Objeto_Llevable_Puesto, "LlevablePuesto"},
            {m.chk_Objeto_Escenario, "Escenario"}, {m.chk_Objeto_Empujable, "Empujable"}, {m.chk_Objeto_Fijo_En_El_Sitio, "FijoEnUnSitio"},
            {m.chk_Objeto_Portable, "Portable"}, {m.chk_Objeto_Cogido, "Cogido"}}
        ' Each of the 22 boxes is checked, its column is confirmed true, the file is reopened and
        ' the box is confirmed still checked, and then it is unchecked and confirmed false.
        ' Changing Checked alone is expected to save.
        For Each c In casillas
            c.Key.Checked = True
            Assert.That(Objeto(ruta, c.Value, "cosa"), [Is].True, c.Value)
            ' Reopening between the save and the check proves that the checked state is read from
            ' the column. The single object, cosa, is the one shown afterwards.
            Dialogos.Abrir(ruta)
            Assert.That(c.Key.Checked, c.Value)
            c.Key.Checked = False
            Assert.That(Objeto(ruta, c.Value, "cosa"), [Is].False, c.Value)
        Next
    End Sub

    <Test>
    Public Sub UnaLocalizacionQuitaLlevadoAlInicioYElArticuloTecleadoSeGuarda()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConObjetos("moneda")
        ' With carried-at-start checked, the location box is empty; typing a location is expected
        ' to clear that box.
        m.chk_Objeto_Llevada_Al_Inicio.Checked = True
        Assert.That(m.cbo_LOCALIZACION_OBJETO.Text, [Is].EqualTo(""))
        m.cbo_LOCALIZACION_OBJETO.Text = "fuera de escena"
        Assert.That(m.chk_Objeto_Llevada_Al_Inicio.Checked, [Is].False)
        Dialogos.Disparar(m.cbo_LOCALIZACION_OBJETO, "LostFocus")
        m.cbo_ARTICULO.Text = "las"
        Dialogos.Disparar(m.cbo_ARTICULO, "LostFocus")
        ' 0fuera de escenalas reads: LlevadoAlInicio 0, the location typed, and the article las
        ' typed rather than picked from the list.
        Assert.That(Objeto(ruta, "LlevadoAlInicio || LocalizacionObjeto || Articulo", "moneda"), [Is].EqualTo("0fuera de escenalas"))
    End Sub

    <Test>
    Public Sub LosSinonimosSeAñadenYSeQuitan()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConObjetos("espada")
        ' The form's buttons are clicked from its own modal loop, where the timer answers their InputBox.
        Dialogos.Responder(CType(Sub(f As Form) f.BeginInvoke(New MethodInvoker(
            Sub()
                Dim s = CType(f, Sinónimos)
                s.btn_SINÓNIMOS_Objetos.PerformClick()
                s.btn_SINÓNIMOS_Objetos.PerformClick()
                s.lsb_SINONIMOS_Objetos.SelectedItem = "hoja"
                s.btn_SINONIMOS_Eliminar_Objetos.PerformClick()
                s.Close()
            End Sub)), Action(Of Form)), "hoja", "acero")
        ' The answers hoja and acero are queued after the form handler, and each Añadir click
        ' takes one. Both are added, then hoja is removed, which leaves acero.
        Dialogos.Disparar(m.btn_Sinónimos, "Click")
        Assert.That(Dialogos.Consultar(ruta, "SELECT group_concat(Sinonimo) FROM SINONIMOS_OBJETOS WHERE Objeto = 'espada'"), [Is].EqualTo("acero"))
        Dialogos.Abrir(ruta)
        ' After reopening, the synonym form's default instance lists acero for the object shown.
        Assert.That(SYDEZA.My.MyProject.Forms.Sinónimos.lsb_SINONIMOS_Objetos.Items, [Is].EqualTo({"acero"}))
    End Sub

    <Test>
    Public Sub ElGraficoSePoneYSeQuita()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConObjetos("mapa")
        Dim imagen = IO.Path.Combine(IO.Path.GetTempPath(), "mapa-" & Guid.NewGuid().ToString("N") & ".png")
        Using b As New Drawing.Bitmap(4, 4)
            b.Save(imagen)
        End Using
        Dialogos.Responder(imagen)
        Dialogos.Disparar(m.PictureBox_GRAFICO_OBJETOS, "Click")
        Assert.That(m.PictureBox_GRAFICO_OBJETOS.Image, [Is].Not.Null)
        Assert.That(m.lbl_RUTA_DEL_GRAFICO_OBJETOS.Text, [Is].EqualTo(IO.Path.GetFileName(imagen)))
        ' The bare file name goes in GráficoObjeto and the full path in RutaGráficoObjeto.
        Assert.That(Objeto(ruta, "GráficoObjeto || '|' || RutaGráficoObjeto", "mapa"), [Is].EqualTo(IO.Path.GetFileName(imagen) & "|" & imagen))

        Dialogos.Abrir(ruta)
        Assert.That({m.lbl_RUTA_DEL_GRAFICO_OBJETOS.Text, m.PictureBox_GRAFICO_OBJETOS.ImageLocation}, [Is].EqualTo({IO.Path.GetFileName(imagen), imagen}))
        Dialogos.Disparar(m.btn_ELIMINAR_GRAFICO_OBJETO, "Click")
        Assert.That(m.PictureBox_GRAFICO_OBJETOS.Image, [Is].Null)
        ' Both columns are emptied, so their concatenation is the empty string.
        Assert.That(Objeto(ruta, "GráficoObjeto || RutaGráficoObjeto", "mapa"), [Is].EqualTo(""))
    End Sub

    <Test>
    Public Sub LaListaSeOrdenaDeTresManeras()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConObjetos("bota", "Anillo", "cuerda")
        m.lstbox_OBJETOS.SelectedItem = "cuerda"
        ' ToolStripButton9 gives reverse alphabetical order: cuerda, bota, Anillo.
        Dialogos.Disparar(m.ToolStripButton9, "Click")
        Assert.That(m.lstbox_OBJETOS.Items, [Is].EqualTo({"cuerda", "bota", "Anillo"}))
        Dialogos.Disparar(m.OrdenarObjetosAlfabéticamenteAscendenteToolStripMenuItem, "Click")
        Assert.That(m.lstbox_OBJETOS.Items, [Is].EqualTo({"Anillo", "bota", "cuerda"}))
        Dialogos.Disparar(m.OrdenarporCreaciónToolStripMenuItem1, "Click")
        ' Creation order brings back bota, Anillo, cuerda, and the object shown stays cuerda, the
        ' one selected before the sorts.
        Assert.That(m.lstbox_OBJETOS.Items, [Is].EqualTo({"bota", "Anillo", "cuerda"}))
        Assert.That(m.txt_Nombre_Objeto.Text, [Is].EqualTo("cuerda"))
    End Sub

    <Test>
    Public Sub BuscarSeleccionaElObjetoOAvisaSiNoEsta()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConObjetos("bota", "anillo")
        ' The search ignores case, so ANILLO finds and loads anillo.
        Dialogos.Responder("ANILLO")
        Dialogos.Disparar(m.ToolStripButton10, "Click")
        Assert.That(m.txt_Nombre_Objeto.Text, [Is].EqualTo("anillo"))
        Dialogos.Mensajes.Clear()
        Dialogos.Responder("pala")
        Dialogos.Disparar(m.BuscarObjetoToolStripMenuItem, "Click")
        ' The message names the missing object in quotes, and the object shown does not change.
        Assert.That(Dialogos.Mensajes.Single(), [Does].Contain("""pala"""))
        Assert.That(m.txt_Nombre_Objeto.Text, [Is].EqualTo("anillo"))
    End Sub

    <Test>
    Public Sub ElTextoGeneradoMuestraLoIntroducido()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConObjetos("linterna")
        m.cbo_ARTICULO.SelectedItem = "una"
        m.chk_Objeto_Luminoso.Checked = True
        ' The open, closed and locked boxes are checked together so all three lines appear in the
        ' generated text.
        For Each casilla In {m.chk_Objeto_Aperturable, m.chk_Objeto_Cerrado, m.chk_Objeto_Cerrado_Con_llave}
            casilla.Checked = True
        Next
        m.cbo_LOCALIZACION_OBJETO.Text = "aquí"
        m.txt_Objeto_Instead_Taking.Text = "Pesa"
        ' Three different buttons produce the generated text, and each is expected to contain the
        ' same lines.
        For Each generar As Button In {m.btn_Ver_Texto, m.Button9, m.Button10}
            Dim texto = ""
            ' The handler is queued again on each pass because each click shows the ListarProp
            ' form once and uses up the queued answer.
            Dialogos.Responder(CType(Sub(f As Form)
                                         texto = CType(f, ListarProp).Rtxt_Propiedades_Objetos.Text
                                         f.Close()
                                     End Sub, Action(Of Form)))
            Dialogos.Disparar(generar, "Click")
            Assert.That(texto, [Does].Contain("A linterna is here.").And.Contain("linterna is lit.").And.Contain("Instead of taking linterna, say ""Pesa""."))
            Assert.That(texto, [Does].Contain("linterna is openable.").And.Contain("linterna is closed.").And.Contain("linterna is locked."))
        Next
    End Sub

End Class
