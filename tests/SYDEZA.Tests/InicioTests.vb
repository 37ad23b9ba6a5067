Imports SYDEZA

<TestFixture>
Public Class InicioTests

    ''' <summary>
    ''' Typed setup fields are written to the INICIO row when they lose focus, the option boxes are
    ''' written as soon as they change, and reopening the file restores both.
    ''' </summary>
    <Test>
    Public Sub LosAjustesDeInicioSeGuardanAlDejarElCampoYSeLeenAlAbrir()
        Dim m = Dialogos.Ventana()
        Dim ruta = Dialogos.NuevoJuego()
        ' All four option controls start unchecked, so each later Checked = True is a real change;
        ' the flag strings 1010 and 0101 expected below rely on this starting state.
        m.rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA.Checked = False
        m.rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.Checked = False
        m.chk_MARCADOR_DE_PUNTOS.Checked = False
        m.chk_PREVENCION_DE_DESHACER.Checked = False
        ' Each control is paired with the text typed into it. Key order matters because the check
        ' after reopening reads the controls' texts in this same order; the title carries double
        ' quotes on purpose.
        Dim textos = New Dictionary(Of Control, String) From {
            {m.txt_Título_De_La_Aventura, "La ""Cueva"""}, {m.txt_Autor_De_La_Aventura, "Ana"}, {m.txt_Trama_de_la_historia, "Una huida"},
            {m.txt_Version, "2"}, {m.txt_Año_Creación, "2011"}, {m.txt_Descripción_De_La_Historia, "Cuento"},
            {m.rtxt_DESCRIPCIÓN_DEL_JUGADOR, "Alto"}, {m.cbo_Genero, "Fantasía"}}
        For Each t In textos
            t.Key.Text = t.Value
            ' Setting Text and then firing LostFocus is what asks the form to store the field; the
            ' assertions do not rely on setting Text alone.
            Dialogos.Disparar(t.Key, "LostFocus")
        Next
        ' The double quotes typed in the title are expected to be dropped, so La ""Cueva"" becomes
        ' La Cueva, and the stored column holds the same stripped value.
        Assert.That(m.txt_Título_De_La_Aventura.Text, [Is].EqualTo("La Cueva"))
        m.rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA.Checked = True
        m.chk_MARCADOR_DE_PUNTOS.Checked = True
        ' Joining the eight columns with '/' checks every stored text in one query against one
        ' expected string.
        Assert.That(Dialogos.Consultar(ruta, "SELECT NombreDelJuego || '/' || Autor || '/' || TramaDeLaHistoria || '/' || VersionJuego || '/' || AñoCreacion || '/' || DescripcionDeLaHistoria || '/' || DescripcionJugador || '/' || Genero FROM INICIO"),
                    [Is].EqualTo("La Cueva/Ana/Una huida/2/2011/Cuento/Alto/Fantasía"))
        ' The flags are read in the order abbreviated, full, scoring, undo. After checking the
        ' abbreviated radio and the scoring box the row reads 1010, and the two untouched controls
        ' stay 0.
        Assert.That(Dialogos.Consultar(ruta, "SELECT DescLocalAbrev || DescLocalCompleta || MarcadorPuntos || PrevencionUndo FROM INICIO"), [Is].EqualTo("1010"))

        ' Checking the full-description radio is expected to clear the abbreviated one in the file
        ' as well. Together with undo on and scoring off, the flags become 0101.
        m.rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.Checked = True
        m.chk_PREVENCION_DE_DESHACER.Checked = True
        m.chk_MARCADOR_DE_PUNTOS.Checked = False
        Assert.That(Dialogos.Consultar(ruta, "SELECT DescLocalAbrev || DescLocalCompleta || MarcadorPuntos || PrevencionUndo FROM INICIO"), [Is].EqualTo("0101"))

        ' Blanking every field before reopening makes the next check prove the values come from
        ' the file and not from text left in the controls.
        For Each t In textos
            t.Key.Text = ""
        Next
        Dialogos.Abrir(ruta)
        Assert.That(textos.Keys.Select(Function(c) c.Text), [Is].EqualTo({"La Cueva", "Ana", "Una huida", "2", "2011", "Cuento", "Alto", "Fantasía"}))
        ' The expected states mirror the last stored flags, 0101.
        Assert.That({m.rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA.Checked, m.rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.Checked, m.chk_MARCADOR_DE_PUNTOS.Checked, m.chk_PREVENCION_DE_DESHACER.Checked},
                    [Is].EqualTo({False, True, False, True}))
    End Sub

    <Test>
    Public Sub ElGraficoDeInicioSeEligeSeGuardaYSeElimina()
        Dim m = Dialogos.Ventana()
        Dim ruta = Dialogos.NuevoJuego()
        ' A unique name in the temp folder keeps runs apart, and a 4x4 PNG is enough for the
        ' picture box to load a real image.
        Dim grafico = IO.Path.Combine(IO.Path.GetTempPath(), "sydeza-" & Guid.NewGuid().ToString("N") & ".png")
        Using b As New Drawing.Bitmap(4, 4)
            b.Save(grafico, Drawing.Imaging.ImageFormat.Png)
        End Using
        ' The queued path answers the file dialog that clicking the picture box raises.
        Dialogos.Responder(grafico)
        Dialogos.Disparar(m.PictureBox_GRAFICO_INICIO, "Click")
        Assert.That(m.lbl_RUTA_DEL_GRAFICO_INICIO.Text, [Is].EqualTo(IO.Path.GetFileName(grafico)))
        Assert.That(m.PictureBox_GRAFICO_INICIO.Image, [Is].Not.Null)
        ' The row keeps the bare file name in Gráfico and the full path in RutaDelGráfico, joined
        ' here with '|'.
        Assert.That(Dialogos.Consultar(ruta, "SELECT Gráfico || '|' || RutaDelGráfico FROM INICIO"), [Is].EqualTo(IO.Path.GetFileName(grafico) & "|" & grafico))

        ' Clearing the label first proves that the name shown after Abrir is read back from the
        ' row.
        m.lbl_RUTA_DEL_GRAFICO_INICIO.Text = ""
        Dialogos.Abrir(ruta)
        Assert.That(m.lbl_RUTA_DEL_GRAFICO_INICIO.Text, [Is].EqualTo(IO.Path.GetFileName(grafico)))
        ' After reopening, the picture is expected to come through ImageLocation, set to the
        ' stored full path.
        Assert.That(m.PictureBox_GRAFICO_INICIO.ImageLocation, [Is].EqualTo(grafico))

        ' Clicking the remove button is expected to blank the picture box, the label and both
        ' columns.
        Dialogos.Disparar(m.bto_ELIMINAR_GRAFICO_INICIO, "Click")
        Assert.That(m.PictureBox_GRAFICO_INICIO.Image, [Is].Null)
        Assert.That(m.lbl_RUTA_DEL_GRAFICO_INICIO.Text, [Is].Empty)
        ' Removal empties both columns, so the joined result is only the separator.
        Assert.That(Dialogos.Consultar(ruta, "SELECT Gráfico || '|' || RutaDelGráfico FROM INICIO"), [Is].EqualTo("|"))
    End Sub

    <Test>
    Public Sub GenerarCodigoMuestraElComienzoYRechazaUnAutorVacio()
        Dim m = Dialogos.Ventana()
        ' The title Faro and the author Luis given here are what open the generated text as "Faro"
        ' by Luis.
        Dialogos.NuevoJuego("Faro", "Luis")
        m.rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.Checked = True
        m.chk_MARCADOR_DE_PUNTOS.Checked = False
        m.chk_PREVENCION_DE_DESHACER.Checked = True
        ' The handler runs when the Librerias form is shown. BeginInvoke defers the clicks until
        ' that form's own loop runs, so each queued library line answers the prompt raised by the
        ' Añadir click that follows it.
        Dialogos.Responder(CType(Sub(f As Form)
                                     f.BeginInvoke(Sub()
                                                       Dialogos.Responder("Include Basic Screen Effects by Emily Short")
                                                       CType(f, Librerias).btn_LIBRERIAS_Añadir.PerformClick()
                                                       Dialogos.Responder("Include Menus by Emily Short")
                                                       CType(f, Librerias).btn_LIBRERIAS_Añadir.PerformClick()
                                                       ' Unchecking item 1, the Menus line, is expected to
                                                       ' leave it out of the generated code while item 0
                                                       ' stays in.
                                                       CType(f, Librerias).CheckedListBox_LIBRERIAS.SetItemChecked(1, False)
                                                       f.Close()
                                                   End Sub)
                                 End Sub, Action(Of Form)))
        ' Clicking the libraries button shows the Librerias form, which the queued handler fills
        ' and closes.
        Dialogos.Disparar(m.btn_LIBRERIAS, "Click")
        Dim texto = ""
        ' The ListarProp form shows the generated text; the handler copies it out before closing
        ' so the test can read it.
        Dialogos.Responder(CType(Sub(f As Form)
                                     texto = CType(f, ListarProp).Rtxt_Propiedades_Objetos.Text
                                     f.Close()
                                 End Sub, Action(Of Form)))
        Dialogos.Disparar(m.btn_Ver_Texto_Opciones_Inicio, "Click")
        Assert.That(texto, [Does].StartWith("""Faro"" by Luis."))
        ' The three option lines follow the settings chosen above, in this order: full-length
        ' descriptions, no scoring, undo prevention. They are joined by line feeds and followed by
        ' the closing marker.
        Assert.That(texto, [Does].Contain("Use full-length room descriptions." & vbLf & "Use no scoring." & vbLf & "Use undo prevention." & vbLf & "    [ === Fin Opciones"))
        Assert.That(texto, [Does].Contain("Include Basic Screen Effects by Emily Short." & vbLf).And.Not.Contain("Menus"))

        ' Emptying the message list first lets the check look only at what the second click
        ' raises.
        Dialogos.Mensajes.Clear()
        m.txt_Autor_De_La_Aventura.Text = ""
        Dialogos.Disparar(m.btn_Ver_Texto_Opciones_Inicio, "Click")
        ' With the author blank, generation is refused with a message that starts as shown.
        Assert.That(Dialogos.Mensajes, [Has].Some.StartsWith("No se ha especificado nombre o autor"))
    End Sub
End Class
