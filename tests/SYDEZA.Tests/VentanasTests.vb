Imports SYDEZA

''' <summary>
''' Each test opens one of the program's secondary windows, or a common dialog, answers it through
''' AlAbrirse, and checks the text the main window or Module2 produces.
''' </summary>
<TestFixture>
Public Class VentanasTests

    ''' <summary>Answers the next modal form with the given steps, then closes it.</summary>
    Private Sub AlAbrirse(pasos As Action(Of Form))
        ' CType fixes the lambda as Action(Of Form). The form is closed only if the steps left it
        ' visible, so steps that already hid or closed it are not closed again.
        Dialogos.Responder(CType(Sub(f As Form)
                                     pasos(f)
                                     If f.Visible Then f.Close()
                                 End Sub, Action(Of Form)))
    End Sub

    ''' <summary>Chooses the given entry of the font dialog's list of families; returns its name.</summary>
    Private Function ElegirFuente(boton As Button, indice As Integer) As String
        Dim elegida = ""
        AlAbrirse(Sub(f)
                      ' The last ListBox among the dialog's controls is taken as the list of font
                      ' families.
                      Dim familias = Dialogos.Controles(f).OfType(Of ListBox).Last()
                      ' Mod keeps the index in range when few fonts are installed: with 3
                      ' families, indice 5 picks entry 2.
                      familias.SelectedIndex = indice Mod familias.Items.Count
                      elegida = familias.Text
                      Dialogos.Boton(f, "OK").PerformClick()
                  End Sub)
        Dialogos.Disparar(boton, "Click")
        Return elegida
    End Function

    <Test>
    Public Sub LaFuenteElegidaMuestraSuNombre()
        Dim m = Dialogos.Ventana()
        Dialogos.NuevoJuego()
        Dim elegida = ElegirFuente(m.btn_FUENTE_MAPA, 1)
        Assert.That(elegida, [Is].Not.Empty)
        Assert.That(m.lbl_FUENTE_MAPA.Text, [Is].EqualTo(elegida))
        elegida = ElegirFuente(m.btn_FUENTE_DEL_TÍTULO, 2)
        Assert.That(m.lbl_FUENTE_DEL_TÍTULO.Text, [Is].EqualTo(elegida))
        ' Annotations, subtitles and room names: each button sets its own label, which the map reads.
        Dim botones = {m.Button3, m.Button4, m.Button5}
        Dim etiquetas = {m.Label77, m.Label80, m.Label92}
        Dim elegidas = {ElegirFuente(m.Button3, 3), ElegirFuente(m.Button4, 4), ElegirFuente(m.Button5, 5)}
        Dim texto = ""
        ' The map text window only needs to be read; AlAbrirse closes it.
        AlAbrirse(Sub(f) texto = CType(f, ListarProp).Rtxt_Propiedades_Objetos.Text)
        Dialogos.Disparar(m.btn_VER_TEXTO_MAPA, "Click")
        For i = 0 To 2
            ' On failure, the button's name is passed as the message to identify which of the
            ' three failed.
            Assert.That(etiquetas(i).Text, [Is].EqualTo(elegidas(i)), botones(i).Name)
        Next
        Assert.That(texto, [Does].Contain("annotation-font set to """ & elegidas(0) & """.").And.Contain("subtitle-font set to """ & elegidas(1) & """."))
        ' The pattern allows other text between room-name-font and "set to".
        Assert.That(texto, [Does].Match("room-name-font[^\n]* set to """ & elegidas(2) & """\."))
    End Sub

    <Test>
    Public Sub ElTextoDelMapaMuestraLosAjustesDeLaPestaña()
        Dim m = Dialogos.Ventana()
        Dialogos.NuevoJuego()
        ' These boxes map to the index map's title, room size, colour, monochrome, room name and
        ' shape, as the checks below show.
        m.TextBox6.Text = "Mundo"
        m.TextBox20.Text = "40"
        m.ComboBox17.Text = "Azul"
        m.CheckBox3.Checked = True
        m.TextBox21.Text = "Cocina"
        m.ComboBox20.Text = "Circulo"
        Dim texto = ""
        AlAbrirse(Sub(f) texto = CType(f, ListarProp).Rtxt_Propiedades_Objetos.Text)
        Dialogos.Disparar(m.btn_VER_TEXTO_MAPA, "Click")
        ' Lines end with vbLf alone.
        Assert.That(texto, [Does].Contain("Index map with title set to ""Mundo""." & vbLf))
        Assert.That(texto, [Does].Contain("Index map with room-size set to 40." & vbLf & "Index map with room-colour set to ""Azul""."))
        Assert.That(texto, [Does].Contain("Index map with monochrome set to on."))
        ' The Spanish shape name Circulo comes out as circle.
        Assert.That(texto, [Does].Contain("Index map with room-shape of Cocina set to ""circle""."))
        ' No subtitle was set, so no subtitle line is written.
        Assert.That(texto, [Does].Not.Contain("subtitle set to"))
    End Sub

    <Test>
    Public Sub CargarFicheroLlevaElTextoALaPestañaOrtografia()
        Dim m = Dialogos.Ventana()
        Dialogos.NuevoJuego()
        Dim fichero = IO.Path.GetTempFileName()
        IO.File.WriteAllText(fichero, "El faro brilla.")
        ' The path is the answer to the file choice raised by the menu click.
        Dialogos.Responder(fichero)
        Dialogos.Disparar(m.CargarFicheroToolStripMenuItem, "Click")
        Assert.That(m.rtxt_TEXTO_FUENTE_ORIGINAL.Text, [Is].EqualTo("El faro brilla."))

        Dialogos.Mensajes.Clear()
        ' No file exists at this path, so loading fails with the error message and the earlier
        ' text stays.
        Dialogos.Responder(fichero & ".no")
        Dialogos.Disparar(m.CargarFicheroToolStripMenuItem, "Click")
        Assert.That(Dialogos.Mensajes, [Is].EqualTo({"Se ha producido un error al abrir el fichero"}))
        Assert.That(m.rtxt_TEXTO_FUENTE_ORIGINAL.Text, [Is].EqualTo("El faro brilla."))
    End Sub

    <Test>
    Public Sub DarFormatoConvierteNegritaYCursivaEnMarcasDelJuego()
        Dialogos.Ventana()
        Dim resultado = ""
        Dim copiado = ""
        AlAbrirse(Sub(f)
                      Dim d = CType(f, DarFormato)
                      d.rtxt_CON_FORMATO.Text = "uno dos tres"
                      ' Selects "uno" (0,3) for bold, then "dos" (4,3) for italic; inserting at
                      ' 12, the end of the text, appends the period.
                      d.rtxt_CON_FORMATO.Select(0, 3)
                      d.ToolStripButton1.PerformClick()
                      d.rtxt_CON_FORMATO.Select(4, 3)
                      d.ItálicaToolStripMenuItem.PerformClick()
                      d.rtxt_CON_FORMATO.Select(12, 0)
                      d.rtxt_CON_FORMATO.SelectedText = "."
                      ' The converted text is read before copying, since copying hides the window.
                      resultado = d.rtxt_CON_FORMATO_INFORM.Text
                      d.ToolStripButtonSeleccionarCopiarYCerrarFormatoInform.PerformClick()
                      copiado = Clipboard.GetText()
                      Assert.That(d.Visible, [Is].False)
                  End Sub)
        ' DarFormatoTexto opens the DarFormato window, and the steps above run while it is open.
        Module2.DarFormatoTexto()
        Assert.That(resultado, [Is].EqualTo("[Bold type]uno[Roman type] [Italic type]dos[Roman type] tres."))
        Assert.That(copiado, [Is].EqualTo(resultado))
        ' A one-character text is copied too, and the window closes.
        AlAbrirse(Sub(f)
                      Dim d = CType(f, DarFormato)
                      d.rtxt_CON_FORMATO.Text = "a"
                      d.ToolStripButtonSeleccionarCopiarYCerrarFormatoInform.PerformClick()
                      copiado = Clipboard.GetText()
                      Assert.That(d.Visible, [Is].False)
                  End Sub)
        Module2.DarFormatoTexto()
        Assert.That(copiado, [Is].EqualTo("a"))
    End Sub

    <Test>
    Public Sub DarFormatoMuestraElEstiloAlElegirloYSinRestosDelRTF()
        Dialogos.Ventana()
        Dim resultados As New List(Of String)
        AlAbrirse(Sub(f)
                      Dim d = CType(f, DarFormato)
                      d.rtxt_CON_FORMATO.Text = "Hola amigo mio."
                      d.rtxt_CON_FORMATO.Select(0, 4)
                      d.NegritaToolStripMenuItem.PerformClick()
                      d.rtxt_CON_FORMATO.Select(5, 5)
                      d.ItálicaToolStripMenuItem.PerformClick()
                      resultados.Add(d.rtxt_CON_FORMATO_INFORM.Text)
                      d.rtxt_CON_FORMATO.Select(14, 1)
                      ' Deleting the final period (14,1) updates the converted text too, so it
                      ' also loses the period.
                      d.rtxt_CON_FORMATO.SelectedText = ""
                      resultados.Add(d.rtxt_CON_FORMATO_INFORM.Text)
                      d.Close()
                  End Sub)
        Module2.DarFormatoTexto()
        Assert.That(resultados, [Is].EqualTo({"[Bold type]Hola[Roman type] [Italic type]amigo[Roman type] mio.", "[Bold type]Hola[Roman type] [Italic type]amigo[Roman type] mio"}))
    End Sub

    <Test>
    Public Sub UnaNuevaAccionSeEntiendeComoLaElegida()
        Dim m = Dialogos.Ventana()
        m.txt_VERBO_EN_INFINITIVO.Text = "agarrar"
        ' Clearing the selection first makes choosing Coger a real change, so the text is rebuilt.
        m.cbo_NUEVA_ACCION.SelectedIndex = -1
        m.cbo_NUEVA_ACCION.SelectedItem = "Coger"
        ' The chosen action appears in lower case.
        Assert.That(m.rtxt_NUEVA_ACCION.Text, [Is].EqualTo("Understand the command ""agarrar"" as ""coger""."))
        ' Editing the verb alone rebuilds the text with the action already chosen.
        m.txt_VERBO_EN_INFINITIVO.Text = "asir"
        Assert.That(m.rtxt_NUEVA_ACCION.Text, [Is].EqualTo("Understand the command ""asir"" as ""coger""."))
    End Sub

    <Test>
    Public Sub ScriptAñadeUnaReglaASuLista()
        Dim m = Dialogos.Ventana()
        Dim lista As New List(Of String)
        AlAbrirse(Sub(f)
                      Dim s = CType(f, Script)
                      ' The first child of the first branch with rtxt_di Hola adds Say "Hola".
                      s.tvwSCRIPT.SelectedNode = s.tvwSCRIPT.Nodes(0).Nodes(0)
                      s.rtxt_di.Text = "Hola"
                      s.Button1.PerformClick()
                      ' Each end-of-game entry after the first is added, and for each one
                      ' cbo_OBJETOS is hidden, hence the three False entries.
                      For Each fin In s.tvwSCRIPT.Nodes(1).Nodes.Cast(Of TreeNode).Skip(1)
                          s.tvwSCRIPT.SelectedNode = fin
                          s.Button1.PerformClick()
                          lista.Add(s.cbo_OBJETOS.Visible.ToString())
                      Next
                      ' Choosing Objeto 1 gives the object used by the actions from the third
                      ' child of the third branch on.
                      s.cbo_OBJETOS.SelectedIndex = 0
                      For Each accion In s.tvwSCRIPT.Nodes(2).Nodes.Cast(Of TreeNode).Skip(2)
                          s.tvwSCRIPT.SelectedNode = accion
                          s.Button1.PerformClick()
                      Next
                      ' The visibility checks come first in lista, followed by every rule in the
                      ' list.
                      lista.AddRange(s.lsb_SCRIPT.Items.Cast(Of String))
                  End Sub)
        Dialogos.Disparar(m.btn_SCRIPT, "Click")
        Assert.That(lista, [Is].EqualTo({"False", "False", "False", "Say ""Hola""", "End the game", "End the game in victory", "End the game in death",
                                           "Move Objeto 1 to the location", "Remove Objeto 1 from play", "Now Objeto 1 is in the location"}))
    End Sub

    <Test>
    Public Sub ListarPropCopiaTodoSuTexto()
        Dim m = Dialogos.Ventana()
        ' Isla and Eva become the game's title and author, which open the start options text.
        Dialogos.NuevoJuego("Isla", "Eva")
        Dim texto = ""
        AlAbrirse(Sub(f)
                      Dim l = CType(f, ListarProp)
                      texto = l.Rtxt_Propiedades_Objetos.Text
                      Clipboard.Clear()
                      l.SeleccionarYCopiarTodoToolStripMenuItem.PerformClick()
                  End Sub)
        Dialogos.Disparar(m.btn_Ver_Texto_Opciones_Inicio, "Click")
        Assert.That(texto, [Does].StartWith("""Isla"" by Eva."))
        ' Removing the carriage returns lets the clipboard's line endings compare equal to the
        ' box's LF-only Text.
        Assert.That(Clipboard.GetText().Replace(vbCr, ""), [Is].EqualTo(texto))
    End Sub
End Class
