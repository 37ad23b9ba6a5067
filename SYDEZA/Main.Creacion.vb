Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Const SelectPSIsByOrder As String = "SELECT * FROM PSIS ORDER BY ID"

    '----------------------------------------------------- NUEVAS LOCALIDADES, OBJETOS Y PSIS

    ''' <summary>
    ''' Asks for the new room's name and adds it (AñadirEntrada). The first room brings the room
    ''' controls back.
    ''' </summary>
    Private Sub CrearNuevaLocalidad()

        Dim NombreNuevaLocalidad As String = InputBox("Nombre de la nueva localidad:", "Crear nueva localidad")

        ' As the name box does when saving, quotes never reach a stored room name.
        NombreNuevaLocalidad = Replace(NombreNuevaLocalidad, """", "")
        NombreNuevaLocalidad = Replace(NombreNuevaLocalidad, "'", "")

        If AñadirEntrada(lst_LOCALIDADES, NombreNuevaLocalidad, "LOCALIDADES", "NombreLocalidad", "Ya existe una localidad con ese nombre. Inténtalo de nuevo con otro nombre.", "LOCALIDAD DUPLICADA") Then
            MostrarControlesLocalidades()
        End If

    End Sub

    ''' <summary>
    ''' The same for OBJETOS and lstbox_OBJETOS. The first object also brings back the Instead pages
    ''' (MostrarControlesObjetos).
    ''' </summary>
    Private Sub CrearNuevoObjeto()

        Dim NombreNuevoObjeto As String = InputBox("Nombre del nuevo objeto:", "Crear nuevo objeto")

        If AñadirEntrada(lstbox_OBJETOS, NombreNuevoObjeto, "OBJETOS", "Nombre", "Ya existe un objeto con ese nombre. Inténtalo de nuevo con otro nombre.", "OBJETO DUPLICADO") Then
            MostrarControlesObjetos()
        End If

    End Sub

    ''' <summary>
    ''' The same for PSIS and lst_PSIS.
    ''' </summary>
    Private Sub CrearNuevoPSI()

        Dim NombreNuevoPSI As String = InputBox("Nombre del nuevo PSI:", "Crear nuevo PSI")

        If AñadirEntrada(lst_PSIS, NombreNuevoPSI, "PSIS", "NombrePSI", "Ya existe un PSI con ese nombre. Inténtalo de nuevo con otro nombre.", "PSI DUPLICADO") Then
            MostrarControlesPSIs()
        End If

    End Sub

    ''' <summary>
    ''' Adds a row with the given name to the table (its Yes/No columns start False), adds the name
    ''' to the list and selects it. Returns True when it is the list's first entry. An empty name
    ''' (InputBox gives one on Cancel too) adds nothing, and so does a name the list already holds:
    ''' rows are found by name, so a second one could never be loaded.
    ''' </summary>
    Private Function AñadirEntrada(ByVal Lista As ListBox, ByVal Nombre As String, ByVal Tabla As String, ByVal Columna As String, ByVal Duplicado As String, ByVal TituloDuplicado As String) As Boolean

        If Nombre = "" Then
            Return False
        End If

        If Lista.FindStringExact(Nombre) <> -1 Then
            MsgBox(Duplicado, , TituloDuplicado)
            Return False
        End If

        Dim txtConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()

        Dim command As New OleDb.OleDbCommand("INSERT INTO " & Tabla & " (" & Columna & ") VALUES (?)", StarConn)
        command.Parameters.AddWithValue("@Nombre", Nombre)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()

        StarConn.Close()

        Lista.SelectedIndex = Lista.Items.Add(Nombre)

        Return Lista.Items.Count = 1

    End Function

    '----------------------------------------------------- TEXTOS

    ''' <summary>
    ''' Returns the text ending in a full stop. An empty text gives ".", which a caller that wants
    ''' an empty box clears (rtxt_Banner_Text_LostFocus).
    ''' </summary>
    Private Function CombrobarPuntoFinal(ByVal Texto As String) As String
        If Microsoft.VisualBasic.Right(Texto, 1) <> "." Then
            Texto = Texto & "."
        End If
        Return Texto
    End Function

    '----------------------------------------------------- ORDENAR POR CREACIÓN

    Private Sub OrdenarLocalidadesPorCreacion()
        RellenarListaPorCreacion(lst_LOCALIDADES, SelectLocalidadesByOrder, "NombreLocalidad")
    End Sub

    Private Sub OrdenarObjetosPorCreacion()
        RellenarListaPorCreacion(lstbox_OBJETOS, SelectObjetosByOrder, "Nombre")
    End Sub

    Private Sub OrdenarPSIsPorCreacion()
        RellenarListaPorCreacion(lst_PSIS, SelectPSIsByOrder, "NombrePSI")
    End Sub

    ''' <summary>
    ''' Refills a list from its table in Id order, that is, in the order the entries were created,
    ''' and selects again the entry that was selected. The loaders find the row by name, so the new
    ''' order changes no saved row.
    ''' </summary>
    Private Sub RellenarListaPorCreacion(ByVal Lista As ListBox, ByVal Consulta As String, ByVal Columna As String)

        Dim Seleccionado As Object = Lista.SelectedItem

        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        Dim mySQL As New OleDb.OleDbCommand(Consulta, cnPracticas)
        Dim myReader As OleDb.OleDbDataReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)

        ' A sorted ListBox would put the names back in alphabetical order.
        Lista.Sorted = False
        Lista.Items.Clear()
        While myReader.Read
            Lista.Items.Add(myReader.Item(Columna).ToString)
        End While
        mySQL.Dispose()

        cnPracticas.Close()

        If Seleccionado IsNot Nothing Then
            Lista.SelectedItem = Seleccionado
        End If

    End Sub

    '----------------------------------------------------- LISTADOS

    ''' <summary>
    ''' Every room's text in one ListarProp window. As ListarTodosLosPSIs does, each room is selected
    ''' in turn so the tab shows it, and ListarPropiedadesLocalidad builds its text.
    ''' </summary>
    Private Sub ListarTodasLasLocalidades()

        Dim ListadoLocalidades As String = " [ **** LISTADO DE TODAS LAS LOCALIDADES **** ]" & vbLf & vbLf

        For Contador = 0 To lst_LOCALIDADES.Items.Count - 1
            lst_LOCALIDADES.SelectedIndex = Contador

            ' Emptied first, so a room that is refused adds nothing.
            Propiedades_de_la_localidad = ""
            ListarPropiedadesLocalidad(False)
            ListadoLocalidades &= Propiedades_de_la_localidad
        Next

        ListarProp.Rtxt_Propiedades_Objetos.Text = ListadoLocalidades
        ListarProp.ShowDialog()

    End Sub

    ''' <summary>
    ''' Every object's text in one ListarProp window, through ListarPropiedadesObjetos.
    ''' </summary>
    Private Sub ListarTodosLosObjetos()

        Dim ListadoObjetos As String = " [ **** LISTADO DE TODOS LOS OBJETOS **** ]" & vbLf & vbLf

        For Contador = 0 To lstbox_OBJETOS.Items.Count - 1
            lstbox_OBJETOS.SelectedIndex = Contador

            ' Main has a field of the same name, so Module1's is named in full.
            Module1.Propiedades_del_Objeto = ""
            ListarPropiedadesObjetos(False)
            ListadoObjetos &= Module1.Propiedades_del_Objeto
        Next

        ListarProp.Rtxt_Propiedades_Objetos.Text = ListadoObjetos
        ListarProp.ShowDialog()

    End Sub

    '----------------------------------------------------- VENTANAS QUE SE ABREN DESDE LAS PESTAÑAS

    ''' <summary>
    ''' The small button beside each exit box opens the room's Instead texts. Boton_Picado keeps
    ''' the part of the button's name after "btn_" (NW, N, ... SU, BA, EN, SA), so the form can put
    ''' the focus on that exit.
    ''' </summary>
    Private Sub btn_INSTEAD_LOCALIDAD_Click(sender As Object, e As EventArgs) Handles btn_NW.Click, btn_N.Click, btn_NE.Click, btn_W.Click, btn_E.Click, btn_SW.Click, btn_S.Click, btn_SE.Click, btn_SU.Click, btn_BA.Click, btn_EN.Click, btn_SA.Click
        Boton_Picado = Mid(CType(sender, Button).Name, 5)
        ' Shown modally, so closing it hides it and keeps the texts that the listing reads.
        InsteadLocalidades.ShowDialog()
    End Sub

    Private Sub btn_Sinónimos_Click(sender As Object, e As EventArgs) Handles btn_Sinónimos.Click
        Sinónimos.ShowDialog()
    End Sub

    Private Sub btn_LIBRERIAS_Click(sender As Object, e As EventArgs) Handles btn_LIBRERIAS.Click
        Librerias.ShowDialog()
    End Sub

    ''' <summary>
    ''' The "Dar formato" toolbar buttons and menu items of the rooms, objects and PSIs tabs.
    ''' </summary>
    Private Sub DarFormato_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click, DarFormatoToolStripMenuItem1.Click, ToolStripButton2.Click, DarFormatoToolStripMenuItem.Click, ToolStripButton4.Click, DarFormatoToolStripMenuItem2.Click
        DarFormatoTexto()
    End Sub

End Class
