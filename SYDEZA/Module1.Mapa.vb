Partial Module Module1

    ''' <summary>
    ''' Builds the map's text from the settings of the Mapa tab into Propiedades_del_Mapa and shows
    ''' it in the ListarProp dialog, as ListarPropiedadesIniciales does for the opening. Empty
    ''' settings write nothing.
    ''' </summary>
    Public Sub ListarPropiedadesDelMapa()
        ' Assigning rather than appending throws away whatever an earlier call built, so each call
        ' rebuilds the map text from scratch.
        Propiedades_del_Mapa = "    [ === MAPA === ]" & vbLf

        ' SECCIÓN GENERAL
        AñadirAlMapa("font", Main.lbl_FUENTE_MAPA.Text, True)
        ' Checkbox settings always give "on" or "off", never empty, so these lines are written on
        ' every call. The outline is on if either of the two boxes is ticked.
        AñadirAlMapa("map-outline", If(Main.CheckBox5.Checked Or Main.CheckBox2.Checked, "on", "off"), False)
        ' Numeric settings are copied unquoted and exactly as typed, with no check that they are
        ' numbers.
        AñadirAlMapa("minimum-map-width", Main.txt_ANCHURA_MINIMA_MAPA.Text, False)
        AñadirAlMapa("border-size", Main.TextBox8.Text, False)
        AñadirAlMapa("vertical-spacing", Main.TextBox12.Text, False)
        AñadirAlMapa("monochrome", If(Main.CheckBox3.Checked, "on", "off"), False)
        AñadirAlMapa("grid-size", Main.TextBox16.Text, False)

        ' SECCIÓN TÍTULO, SUBTÍTULOS Y ANOTACIONES
        AñadirAlMapa("title", Main.TextBox6.Text, True)
        AñadirAlMapa("title-size", Main.TextBox7.Text, False)
        AñadirAlMapa("title-font", Main.lbl_FUENTE_DEL_TÍTULO.Text, True)
        AñadirAlMapa("title-colour", Main.ComboBox13.Text, True)
        AñadirAlMapa("subtitle", Main.TextBox15.Text, True)
        AñadirAlMapa("subtitle-size", Main.TextBox14.Text, False)
        AñadirAlMapa("subtitle-font", Main.Label80.Text, True)
        AñadirAlMapa("subtitle-colour", Main.ComboBox15.Text, True)
        AñadirAlMapa("annotation-size", Main.TextBox13.Text, False)
        AñadirAlMapa("annotation-font", Main.Label77.Text, True)
        AñadirAlMapa("annotation-colour", Main.ComboBox14.Text, True)

        ' SECCIÓN RUTAS Y LOCALIDADES
        AñadirAlMapa("route-stiffness", Main.TextBox18.Text, False)
        AñadirAlMapa("route-colour", Main.ComboBox16.Text, True)
        AñadirAlMapa("room-size", Main.TextBox20.Text, False)
        AñadirAlMapa("room-colour", Main.ComboBox17.Text, True)
        AñadirAlMapa("room-offset", Main.TextBox19.Text, False)

        ' SECCIÓN LOCALIDAD INDIVIDUAL: sin nombre, vale para todas las localidades
        Dim deLocalidad As String = ""
        ' For example, with "cocina" in TextBox21 the key becomes "room-name-size of cocina", so
        ' every line below applies to that room only.
        If Main.TextBox21.Text <> "" Then deLocalidad = " of " & Main.TextBox21.Text
        AñadirAlMapa("room-name-size" & deLocalidad, Main.TextBox22.Text, False)
        AñadirAlMapa("room-name-font" & deLocalidad, Main.Label92.Text, True)
        AñadirAlMapa("room-name-colour" & deLocalidad, Main.ComboBox18.Text, True)
        AñadirAlMapa("room-name-length" & deLocalidad, Main.TextBox23.Text, False)
        AñadirAlMapa("room-name-offset" & deLocalidad, Main.TextBox24.Text, False)
        AñadirAlMapa("room-outline" & deLocalidad, If(Main.CheckBox4.Checked, "on", "off"), False)
        AñadirAlMapa("room-outline-colour" & deLocalidad, Main.ComboBox19.Text, True)
        AñadirAlMapa("room-outline-thickness" & deLocalidad, Main.TextBox25.Text, False)
        ' The match is exact and case-sensitive. Any other text, including an empty combo, writes
        ' no room-shape line at all.
        Select Case Main.ComboBox20.Text
            Case "Circulo"
                AñadirAlMapa("room-shape" & deLocalidad, "circle", True)
            Case "Cuadrado"
                AñadirAlMapa("room-shape" & deLocalidad, "square", True)
            Case "Rectángulo"
                AñadirAlMapa("room-shape" & deLocalidad, "rectangle", True)
        End Select

        ' The footer is added only after every setting line, so the block is always closed even
        ' when no setting produced a line.
        Propiedades_del_Mapa = Propiedades_del_Mapa & "    [ === Fin Mapa === ]" & vbLf

        ListarProp.Rtxt_Propiedades_Objetos.Text = Propiedades_del_Mapa
        ' ShowDialog is modal, so this Sub returns only after the preview is closed.
        ListarProp.ShowDialog()
    End Sub

    Private Sub AñadirAlMapa(opcion As String, valor As String, entreComillas As Boolean)
        ' An empty value returns before anything is appended, so the map gets no line for that
        ' option.
        If valor = "" Then Return
        ' For example, option "title" with value Mi Juego gives: Index map with title set to "Mi
        ' Juego". Quotes inside the value are not escaped.
        If entreComillas Then valor = """" & valor & """"
        Propiedades_del_Mapa = Propiedades_del_Mapa & "Index map with " & opcion & " set to " & valor & "." & vbLf
    End Sub

End Module
