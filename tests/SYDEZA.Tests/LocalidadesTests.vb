Imports SYDEZA

<TestFixture>
Public Class LocalidadesTests

    ''' <summary>A new game with the rooms Playa (Id 1) and Faro (Id 2), made through the tab's button.</summary>
    Private Function JuegoConDosLocalidades() As String
        Dim m = Dialogos.Ventana()
        Dim ruta = Dialogos.NuevoJuego()
        ' Each name is queued before the click that asks for it. On a fresh file Playa and Faro
        ' get Ids 1 and 2 in creation order.
        For Each nombre In {"Playa", "Faro"}
            Dialogos.Responder(nombre)
            m.ToolStripButtonNUEVALOCALIDAD.PerformClick()
        Next
        Return ruta
    End Function

    ''' <summary>
    ''' Builds a query over LOCALIDADES for the row whose NombreLocalidad equals the given name. The
    ''' columns argument may be any SQL expression, such as a || concatenation of several flags.
    ''' </summary>
    Private Function Localidad(ruta As String, columnas As String, nombre As String) As Object
        Return Dialogos.Consultar(ruta, "SELECT " & columnas & " FROM LOCALIDADES WHERE NombreLocalidad = '" & nombre & "'")
    End Function

    <Test>
    Public Sub DosLocalidadesSeCreanYSeleccionarUnaLaCarga()
        Dim m = Dialogos.Ventana()
        Dim ruta = Dialogos.NuevoJuego()
        Dialogos.Responder("Playa")
        m.ToolStripButtonNUEVALOCALIDAD.PerformClick()
        Dialogos.Responder("Faro")
        ' The second room is made through the menu item instead of the toolbar button, so both
        ' ways of creating a room are covered. The list and the table keep creation order.
        m.CrearNuevaLocalidadToolStripMenuItem.PerformClick()
        Assert.That(m.lst_LOCALIDADES.Items, [Is].EqualTo({"Playa", "Faro"}))
        Assert.That(Dialogos.Consultar(ruta, "SELECT group_concat(NombreLocalidad) FROM LOCALIDADES"), [Is].EqualTo("Playa,Faro"))
        ' The printed name is written straight into the file, so the text shown after selecting
        ' index 0 can only come from reading Playa's row.
        Dialogos.Consultar(ruta, "UPDATE LOCALIDADES SET NombreImpreso = 'la playa' WHERE Id = 1")
        m.lst_LOCALIDADES.SelectedIndex = 0
        Assert.That({m.txt_ID.Text, m.txt_LOCALIDAD_NOMBRE.Text, m.txt_LOCALIDADES_NOMBRE_IMPRESO.Text}, [Is].EqualTo({"1", "Playa", "la playa"}))
    End Sub

    <Test>
    Public Sub LosTextosDeLaLocalidadSeGuardanYSeLeenAlAbrir()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConDosLocalidades()
        ' Selecting Playa makes it the room that the following edits are written to.
        m.lst_LOCALIDADES.SelectedIndex = 0
        Dim textos = New Dictionary(Of Control, String) From {
            {m.txt_LOCALIDAD_NOMBRE, "Arena"}, {m.txt_LOCALIDADES_NOMBRE_IMPRESO, "la ""arena"""},
            {m.txt_LOCALIDAD_DESCRIPCION_INICIAL, "Hay arena."}, {m.txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA, "Otra vez."}}
        For Each t In textos
            t.Key.Text = t.Value
            Dialogos.Disparar(t.Key, "LostFocus")
        Next
        ' As with the game title, the quotes around arena are not stored, so la ""arena"" becomes
        ' la arena. Renaming Playa to Arena also updates its list entry, while Faro stays the
        ' same.
        Assert.That(Localidad(ruta, "NombreImpreso || '/' || Descripción_Inicial || '/' || Descripción_Una_Vez_Visitada", "Arena"), [Is].EqualTo("la arena/Hay arena./Otra vez."))
        Assert.That(m.lst_LOCALIDADES.Items, [Is].EqualTo({"Arena", "Faro"}))

        ' After Abrir, the first room, Arena, is expected to be loaded again without being
        ' selected.
        Dialogos.Abrir(ruta)
        Assert.That(textos.Keys.Select(Function(c) c.Text), [Is].EqualTo({"Arena", "la arena", "Hay arena.", "Otra vez."}))
    End Sub

    <Test>
    Public Sub CargarUnaLocalidadNoEscribeYTeclearLaDescripcionLaGuarda()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConDosLocalidades()
        ' Each room's initial description becomes its own name plus a dot, giving Playa. and Faro.
        Dialogos.Consultar(ruta, "UPDATE LOCALIDADES SET Descripción_Inicial = NombreLocalidad || '.'")
        m.lst_LOCALIDADES.SelectedIndex = 0
        ' Moving from Playa to Faro refills the controls. If that refill wrote back, one room
        ' would pick up the other's text, and the group_concat check would no longer read
        ' Playa.,Faro.
        m.lst_LOCALIDADES.SelectedIndex = 1
        Assert.That(Dialogos.Consultar(ruta, "SELECT group_concat(Descripción_Inicial) FROM LOCALIDADES"), [Is].EqualTo("Playa.,Faro."))
        ' Only Text is set here and no LostFocus is fired, yet the new description is expected in
        ' Faro's row.
        m.txt_LOCALIDAD_DESCRIPCION_INICIAL.Text = "Un faro"
        Assert.That(Localidad(ruta, "Descripción_Inicial", "Faro"), [Is].EqualTo("Un faro"))
    End Sub

    <Test>
    Public Sub LasMarcasDePuertaYOscuraSeGuardanYSeLeenAlAbrir()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConDosLocalidades()
        m.lst_LOCALIDADES.SelectedIndex = 0
        ' Marking Playa as dark hides the door box, so a room shows either the dark mark or the
        ' door marks.
        Dialogos.Disparar(m.chk_OSCURA, "Click")
        Assert.That(m.chk_PUERTA.Visible, [Is].False)
        m.lst_LOCALIDADES.SelectedIndex = 1
        ' On Faro, the door, lock and locked boxes are clicked in that order.
        For Each c In {m.chk_PUERTA, m.chk_PUERTA_CON_CERROJO, m.chk_PUERTA_PUESTO_EL_CERROJO}
            Dialogos.Disparar(c, "Click")
        Next
        ' The columns are Oscura, Puerta, No_Aperturable, Con_Cerrojo, Abierta and
        ' Puesto_El_Cerrojo. Playa reads 100000 (dark only), and Faro reads 010101 (door, with
        ' lock, locked).
        Assert.That(Localidad(ruta, "Oscura || Puerta || No_Aperturable || Con_Cerrojo || Abierta || Puesto_El_Cerrojo", "Playa"), [Is].EqualTo("100000"))
        Assert.That(Localidad(ruta, "Oscura || Puerta || No_Aperturable || Con_Cerrojo || Abierta || Puesto_El_Cerrojo", "Faro"), [Is].EqualTo("010101"))

        Dialogos.Abrir(ruta)
        ' After reopening, the first room, Playa, is shown, so its dark box is checked.
        Assert.That(m.chk_OSCURA.Checked)
        m.lst_LOCALIDADES.SelectedIndex = 1
        ' On Faro the dark box is hidden because Faro is a door, and the three door marks come
        ' back checked.
        Assert.That({m.chk_OSCURA.Visible, m.chk_PUERTA.Checked, m.chk_PUERTA_CON_CERROJO.Checked, m.chk_PUERTA_PUESTO_EL_CERROJO.Checked}, [Is].EqualTo({False, True, True, True}))
    End Sub

    <Test>
    Public Sub UnaMarcaQueDesmarcaOtraLaDejaFalsaEnElFichero()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConDosLocalidades()
        m.lst_LOCALIDADES.SelectedIndex = 0
        ' Locking and then opening is expected to clear the locked box. The file then holds
        ' Abierta 1 and Puesto_El_Cerrojo 0, which reads 10.
        Dialogos.Disparar(m.chk_PUERTA_PUESTO_EL_CERROJO, "Click")
        Dialogos.Disparar(m.chk_PUERTA_ABIERTA, "Click")
        Assert.That(m.chk_PUERTA_PUESTO_EL_CERROJO.Checked, [Is].False)
        Assert.That(Localidad(ruta, "Abierta || Puesto_El_Cerrojo", "Playa"), [Is].EqualTo("10"))
        ' Locking again reverses this to 01, so the open and locked marks clear each other in both
        ' directions.
        Dialogos.Disparar(m.chk_PUERTA_PUESTO_EL_CERROJO, "Click")
        Assert.That(Localidad(ruta, "Abierta || Puesto_El_Cerrojo", "Playa"), [Is].EqualTo("01"))
        Dialogos.Disparar(m.chk_PUERTA_CON_CERROJO, "Click")
        ' Marking the door as non-openable after giving it a lock leaves only No_Aperturable set,
        ' which reads 1000. It clears the lock, open and locked marks together.
        Dialogos.Disparar(m.chk_PUERTA_NO_APERTURABLE, "Click")
        Assert.That(Localidad(ruta, "No_Aperturable || Con_Cerrojo || Abierta || Puesto_El_Cerrojo", "Playa"), [Is].EqualTo("1000"))
    End Sub

    <Test>
    Public Sub LasDoceSalidasSeGuardanYSeLeenAlAbrir()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConDosLocalidades()
        Dialogos.Responder("Cueva")
        m.ToolStripButtonNUEVALOCALIDAD.PerformClick()
        m.lst_LOCALIDADES.SelectedIndex = 0
        ' The combos are in the same order as the columns string, so each digit of the
        ' concatenated result belongs to one direction.
        Dim salidas = {m.cbo_NW, m.cbo_N, m.cbo_NE, m.cbo_W, m.cbo_E, m.cbo_SW, m.cbo_S, m.cbo_SE, m.cbo_SUBIR, m.cbo_BAJAR, m.cbo_ENTRAR, m.cbo_SALIR}
        Dim columnas = "NW || N || NE || W || E || SW || S || SE || Subir || Bajar || Entrar || Salir"
        For Each cbo In salidas
            ' DropDown fills the combo with an empty first entry and then every room in creation
            ' order, so index 2 is Faro.
            Dialogos.Disparar(cbo, "DropDown")
            Assert.That(cbo.Items, [Is].EqualTo({"", "Playa", "Faro", "Cueva"}), cbo.Name)
            cbo.SelectedIndex = 2
            Dialogos.Disparar(cbo, "SelectionChangeCommitted")
        Next
        ' Every exit of Playa stores Faro's Id 2, giving twelve 2s. Faro's row gets Id 1 in all
        ' twelve columns, so each exit also leads back.
        Assert.That(Localidad(ruta, columnas, "Playa"), [Is].EqualTo("222222222222"))
        Assert.That(Localidad(ruta, columnas, "Faro"), [Is].EqualTo("111111111111"))

        ' Each exit moved on to Cueva: Faro no longer leads back to Playa, Cueva does.
        For Each cbo In salidas
            ' Index 3 is Cueva, the third room created.
            Dialogos.Disparar(cbo, "DropDown")
            cbo.SelectedIndex = 3
            Dialogos.Disparar(cbo, "SelectionChangeCommitted")
        Next
        ' coalesce returns the first non-NULL value among the twelve exit columns. Counting it
        ' gives 0 only when all twelve are NULL in Faro's row, so each back link to Playa was
        ' removed.
        Assert.That(Localidad(ruta, "count(coalesce(NW, N, NE, W, E, SW, S, SE, Subir, Bajar, Entrar, Salir))", "Faro"), [Is].EqualTo(0))
        Assert.That(Localidad(ruta, columnas, "Cueva"), [Is].EqualTo("111111111111"))

        ' After reopening, Playa is shown again, and every one of its exits now names Cueva.
        Dialogos.Abrir(ruta)
        Assert.That(salidas.Select(Function(c) c.Text), [Is].All.EqualTo("Cueva"))
    End Sub

    <Test>
    Public Sub UnTextoInsteadSeGuardaYSeLeeAlAbrir()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConDosLocalidades()
        m.lst_LOCALIDADES.SelectedIndex = 0
        ' The handler types into the Subir field of the form that btn_SU opens and fires
        ' LostFocus, which stores the text in InsteadSubir of the selected room.
        Dialogos.Responder(CType(Sub(f As Form)
                                     Dim instead = CType(f, InsteadLocalidades)
                                     instead.txt_INSTEAD_LOCALIDAD_SUBIR.Text = "No hay escalera"
                                     Dialogos.Disparar(instead.txt_INSTEAD_LOCALIDAD_SUBIR, "LostFocus")
                                     f.Close()
                                 End Sub, Action(Of Form)))
        Dialogos.Disparar(m.btn_SU, "Click")
        Assert.That(Localidad(ruta, "InsteadSubir", "Playa"), [Is].EqualTo("No hay escalera"))

        ' The form's default instance keeps its text after closing; blanking it proves that Abrir
        ' reloads the value from the file.
        SYDEZA.My.MyProject.Forms.InsteadLocalidades.txt_INSTEAD_LOCALIDAD_SUBIR.Text = ""
        Dialogos.Abrir(ruta)
        Assert.That(SYDEZA.My.MyProject.Forms.InsteadLocalidades.txt_INSTEAD_LOCALIDAD_SUBIR.Text, [Is].EqualTo("No hay escalera"))
    End Sub

    <Test>
    Public Sub ElGraficoDeLaLocalidadSeEligeSeGuardaYSeElimina()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConDosLocalidades()
        m.lst_LOCALIDADES.SelectedIndex = 0
        Dim grafico = IO.Path.Combine(IO.Path.GetTempPath(), "sydeza-" & Guid.NewGuid().ToString("N") & ".png")
        Using b As New Drawing.Bitmap(4, 4)
            b.Save(grafico, Drawing.Imaging.ImageFormat.Png)
        End Using
        Dialogos.Responder(grafico)
        Dialogos.Disparar(m.PictureBox_GRAFICO_LOCALIDAD, "Click")
        Assert.That(m.lbl_RUTA_DEL_GRAFICO_LOCALIDAD.Text, [Is].EqualTo(IO.Path.GetFileName(grafico)))
        Assert.That(m.PictureBox_GRAFICO_LOCALIDAD.Image, [Is].Not.Null)

        ' Reopening shows Playa with the stored file name on the label and the full path as the
        ' picture's location.
        Dialogos.Abrir(ruta)
        Assert.That(m.lbl_RUTA_DEL_GRAFICO_LOCALIDAD.Text, [Is].EqualTo(IO.Path.GetFileName(grafico)))
        Assert.That(m.PictureBox_GRAFICO_LOCALIDAD.ImageLocation, [Is].EqualTo(grafico))

        ' A file that is no picture is refused with a message, and the saved picture stays.
        Dim texto = IO.Path.ChangeExtension(grafico, ".txt")
        ' The .txt file shares the picture's base name, but its content is not an image.
        IO.File.WriteAllText(texto, "Playa")
        Dialogos.Responder(texto)
        Dialogos.Disparar(m.PictureBox_GRAFICO_LOCALIDAD, "Click")
        ' The refused file leaves the stored path still pointing to the PNG.
        Assert.That(Localidad(ruta, "RutaDelGráfico", "Playa"), [Is].EqualTo(grafico))

        Dialogos.Disparar(m.btn_ELIMINAR_GRAFICO_LOCALIDAD, "Click")
        Assert.That(m.PictureBox_GRAFICO_LOCALIDAD.Image, [Is].Null)
        Assert.That(m.lbl_RUTA_DEL_GRAFICO_LOCALIDAD.Text, [Is].Empty)
        ' Both columns are emptied, so their concatenation is the empty string.
        Assert.That(Localidad(ruta, "Gráfico || RutaDelGráfico", "Playa"), [Is].Empty)
    End Sub

    <Test>
    Public Sub LaListaSeOrdenaDeTresManerasYUnGuardadoSigueEnLaLocalidadMostrada()
        Dim m = Dialogos.Ventana()
        Dim ruta = JuegoConDosLocalidades()
        Dialogos.Responder("Roca")
        m.ToolStripButtonNUEVALOCALIDAD.PerformClick()
        ' ToolStripButton5 gives alphabetical order Faro, Playa, Roca. The selection stays on
        ' Roca, the room created last.
        m.ToolStripButton5.PerformClick()
        Assert.That(m.lst_LOCALIDADES.Items, [Is].EqualTo({"Faro", "Playa", "Roca"}))
        Assert.That(m.lst_LOCALIDADES.SelectedItem, [Is].EqualTo("Roca"))
        m.lst_LOCALIDADES.SelectedIndex = 0
        ' After re-sorting, index 0 is Faro, while in creation order that position held Playa. The
        ' save must reach the room actually shown, Faro.
        m.txt_LOCALIDADES_NOMBRE_IMPRESO.Text = "el faro"
        Dialogos.Disparar(m.txt_LOCALIDADES_NOMBRE_IMPRESO, "LostFocus")
        Assert.That(Localidad(ruta, "NombreImpreso", "Faro"), [Is].EqualTo("el faro"))

        ' This menu item is expected to give reverse alphabetical order, and Faro stays the room
        ' shown.
        m.BuscarLocalidadToolStripMenuItem.PerformClick()
        Assert.That(m.lst_LOCALIDADES.Items, [Is].EqualTo({"Roca", "Playa", "Faro"}))
        Assert.That(m.txt_LOCALIDAD_NOMBRE.Text, [Is].EqualTo("Faro"))
        ' ToolStripButton14 brings back creation order: Playa, Faro, Roca.
        m.ToolStripButton14.PerformClick()
        Assert.That(m.lst_LOCALIDADES.Items, [Is].EqualTo({"Playa", "Faro", "Roca"}))
    End Sub

    <Test>
    Public Sub BuscarLocalidadLaSeleccionaOAvisaSiNoEsta()
        Dim m = Dialogos.Ventana()
        JuegoConDosLocalidades()
        m.lst_LOCALIDADES.SelectedIndex = 0
        ' The search ignores case, so faro finds and loads Faro.
        Dialogos.Responder("faro")
        m.ToolStripButton7.PerformClick()
        Assert.That(m.txt_LOCALIDAD_NOMBRE.Text, [Is].EqualTo("Faro"))
        Dialogos.Mensajes.Clear()
        Dialogos.Responder("Cueva")
        ' An unknown name gives exactly one message that names it, and the selection stays on
        ' Faro.
        m.BuscarLocalidadToolStripMenuItem1.PerformClick()
        Assert.That(Dialogos.Mensajes.Single(), [Does].Contain("Cueva"))
        Assert.That(m.lst_LOCALIDADES.SelectedItem, [Is].EqualTo("Faro"))
    End Sub

    <Test>
    Public Sub GenerarCodigoMuestraLoIntroducido()
        Dim m = Dialogos.Ventana()
        JuegoConDosLocalidades()
        m.lst_LOCALIDADES.SelectedIndex = 0
        ' The description is set without firing LostFocus, yet it is expected in the generated
        ' text.
        m.txt_LOCALIDAD_DESCRIPCION_INICIAL.Text = "Hay arena."
        Dialogos.Disparar(m.cbo_N, "DropDown")
        ' Index 2 is Faro, so Playa's north exit leads there. The generated code states this from
        ' Faro's side, as Playa is south of Faro.
        m.cbo_N.SelectedIndex = 2
        Dialogos.Disparar(m.cbo_N, "SelectionChangeCommitted")
        Dim texto As String = Nothing
        Dialogos.Responder(CType(Sub(f As Form)
                                     texto = CType(f, ListarProp).Rtxt_Propiedades_Objetos.Text
                                     f.Close()
                                 End Sub, Action(Of Form)))
        Dialogos.Disparar(m.btn_LOCALIDADES_GENERAR_CODIGO_INFORM, "Click")
        ' The heading uses the room name in upper case, and the initial description is wrapped in
        ' [if unvisited].
        Assert.That(texto, [Does].Contain("LOCALIDAD: PLAYA").And.Contain("Playa is a room.").And.Contain("[if unvisited]Hay arena.").And.Contain("Playa is south of Faro."))
    End Sub

End Class
