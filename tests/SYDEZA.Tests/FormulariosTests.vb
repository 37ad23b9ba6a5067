Imports SYDEZA

<TestFixture>
Public Class FormulariosTests

    ''' <summary>A new game, opened so the lists hold only its own entries, after the given SQL.</summary>
    Private Function Juego(ParamArray sql() As String) As String
        ' NuevoJuego creates and opens an empty game file; the SQL then runs straight on SQLite.
        ' The lists don't see those rows until the file is opened again.
        Dim ruta = Dialogos.NuevoJuego()
        For Each s In sql
            Dialogos.Consultar(ruta, s)
        Next
        Dialogos.Abrir(ruta)
        Return ruta
    End Function

    ''' <summary>Answers the next modal form with the given steps, then closes it.</summary>
    Private Sub AlAbrirse(pasos As Action(Of Form))
        ' Atender calls this action with the modal form. Closing that form ends its ShowDialog, so
        ' the Disparar that opened it can return.
        Dialogos.Responder(CType(Sub(f As Form)
                                     pasos(f)
                                     f.Close()
                                 End Sub, Action(Of Form)))
    End Sub

    ''' <summary>The text of the ListarProp window that the click opens.</summary>
    Private Function Listado(control As Object) As String
        Dim texto = ""
        ' The closure fills texto while the ListarProp window is modal inside Disparar, so texto
        ' is set by the time it is returned.
        AlAbrirse(Sub(f) texto = CType(f, ListarProp).Rtxt_Propiedades_Objetos.Text)
        Dialogos.Disparar(control, "Click")
        Return texto
    End Function

    <Test>
    Public Sub InsteadMuestraLaLocalidadYSuTextoLlegaAlListado()
        Dim m = Dialogos.Ventana()
        ' Faro is the second in the list but has Id 3.
        Dim ruta = Juego("INSERT INTO LOCALIDADES (NombreLocalidad) VALUES ('X'), ('Playa'), ('Faro')", "DELETE FROM LOCALIDADES WHERE Id = 1")
        m.lst_LOCALIDADES.SelectedItem = "Faro"
        Dim nombre = ""
        Dim foco As Control = Nothing
        AlAbrirse(Sub(f)
                      Dim i = CType(f, InsteadLocalidades)
                      nombre = i.txt_NOMBRE_LOCALIDAD_EN_INSTEAD.Text
                      foco = i.ActiveControl
                      i.txt_INSTEAD_LOCALIDAD_N.Text = "El mar lo impide"
                      ' Setting Text does not move focus, so LostFocus is raised by hand. The
                      ' database check expects the text to be stored by then.
                      Dialogos.Disparar(i.txt_INSTEAD_LOCALIDAD_N, "LostFocus")
                  End Sub)
        Dialogos.Disparar(m.btn_N, "Click")
        Assert.That(nombre, [Is].EqualTo("Faro"))
        ' The comparison is with the default instance, so btn_N must show
        ' My.Forms.InsteadLocalidades with the north box focused.
        Assert.That(foco, [Is].SameAs(SYDEZA.My.MyProject.Forms.InsteadLocalidades.txt_INSTEAD_LOCALIDAD_N))
        Assert.That(Dialogos.Consultar(ruta, "SELECT group_concat(Id || ':' || ifnull(InsteadN, '')) FROM LOCALIDADES"), [Is].EqualTo("2:,3:El mar lo impide"))
        ' vbLf is used because the listing's RichTextBox separates lines with \n.
        Assert.That(Listado(m.btn_LOCALIDADES_GENERAR_CODIGO_INFORM), [Does].Contain("Instead of going north in Faro:" & vbLf & "say ""El mar lo impide""."))
    End Sub

    <Test>
    Public Sub SinonimosMuestraLosDelObjetoYLlegaAlListado()
        Dim m = Dialogos.Ventana()
        Juego("INSERT INTO OBJETOS (Nombre) VALUES ('espada'), ('escudo')", "INSERT INTO SINONIMOS_OBJETOS (Objeto, Sinonimo) VALUES ('espada', 'hoja')")
        m.lstbox_OBJETOS.SelectedItem = "espada"
        Dim lista As New List(Of String)
        ' The items are copied while the form is open, since the queued action closes it right
        ' after.
        AlAbrirse(Sub(f) lista.AddRange(CType(f, Sinónimos).lsb_SINONIMOS_Objetos.Items.Cast(Of String)))
        Dialogos.Disparar(m.btn_Sinónimos, "Click")
        Assert.That(lista, [Is].EqualTo({"hoja"}))
        Assert.That(Listado(m.btn_Ver_Texto), [Does].Contain("Understand ""hoja"" as espada."))
        m.lstbox_OBJETOS.SelectedItem = "escudo"
        ' escudo has no synonyms, so its listing must carry no Understand line at all.
        Assert.That(Listado(m.btn_Ver_Texto), [Does].Not.Contain("Understand"))
    End Sub

    <Test>
    Public Sub SinonimosRechazaVacioRepetidoYElNombreDelObjeto()
        Dim m = Dialogos.Ventana()
        Dim ruta = Juego("INSERT INTO OBJETOS (Nombre) VALUES ('espada')", "INSERT INTO SINONIMOS_OBJETOS (Objeto, Sinonimo) VALUES ('espada', 'hoja')")
        Dialogos.Mensajes.Clear()
        ' The form's button is clicked from its own modal loop, where the timer answers its InputBox.
        Dialogos.Responder(CType(Sub(f As Form) f.BeginInvoke(New MethodInvoker(
            Sub()
                For i = 1 To 3
                    CType(f, Sinónimos).btn_SINÓNIMOS_Objetos.PerformClick()
                Next
                f.Close()
            End Sub)), Action(Of Form)), Nothing, "HOJA", "Espada")
        ' Queued answers, in order: the action that clicks three times, then Nothing (Cancel gives
        ' "" and the blank message), "HOJA" (matches "hoja" ignoring case), and "Espada" (the
        ' object's name).
        Dialogos.Disparar(m.btn_Sinónimos, "Click")
        Assert.That(Dialogos.Mensajes, [Has].Count.EqualTo(3))
        ' Zip pairs each message with its expected fragment in order, so the three refusals must
        ' come in this sequence.
        Assert.That(Dialogos.Mensajes.Zip({"ningún sinónimo", "ya existe", "es el nombre del objeto"}, Function(t, p) t.Contains(p)), [Is].All.True)
        ' Only the seeded synonym remains, proving that none of the three answers was inserted.
        Assert.That(Dialogos.Consultar(ruta, "SELECT group_concat(Sinonimo) FROM SINONIMOS_OBJETOS"), [Is].EqualTo("hoja"))
    End Sub

    <Test>
    Public Sub LibreriasSeAñadenSeQuitanYSeLeenAlAbrir()
        Dim m = Dialogos.Ventana()
        Dim ruta = Juego()
        Dim librerias = SYDEZA.My.MyProject.Forms.Librerias
        Dialogos.Responder(CType(Sub(f As Form) f.BeginInvoke(New MethodInvoker(
            Sub()
                Dim l = CType(f, Librerias)
                For i = 1 To 3
                    ' The three clicks take "Basic Screen Effects", then Nothing (cancelled,
                    ' nothing added), then "Menus". Removing index 0 leaves only Menus, stored
                    ' followed by vbCrLf.
                    l.btn_LIBRERIAS_Añadir.PerformClick()
                Next
                l.CheckedListBox_LIBRERIAS.SelectedIndex = 0
                l.btn_LIBRERIAS_Eliminar.PerformClick()
                f.Close()
            End Sub)), Action(Of Form)), "Include Basic Screen Effects by Emily Short", Nothing, "Include Menus by Emily Short")
        Dialogos.Disparar(m.btn_LIBRERIAS, "Click")
        Assert.That(Dialogos.Consultar(ruta, "SELECT Librerias FROM INICIO"), [Is].EqualTo("Include Menus by Emily Short" & vbCrLf))

        ' The list is emptied by hand, so the checks after Abrir prove the loader refills it from
        ' the file, checked.
        librerias.CheckedListBox_LIBRERIAS.Items.Clear()
        Dialogos.Abrir(ruta)
        Assert.That(librerias.CheckedListBox_LIBRERIAS.Items, [Is].EqualTo({"Include Menus by Emily Short"}))
        Assert.That(librerias.CheckedListBox_LIBRERIAS.CheckedItems, [Is].EqualTo({"Include Menus by Emily Short"}))
        ' A new game must clear the libraries of the previous one.
        Juego()
        Assert.That(librerias.CheckedListBox_LIBRERIAS.Items, [Is].Empty)
    End Sub

    <Test>
    Public Sub ListarTodasLasLocalidadesYTodosLosObjetosEnUnaVentana()
        Dim m = Dialogos.Ventana()
        Juego("INSERT INTO LOCALIDADES (NombreLocalidad, InsteadS) VALUES ('Playa', NULL), ('Faro', 'Un muro')",
              "INSERT INTO OBJETOS (Nombre) VALUES ('remo'), ('farol')", "INSERT INTO SINONIMOS_OBJETOS (Objeto, Sinonimo) VALUES ('farol', 'luz')")
        ' Each toolbar button and its menu item must give the same listing.
        For Each listar In {m.ToolStripButton17, m.ListarTodasLasLocalidadesToolStripMenuItem}
            Dim texto = Listado(listar)
            ' Headers show names in upper case, and localities come in insertion order: Playa
            ' before Faro.
            Assert.That(texto, [Does].StartWith(" [ **** LISTADO DE TODAS LAS LOCALIDADES **** ]" & vbLf & vbLf & "  [ ==== LOCALIDAD: PLAYA ====]"))
            Assert.That(texto.IndexOf("Un muro"), [Is].GreaterThan(texto.IndexOf("LOCALIDAD: FARO")))
            ' Splitting on "Instead of" gives two parts only when it appears once. Playa's NULL
            ' InsteadS must therefore yield no line.
            Assert.That(texto.Split({"Instead of"}, StringSplitOptions.None).Length, [Is].EqualTo(2))
        Next
        For Each listar In {m.ToolStripButton18, m.ListarTodosLosObjetosToolStripMenuItem}
            Dim texto = Listado(listar)
            Assert.That(texto, [Does].StartWith(" [ **** LISTADO DE TODOS LOS OBJETOS **** ]" & vbLf & vbLf & "  [ ==== OBJETO: REMO ====]"))
            Assert.That(texto.IndexOf("Understand ""luz"" as farol."), [Is].GreaterThan(texto.IndexOf("OBJETO: FAROL")))
            Assert.That(texto.Split({"Understand"}, StringSplitOptions.None).Length, [Is].EqualTo(2))
        Next
    End Sub

    <Test>
    Public Sub LosControlesDeLasPestañasSeOcultanSinEntradasYSeMuestranConEllas()
        Dim m = Dialogos.Ventana()
        Dim controles = {m.txt_LOCALIDAD_NOMBRE, m.txt_Nombre_Objeto, m.txt_PSI_NOMBRE_IMPRESO}
        Dim ruta = Juego()
        ' With no entries, the three name fields are hidden and the page
        ' Objetos_Acciones_Instead_I is taken out of its TabControl, leaving Parent Nothing.
        Assert.That(controles.Select(Function(c) Visible(c)), [Is].All.False)
        Assert.That(m.Objetos_Acciones_Instead_I.Parent, [Is].Null)

        ' ToolStripButton1 asks for the object's name by InputBox; "remo" answers it.
        Dialogos.Responder("remo")
        Dialogos.Disparar(m.ToolStripButton1, "Click")
        Assert.That(Visible(m.txt_Nombre_Objeto))
        Assert.That(m.TabControl2.TabPages.Contains(m.Objetos_Acciones_Instead_II))

        Dialogos.Consultar(ruta, "INSERT INTO LOCALIDADES (NombreLocalidad) VALUES ('Playa')")
        Dialogos.Consultar(ruta, "INSERT INTO PSIS (NombrePSI) VALUES ('Farero')")
        ' Rows inserted by SQL become visible only after reopening, at which point every name
        ' field must show.
        Dialogos.Abrir(ruta)
        Assert.That(controles.Select(Function(c) Visible(c)), [Is].All.True)
        ' Opening a game also fills the predefined topics tree, whose first node is "Saludos" with
        ' "Buenos días" beneath it.
        Assert.That(m.TvwTopicoPredefinidos.Nodes(0).Text, [Is].EqualTo("Saludos"))
        Assert.That(m.TvwTopicoPredefinidos.Nodes(0).Nodes(0).Text, [Is].EqualTo("Buenos días"))
    End Sub

    ''' <summary>Whether the control shows when its tab (and page) is the one on screen.</summary>
    Private Function Visible(c As Control) As Boolean
        Dim p = c.Parent
        While p IsNot Nothing
            ' Control.Visible is False while any ancestor is hidden, so selecting each enclosing
            ' tab page lets the result depend on the control's own setting.
            If TypeOf p Is TabPage Then CType(p.Parent, TabControl).SelectedTab = CType(p, TabPage)
            p = p.Parent
        End While
        Return c.Visible
    End Function

    <Test>
    Public Sub UnNombreRepetidoNoCreaOtraLocalidadNiOtroObjeto()
        Dim m = Dialogos.Ventana()
        Dim ruta = Juego("INSERT INTO LOCALIDADES (NombreLocalidad) VALUES ('Playa')", "INSERT INTO OBJETOS (Nombre) VALUES ('remo')")
        Dialogos.Mensajes.Clear()
        ' "PLAYA" clashes with "Playa" despite case. The empty answer for the second click adds
        ' nothing and shows no message, so both messages come from PLAYA and Remo.
        Dialogos.Responder("PLAYA", "")
        Dialogos.Disparar(m.ToolStripButtonNUEVALOCALIDAD, "Click")
        Dialogos.Disparar(m.ToolStripButtonNUEVALOCALIDAD, "Click")
        Dialogos.Responder("Remo")
        Dialogos.Disparar(m.ToolStripButton1, "Click")
        Assert.That(Dialogos.Mensajes, [Has].Count.EqualTo(2).And.All.StartWith("Ya existe un"))
        Assert.That({m.lst_LOCALIDADES.Items.Count, m.lstbox_OBJETOS.Items.Count}, [Is].EqualTo({1, 1}))
        ' The two counts are joined as text, so one locality and one object give "11".
        Assert.That(Dialogos.Consultar(ruta, "SELECT (SELECT COUNT(*) FROM LOCALIDADES) || (SELECT COUNT(*) FROM OBJETOS)"), [Is].EqualTo("11"))
    End Sub

    <Test>
    Public Sub ElTextoDelBannerTerminaEnPuntoSalvoSiEstaVacio()
        Dim m = Dialogos.Ventana()
        Dim ruta = Juego()
        ' Each pair is input|expected: a period is appended, an existing one is kept, and empty
        ' text stays empty.
        For Each t In {"Bienvenido|Bienvenido.", "Hola.|Hola.", "|"}
            m.rtxt_Banner_Text.Text = t.Split("|"c)(0)
            Dialogos.Disparar(m.rtxt_Banner_Text, "LostFocus")
            Assert.That(Dialogos.Consultar(ruta, "SELECT Txt_BannerText FROM INICIO"), [Is].EqualTo(t.Split("|"c)(1)))
        Next
    End Sub

    <Test>
    Public Sub DarFormatoSeAbreDesdeLasPestañas()
        Dim m = Dialogos.Ventana()
        ' These are three pairs of toolbar button and menu item; each must open DarFormato, and
        ' item.Name labels a failure.
        For Each item As ToolStripItem In {m.ToolStripButton3, m.DarFormatoToolStripMenuItem1, m.ToolStripButton2, m.DarFormatoToolStripMenuItem, m.ToolStripButton4, m.DarFormatoToolStripMenuItem2}
            Dim abierta As Form = Nothing
            AlAbrirse(Sub(f) abierta = f)
            Dialogos.Disparar(item, "Click")
            Assert.That(abierta, [Is].InstanceOf(Of DarFormato), item.Name)
        Next
    End Sub

End Class
