Imports SYDEZA

<TestFixture>
Public Class VentanasTests

    ''' <summary>Answers the next modal form with the given steps, then closes it.</summary>
    Private Sub AlAbrirse(pasos As Action(Of Form))
        Dialogos.Responder(CType(Sub(f As Form)
                                     pasos(f)
                                     If f.Visible Then f.Close()
                                 End Sub, Action(Of Form)))
    End Sub

    Private Sub ElegirFuente(familia As String)
        AlAbrirse(Sub(f)
                      Dialogos.Controles(f).OfType(Of ListBox).First().SelectedItem = familia
                      Dialogos.Boton(f, "OK").PerformClick()
                  End Sub)
    End Sub

    <Test>
    Public Sub LaFuenteElegidaMuestraSuNombre()
        Dim m = Dialogos.Ventana()
        Dialogos.NuevoJuego()
        Dim familias = Drawing.FontFamily.Families.Select(Function(f) f.Name).ToList()
        ElegirFuente(familias(0))
        m.btn_FUENTE_MAPA.PerformClick()
        Assert.That(m.lbl_FUENTE_MAPA.Text, [Is].EqualTo(familias(0)))
        ElegirFuente(familias(1))
        m.btn_FUENTE_DEL_TÍTULO.PerformClick()
        Assert.That(m.lbl_FUENTE_DEL_TÍTULO.Text, [Is].EqualTo(familias(1)))
    End Sub

    <Test>
    Public Sub ElTextoDelMapaMuestraLosAjustesDeLaPestaña()
        Dim m = Dialogos.Ventana()
        Dialogos.NuevoJuego()
        m.TextBox6.Text = "Mundo"
        m.TextBox20.Text = "40"
        m.ComboBox17.Text = "Azul"
        m.CheckBox3.Checked = True
        m.TextBox21.Text = "Cocina"
        m.ComboBox20.Text = "Circulo"
        Dim texto = ""
        AlAbrirse(Sub(f) texto = CType(f, ListarProp).Rtxt_Propiedades_Objetos.Text)
        m.btn_VER_TEXTO_MAPA.PerformClick()
        Assert.That(texto, [Does].Contain("Index map with title set to ""Mundo""." & vbLf))
        Assert.That(texto, [Does].Contain("Index map with room-size set to 40." & vbLf & "Index map with room-colour set to ""Azul""."))
        Assert.That(texto, [Does].Contain("Index map with monochrome set to on."))
        Assert.That(texto, [Does].Contain("Index map with room-shape of Cocina set to ""circle""."))
        Assert.That(texto, [Does].Not.Contain("subtitle set to"))
    End Sub

    <Test>
    Public Sub CargarFicheroLlevaElTextoALaPestañaOrtografia()
        Dim m = Dialogos.Ventana()
        Dialogos.NuevoJuego()
        Dim fichero = IO.Path.GetTempFileName()
        IO.File.WriteAllText(fichero, "El faro brilla.")
        Dialogos.Responder(fichero)
        m.CargarFicheroToolStripMenuItem.PerformClick()
        Assert.That(m.rtxt_TEXTO_FUENTE_ORIGINAL.Text, [Is].EqualTo("El faro brilla."))

        Dialogos.Mensajes.Clear()
        Dialogos.Responder(fichero & ".no", Nothing)
        m.CargarFicheroToolStripMenuItem.PerformClick()
        Assert.That(Dialogos.Mensajes, [Is].Not.Empty)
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
                      d.rtxt_CON_FORMATO.Select(0, 3)
                      d.ToolStripButton1.PerformClick()
                      d.rtxt_CON_FORMATO.Select(4, 3)
                      d.ItálicaToolStripMenuItem.PerformClick()
                      d.rtxt_CON_FORMATO.Select(8, 4)
                      d.ToolStripButton3.PerformClick()
                      resultado = d.rtxt_CON_FORMATO_INFORM.Text
                      d.ToolStripButtonSeleccionarCopiarYCerrarFormatoInform.PerformClick()
                      copiado = Clipboard.GetText()
                      Assert.That(d.Visible, [Is].False)
                  End Sub)
        Module2.DarFormatoTexto()
        Assert.That(resultado, [Does].StartWith("[Bold type]uno[Roman type] [Italic type]dos[Roman type] tres"))
        Assert.That(resultado, [Does].StartWith(copiado))
    End Sub

    <Test>
    Public Sub ScriptAñadeUnaReglaASuLista()
        Dim m = Dialogos.Ventana()
        Dim lista As New List(Of String)
        AlAbrirse(Sub(f)
                      Dim s = CType(f, Script)
                      s.tvwSCRIPT.SelectedNode = s.tvwSCRIPT.Nodes(0).Nodes(0)
                      s.rtxt_di.Text = "Hola"
                      s.Button1.PerformClick()
                      s.tvwSCRIPT.SelectedNode = s.tvwSCRIPT.Nodes(1).Nodes(1)
                      s.Button1.PerformClick()
                      lista.AddRange(s.lsb_SCRIPT.Items.Cast(Of String))
                  End Sub)
        m.btn_SCRIPT.PerformClick()
        Assert.That(lista, [Is].EqualTo({"Say ""Hola""", "End the game"}))
    End Sub

    <Test>
    Public Sub ListarPropCopiaTodoSuTexto()
        Dim m = Dialogos.Ventana()
        Dialogos.NuevoJuego("Isla", "Eva")
        Dim texto = ""
        AlAbrirse(Sub(f)
                      Dim l = CType(f, ListarProp)
                      texto = l.Rtxt_Propiedades_Objetos.Text
                      Clipboard.Clear()
                      l.SeleccionarYCopiarTodoToolStripMenuItem.PerformClick()
                  End Sub)
        m.btn_Ver_Texto_Opciones_Inicio.PerformClick()
        Assert.That(texto, [Does].StartWith("""Isla"" by Eva."))
        Assert.That(Clipboard.GetText().Replace(vbCr, ""), [Is].EqualTo(texto))
    End Sub
End Class
