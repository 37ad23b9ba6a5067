' Builds the opening block of an Inform 7 source text from the controls of the Main and Librerias
' forms and shows it in ListarProp. ListarPropiedadesIniciales checks that a title and author are
' present. It then appends each section in a fixed order to the shared field
' Propiedades_Iniciales: title line, extensions, use options, bibliographic data, banner, start-up
' graphics, status lines and player description. It finally copies the result into ListarProp's
' rich text box and opens that form as a modal dialog.
Imports System.IO
Partial Module Module1

    ' Aquí se almacenarán todas las propiedades de todo el proyecto
    Public Propiedades_del_Objeto As String
    ''' <summary>
    ''' Accumulator for the generated text. ListarPropiedadesIniciales rebuilds it from scratch on
    ''' each successful call, because the title line is assigned rather than appended.
    ''' </summary>
    Public Propiedades_Iniciales As String
    Public Propiedades_Psis As String
    Public Propiedades_del_Mapa As String

    ''' <summary>
    ''' The order of the appends below is the order of the emitted source text. The result ends with
    ''' the "PART 2 - LOCALIDADES" heading and no trailing line break.
    ''' </summary>
    Public Sub ListarPropiedadesIniciales()
        ' Antes de empezar, debemos comprobar si se ha añadido el Nombre y Autor a la aventura
        If Main.txt_Título_De_La_Aventura.Text = "" Or Main.txt_Autor_De_La_Aventura.Text = "" Then
            MsgBox("No se ha especificado nombre o autor de la aventura. Por favor, rellena los dos campos", MsgBoxStyle.OkOnly, "NOMBRE Y AUTOR AVENTURA OBLIGATORIOS")
            Return
        End If

        ' SECCIÓN TÍTULO Y AUTOR
        Propiedades_Iniciales = """" & Main.txt_Título_De_La_Aventura.Text & """ by " & Main.txt_Autor_De_La_Aventura.Text & "." & vbLf & vbLf

        ' SECCIÓN INTRODUCCIÓN
        Propiedades_Iniciales = Propiedades_Iniciales & "PART 1 - INTRODUCCIÓN" & vbLf & vbLf
        Propiedades_Iniciales = Propiedades_Iniciales & "SECTION 1 - EXTENSIONES" & vbLf & vbLf

        ' Seccion librerías
        Propiedades_Iniciales = Propiedades_Iniciales & "    [ === LIBRERÍAS === ]" & vbLf
        ' Only checked entries are visited. With none checked, the section holds just its opening
        ' and closing markers.
        For i = 0 To Librerias.CheckedListBox_LIBRERIAS.CheckedItems.Count - 1
            ' Every checked entry of the list is written, one per line, each ending in a period so
            ' it reads as an Inform sentence.
            Propiedades_Iniciales = Propiedades_Iniciales & Librerias.CheckedListBox_LIBRERIAS.CheckedItems(i) & "." & Chr(10)
        Next
        Propiedades_Iniciales = Propiedades_Iniciales & "    [ === Fin Librerías === ]" & vbLf & vbLf & vbLf

        ' SECCIÓN OPCIONES
        Propiedades_Iniciales = Propiedades_Iniciales & "SECTION 2 - OPCIONES" & vbLf & vbLf
        ' Each option line is written independently, so this block can hold zero to four
        ' sentences.
        Propiedades_Iniciales = Propiedades_Iniciales & "    [ === OPCIONES === ]" & vbLf
        ' If neither room-description radio button is checked, no room description sentence is
        ' emitted at all.
        If Main.rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA.Checked Then Propiedades_Iniciales = Propiedades_Iniciales & "Use abbreviated room descriptions." & vbLf
        If Main.rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.Checked Then Propiedades_Iniciales = Propiedades_Iniciales & "Use full-length room descriptions." & vbLf
        ' The test is inverted: "Use no scoring." is written when the score checkbox is cleared,
        ' and nothing is written when it is ticked.
        If (Not Main.chk_MARCADOR_DE_PUNTOS.Checked) Then Propiedades_Iniciales = Propiedades_Iniciales & "Use no scoring." & vbLf
        If Main.chk_PREVENCION_DE_DESHACER.Checked Then Propiedades_Iniciales = Propiedades_Iniciales & "Use undo prevention." & vbLf
        Propiedades_Iniciales = Propiedades_Iniciales & "    [ === Fin Opciones === ]" & vbLf & vbLf & vbLf

        ' SECCIÓN REFERENCIA BIBLIOGRAFICA
        Propiedades_Iniciales = Propiedades_Iniciales & "SECTION 3 - REFERENCIA BIBLIOGRÁFICA" & vbLf & vbLf
        Propiedades_Iniciales = Propiedades_Iniciales & "    [ === REF. BIBLIOGRÁFICA === ]" & vbLf

        ' Trama de la historia
        If Main.txt_Trama_de_la_historia.Text <> "" Then
            Propiedades_Iniciales = Propiedades_Iniciales & "The story headline is " & """" & Main.txt_Trama_de_la_historia.Text & """" & "." & vbLf
        Else
        End If

        ' Género de la historia
        If Main.cbo_Genero.Text <> "" Then
            Propiedades_Iniciales = Propiedades_Iniciales & "The story genre is " & """" & Main.cbo_Genero.Text & """" & "." & vbLf
        Else
        End If

        ' Número de entrega
        If Main.txt_Version.Text <> "" Then
            ' Unlike the headline, genre and description, the release number is written without
            ' quotes. Typing 3 yields "The release number is 3.".
            Propiedades_Iniciales = Propiedades_Iniciales & "The release number is " & (Main.txt_Version.Text) & "." & vbLf
        Else
        End If

        ' Descripción de la historia
        If Main.txt_Descripción_De_La_Historia.Text <> "" Then
            Propiedades_Iniciales = Propiedades_Iniciales & "The story description is " & """" & Main.txt_Descripción_De_La_Historia.Text & """" & "." & vbLf
        Else
        End If

        ' Año de creación de la historia
        If Main.txt_Año_Creación.Text <> "" Then
            ' The creation year is also unquoted and written exactly as typed, so any text in the
            ' box ends up in the sentence.
            Propiedades_Iniciales = Propiedades_Iniciales & "The story creation year is " & Main.txt_Año_Creación.Text & "." & vbLf
        Else
        End If

        Propiedades_Iniciales = Propiedades_Iniciales & "    [ === Fin Réf. Bibliográfica === ]" & vbLf & vbLf

        ' SECCIÓN VARIOS
        Propiedades_Iniciales = Propiedades_Iniciales & "SECTION 4 - VARIOS" & vbLf & vbLf
        ' Para imprimir el banner text
        If Main.chk_Banner_text.Checked = True Then
            Propiedades_Iniciales = Propiedades_Iniciales & "[Regla para imprimir el Banner Text]" & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & "Rule for printing the banner text: say " & """" & Main.rtxt_Banner_Text.Text & """" & "." & vbLf & vbLf
        End If

        ' SECCIÓN GRÁFICOS DE INICIO DE LA VIRTUAL MACHINE
        Propiedades_Iniciales = Propiedades_Iniciales & "[Regla para iniciar los gráficos en la máquina virtual]" & vbLf
        ' Comenzamos con las reglas de definición del gráfico
        Propiedades_Iniciales = Propiedades_Iniciales & "Rule for starting the virtual machine:" & vbLf
        Propiedades_Iniciales = Propiedades_Iniciales & "now the current graphics drawing rule is the standard placement rule." & vbLf
        ' Insertamos la imágen de inicio del juego
        If Main.lbl_RUTA_DEL_GRAFICO_INICIO.Text <> "" Then
            ' The figure name is built from the adventure title. Title Cueva with path inicio.png
            ' gives: Figure of Cueva is the file "inicio.png". The play-begins rule below refers
            ' to the same name, so both lines must use the same title text.
            Propiedades_Iniciales = Propiedades_Iniciales & "Figure of " & Main.txt_Título_De_La_Aventura.Text & " is the file """ & Main.lbl_RUTA_DEL_GRAFICO_INICIO.Text & """." & vbLf & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & "When play begins: " & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & "change currently shown picture to the figure of " & Main.txt_Título_De_La_Aventura.Text & ";" & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & "follow the current graphics drawing rule." & vbLf & vbLf
        End If

        ' Aquí comienza la sección del panel de estado y otras propiedades
        Dim Left1 As String = ""
        Dim Left2 As String = ""
        Dim Left3 As String = ""

        ' For example, "Contador Turnos" becomes "[turn count]", and "Hora del día (spa)" becomes
        ' "Hora: [time of day in spanish]".
        Select Case Main.cbo_Status_Line_Left_1.Text
            Case "Localidad Actual"
                Left1 = "[the player's surroundings]"
            Case "Contador Turnos"
                Left1 = "[turn count]"
            Case "Puntuación"
                Left1 = "[score]"
            Case "Hora del día (eng)"
                Left1 = "Hora: [time of day]"
            Case "Hora del día (spa)"
                Left1 = "Hora: [time of day in spanish]"
        End Select

        Select Case Main.cbo_Status_Line_Left_2.Text
            Case "Localidad Actual"
                Left2 = "[the player's surroundings]"
            Case "Contador Turnos"
                Left2 = "[turn count]"
            Case "Puntuación"
                Left2 = "[score]"
            Case "Hora del día (eng)"
                Left2 = "Hora: [time of day]"
            Case "Hora del día (spa)"
                Left2 = "Hora: [time of day in spanish]"
        End Select

        Select Case Main.cbo_Status_Line_Left_3.Text
            Case "Localidad Actual"
                Left3 = "[the player's surroundings]"
            Case "Contador Turnos"
                Left3 = "[turn count]"
            Case "Puntuación"
                Left3 = "[score]"
            Case "Hora del día (eng)"
                Left3 = "Hora: [time of day]"
            Case "Hora del día (spa)"
                Left3 = "Hora: [time of day in spanish]"
        End Select

        Dim rigth1 As String = ""
        Dim rigth2 As String = ""
        Dim rigth3 As String = ""

        Select Case Main.cbo_Status_Line_Right_1.Text
            Case "Localidad Actual"
                rigth1 = "[the player's surroundings]"
            Case "Contador Turnos"
                rigth1 = "[turn count]"
            Case "Puntuación"
                rigth1 = "[score]"
            Case "Hora del día (eng)"
                rigth1 = "Hora: [time of day]"
            Case "Hora del día (spa)"
                rigth1 = "Hora: [time of day in spanish]"
        End Select

        Select Case Main.cbo_Status_Line_Right_2.Text
            Case "Localidad Actual"
                rigth2 = "[the player's surroundings]"
            Case "Contador Turnos"
                rigth2 = "[turn count]"
            Case "Puntuación"
                rigth2 = "[score]"
            Case "Hora del día (eng)"
                rigth2 = "Hora: [time of day]"
            Case "Hora del día (spa)"
                rigth2 = "Hora: [time of day in spanish]"
        End Select

        Select Case Main.cbo_Status_Line_Right_3.Text
            Case "Localidad Actual"
                rigth3 = "[the player's surroundings]"
            Case "Contador Turnos"
                rigth3 = "[turn count]"
            Case "Puntuación"
                rigth3 = "[score]"
            Case "Hora del día (eng)"
                rigth3 = "Hora: [time of day]"
            Case "Hora del día (spa)"
                rigth3 = "Hora: [time of day in spanish]"
        End Select
        ' The three left-hand tests are mutually exclusive: all three slots filled, the first two
        ' only, or the first with the second empty. Left1 = "Localidad Actual", Left2 =
        ' "Puntuación" and Left3 empty give "[the player's surroundings] / [score]". An empty
        ' Left1 emits nothing whatever the other slots hold, and with Left2 empty a filled Left3
        ' is dropped.
        If Left1 <> "" And Left2 <> "" And Left3 <> "" Then
            Propiedades_Iniciales = Propiedades_Iniciales & "When play begins:" & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & "now the left hand status line is " & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & """" & Left1 & " / " & Left2 & " / " & Left3 & """" & "." & vbLf & vbLf
        End If
        If Left1 <> "" And Left2 <> "" And Left3 = "" Then
            Propiedades_Iniciales = Propiedades_Iniciales & "When play begins:" & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & "now the left hand status line is " & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & """" & Left1 & " / " & Left2 & """" & "." & vbLf & vbLf
        End If
        If Left1 <> "" And Left2 = "" Then
            Propiedades_Iniciales = Propiedades_Iniciales & "When play begins:" & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & "now the left hand status line is " & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & """" & Left1 & """" & "." & vbLf & vbLf
        End If


        ' The right-hand status line follows the same three cases as the left. Each case writes
        ' its own "When play begins:" header, so a left and a right line produce two separate
        ' rules.
        If rigth1 <> "" And rigth2 <> "" And rigth3 <> "" Then
            Propiedades_Iniciales = Propiedades_Iniciales & "When play begins:" & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & "now the right hand status line is " & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & """" & rigth1 & " / " & rigth2 & " / " & rigth3 & """" & "." & vbLf & vbLf
        End If
        If rigth1 <> "" And rigth2 <> "" And rigth3 = "" Then
            Propiedades_Iniciales = Propiedades_Iniciales & "When play begins:" & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & "now the right hand status line is " & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & """" & rigth1 & " / " & rigth2 & """" & "." & vbLf & vbLf
        End If
        If rigth1 <> "" And rigth2 = "" Then
            Propiedades_Iniciales = Propiedades_Iniciales & "When play begins:" & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & "now the right hand status line is " & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & """" & rigth1 & """" & "." & vbLf & vbLf
        End If

        ' DESCRIPCIÓN DEL JUGADOR
        If Main.rtxt_DESCRIPCIÓN_DEL_JUGADOR.Text <> "" Then
            ' The player description is emitted only when the rich text box is non-empty, as a
            ' further separate play-begins rule.
            Propiedades_Iniciales = Propiedades_Iniciales & "When play begins: " & vbLf
            Propiedades_Iniciales = Propiedades_Iniciales & "now the description of the player is """ & Main.rtxt_DESCRIPCIÓN_DEL_JUGADOR.Text & """" & "." & vbLf & vbLf
        End If

        ' COMIENZO DEL JUEGO
        Propiedades_Iniciales = Propiedades_Iniciales & "PART 2 - LOCALIDADES"

        ' Escribimos todas las propieades de la caja de texto
        ListarProp.Rtxt_Propiedades_Objetos.Text = Propiedades_Iniciales
        ' ShowDialog blocks this method until the ListarProp form is closed.
        ListarProp.ShowDialog()


    End Sub

End Module
