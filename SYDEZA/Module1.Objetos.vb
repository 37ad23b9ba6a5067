' Turns the object editor's fields on the Main form into English-like declarative statements and
' collects them, one fact per line, in the shared string Propiedades_del_Objeto. Control runs top
' to bottom through independent checks. Each filled text box or ticked check box appends its own
' sentence, so the output order follows the code order, not the order in which fields were filled
' in. The object name is read from Main.txt_Nombre_Objeto at every step and must be non-empty, or
' the routine stops before writing anything. When MostrarListado is True the finished text is
' copied into the ListarProp form and shown modally; otherwise the caller reads
' Propiedades_del_Objeto itself.
Partial Module Module1

    ''' <summary>
    ''' Builds the text for the one object currently in the editor. Every line ends with Chr(10)
    ''' alone, a bare line feed rather than CR LF. MostrarListado only decides whether the result is
    ''' displayed; the text is built the same way either way.
    ''' </summary>
    Public Sub ListarPropiedadesObjetos(Optional ByVal MostrarListado As Boolean = True)

        ' Guards the whole first block. An empty name jumps to the Else at its end, which shows an
        ' error and exits, leaving Propiedades_del_Objeto with whatever it held before the call.
        If Not Main.txt_Nombre_Objeto.Text = "" Then
            ' Assignment rather than append: each call starts a fresh text with the upper-cased
            ' banner, so a caller collecting several objects must copy the value out before the
            ' next call. Example: name "llave" gives "  [ ==== OBJETO: LLAVE ====]".
            Propiedades_del_Objeto = "  [ ==== OBJETO: " & UCase(Main.txt_Nombre_Objeto.Text) & " ====]" & Chr(10)
            'declaracion plural o singular
            Dim articulo_ingles As String = "", ARTICULO_castellano As String
            ARTICULO_castellano = Main.cbo_ARTICULO.Text


            ' Maps the Spanish article to an English prefix used only in the location sentence.
            ' Any value not listed, including an empty combo, gives an empty prefix, which also
            ' suppresses the indefinite-article line further down.
            Select Case ARTICULO_castellano
                Case "el", "la"
                    articulo_ingles = "The "
                Case "un", "una"
                    articulo_ingles = "A "
                Case "unos", "unas", "algunos", "algunas"
                    articulo_ingles = "Some "
                Case Else
                    articulo_ingles = ""
            End Select

            ' The location sentences are mutually exclusive and the carried check box wins; when
            ' it is ticked, the location combo is ignored. Example: article "una", name "lámpara",
            ' carried ticked gives "A lámpara is carried by the player."
            If Main.chk_Objeto_Llevada_Al_Inicio.Checked = True Then
                Propiedades_del_Objeto = Propiedades_del_Objeto & articulo_ingles & Main.txt_Nombre_Objeto.Text & " is carried by the player." & Chr(10)

            ElseIf Main.cbo_LOCALIZACION_OBJETO.Text = "aquí" Or Main.cbo_LOCALIZACION_OBJETO.Text = "AQUÍ" Then
                ' Only the two exact spellings "aquí" and "AQUÍ" reach this branch. A mixed-case
                ' "Aquí" is taken as a place name by the next branch and becomes "is in Aquí."
                Propiedades_del_Objeto = Propiedades_del_Objeto & articulo_ingles & Main.txt_Nombre_Objeto.Text & " is here." & Chr(10)

            ElseIf Not Main.cbo_LOCALIZACION_OBJETO.Text = "" Then
                ' Three spellings of the off-stage value write no location sentence at all, the
                ' same outcome as an empty combo but without the warning. Any other spelling falls
                ' through to the "is in" sentence.
                If Main.cbo_LOCALIZACION_OBJETO.Text = "fuera de escena" Or Main.cbo_LOCALIZACION_OBJETO.Text = "FUERA DE ESCENA" Or Main.cbo_LOCALIZACION_OBJETO.Text = "Fuera de escena" Then
                Else
                    ' Any other non-empty value is used verbatim as the place name. Example:
                    ' article "el", name "cofre", location "Cocina" gives "The cofre is in
                    ' Cocina."
                    Propiedades_del_Objeto = Propiedades_del_Objeto & articulo_ingles & Main.txt_Nombre_Objeto.Text & " is in " & Main.cbo_LOCALIZACION_OBJETO.Text & "." & Chr(10)
                End If

            Else
                ' An empty location only warns. The routine carries on and emits the remaining
                ' properties without a location sentence.
                MsgBox("El objeto está fuera de escena implicitamente. Considera ponerlo explicitamente para no volver a ver este mensaje", MsgBoxStyle.OkOnly, "OBJETO FUERA DE ESCENA")
            End If

            'grafico
            If Not Main.lbl_RUTA_DEL_GRAFICO_OBJETOS.Text = "" Then
                ' Declares the figure inside the named block. The matching display rule is added
                ' later under the same non-empty path test, so both appear or neither does. The
                ' path goes between quotes unchanged.
                Propiedades_del_Objeto = Propiedades_del_Objeto & "Figure of " & Main.txt_Nombre_Objeto.Text & " is the file """ & Main.lbl_RUTA_DEL_GRAFICO_OBJETOS.Text & """." & Chr(10)
            End If

            ' Keyed on the English mapping, not on the Spanish text, so only the listed articles
            ' are written out. For example, "unas" produces this line with "unas", while an
            ' unlisted "los" produces nothing.
            If Not articulo_ingles = "" Then
                Propiedades_del_Objeto = Propiedades_del_Objeto & "The indefinite article of " & Main.txt_Nombre_Objeto.Text & " is """ & ARTICULO_castellano & """." & Chr(10)
            End If

            'genero
            If Main.chk_Objeto_Femenino.Checked = True Then
                ' Only the female case is stated; leaving the box unticked writes no gender line.
                Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is female." & Chr(10)
            Else
            End If

            'examinado
            Propiedades_del_Objeto = Propiedades_del_Objeto & "A thing can be examined or unexamined." & Chr(10)

        Else
            ' Shown instead of any output. The following Exit Sub also skips the dialog, so
            ' nothing is displayed even when MostrarListado is True.
            MsgBox("No has especificado ningún nombre para el objeto", MsgBoxStyle.OkOnly, "ERROR: Sin nombre de objeto")
            ' Needed because every later step sits outside the If. Without it, those steps would
            ' append to the previous object's text using an empty name.
            Exit Sub
        End If
        'añadir mas propiedades objetos
        If Not Main.txt_Nombre_Impreso_Objeto.Text = "" Then
            ' Printed name and initial appearance are optional and independent of each other; each
            ' is written only when its box has text.
            Propiedades_del_Objeto = Propiedades_del_Objeto & "The printed name is """ & Main.txt_Nombre_Impreso_Objeto.Text & """." & Chr(10)
        Else
        End If
        If Not Main.txt_Objeto_Apariencia_Inicial.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "The initial appearance is """ & Main.txt_Objeto_Apariencia_Inicial.Text & """." & Chr(10)
        Else
        End If

        'GRAFICO DEL OBJETO
        If Not Main.lbl_RUTA_DEL_GRAFICO_OBJETOS.Text = "" Then
            ' Examining for the first time shows the figure. This rule and the figure declaration
            ' share the same path test.
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Carry out examining " & Main.txt_Nombre_Objeto.Text & " for the first time:" & Chr(10)
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Display the figure of " & Main.txt_Nombre_Objeto.Text & "." & Chr(10)
        End If

        ' Written for every object whatever its fields. On the second examination the object
        ' becomes examined, which is what switches the [if unexamined] description below. It
        ' relies on the examined/unexamined property declared in the named block, which is
        ' repeated for each object.
        Propiedades_del_Objeto = Propiedades_del_Objeto & "Carry out examining " & Main.txt_Nombre_Objeto.Text & " for the second time: now " & Main.txt_Nombre_Objeto.Text & " is examined." & Chr(10)

        If Not Main.txt_Objeto_Descripción_Inicial.Text = "" Then
            ' Written only when the first-look text is filled. The after-examined text is inserted
            ' even when empty, putting the closing quote right after "[else]". Example: "Una caja
            ' cerrada." and "Ya la has visto." give The description is "[if unexamined]Una caja
            ' cerrada.[else]Ya la has visto."."
            Propiedades_del_Objeto = Propiedades_del_Objeto & "The description is ""[if unexamined]" & Main.txt_Objeto_Descripción_Inicial.Text & "[else]" & Main.txt_Objeto_Apariencia_Una_Vez_Examinado.Text & """." & Chr(10)
        Else
        End If

        'llave
        If (Main.chk_Objeto_Llave.Checked = True) Then
            ' The warning does not stop the statement. With no door chosen, the next line still
            ' writes, for example, "llave unlocks ." with nothing before the period.
            If (Main.cbo_PUERTA_CON_LLAVE.Text = "") Then MsgBox("No olvides poner cual es la puerta que abre.", MsgBoxStyle.OkOnly, "Nombre de puerta sin especificar...")
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " unlocks " & Main.cbo_PUERTA_CON_LLAVE.Text & "." & Chr(10)
        Else
        End If

        'contenedor
        If (Main.chk_Objeto_Contenedor.Checked = True) Then
            ' From here on, each ticked box adds one fixed sentence on its own. No box is checked
            ' against another, so "locked" can be written without "openable" or "closed".
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is a container." & Chr(10)
        Else
        End If

        'aperturable
        If (Main.chk_Objeto_Aperturable.Checked = True) Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is openable." & Chr(10)
        Else
        End If

        'cerrado
        If (Main.chk_Objeto_Cerrado.Checked = True) Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is closed." & Chr(10)
        Else
        End If

        'cerradoconllave
        If (Main.chk_Objeto_Cerrado_Con_llave.Checked = True) Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is locked." & Chr(10)
        Else
        End If

        'capacidadcarga
        If (Main.chk_Objeto_Capacidad_De_Carga.Checked = True And Not Main.txt_Objeto_Capacidad_De_Carga.Text = "") Then
            ' Needs both the box ticked and text present. The text goes in unvalidated, so "10"
            ' gives "Carrying capacity is 10." This sentence does not include the object name.
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Carrying capacity is " & Main.txt_Objeto_Capacidad_De_Carga.Text & "." & Chr(10)
        Else
        End If

        'comestible
        If (Main.chk_Objeto_Comestible.Checked = True) Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is edible." & Chr(10)
        Else
        End If

        'entrable
        If (Main.chk_Objeto_Entrable.Checked = True) Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is enterable." & Chr(10)
        Else
        End If

        'llevablepuesto
        If (Main.chk_Objeto_Llevable_Puesto.Checked = True) Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is wearable." & Chr(10)
        Else
        End If

        'escenario
        If (Main.chk_Objeto_Escenario.Checked = True) Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is scenery." & Chr(10)
        Else
        End If

        'empujable
        If (Main.chk_Objeto_Empujable.Checked = True) Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is pushable between rooms." & Chr(10)
        Else
        End If

        'fijo_en_el_sitio
        If (Main.chk_Objeto_Fijo_En_El_Sitio.Checked = True) Then
            ' Fixed in place and portable are separate boxes, so both sentences can be written for
            ' the same object.
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is fixed in place." & Chr(10)
        Else
        End If

        'portable
        If (Main.chk_Objeto_Portable.Checked = True) Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is portable." & Chr(10)
        Else
        End If

        'cogido
        If (Main.chk_Objeto_Cogido.Checked = True) Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is handled." & Chr(10)
        Else
        End If

        'transparente
        If (Main.chk_Objeto_Transparente.Checked = True) Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is transparent." & Chr(10)
        Else
        End If

        'luminoso
        If (Main.chk_Objeto_Luminoso.Checked = True) Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is lit." & Chr(10)
        Else
        End If

        'interruptorON
        If (Main.chk_Objeto_Interruptor_ON.Checked = True) Then
            ' The two switch boxes are tested separately. Ticking both writes the device line
            ' twice, followed by both "switched on" and "switched off".
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is a device." & Chr(10)
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is switched on." & Chr(10)
        Else
        End If

        'interruptorOFF
        If (Main.chk_Objeto_Interruptor_OFF.Checked = True) Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is a device." & Chr(10)
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is switched off." & Chr(10)
        Else
        End If

        'ubicuo
        If (Main.chk_Objeto_Ubicuo.Checked = True) Then
            ' Backdrop and everywhere do not depend on the location sentence written earlier; both
            ' can appear alongside it.
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is a backdrop." & Chr(10)
        Else
        End If

        'enTODASLASESCENAS
        If (Main.chk_Objeto_En_Todas_Partes.Checked = True) Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & Main.txt_Nombre_Objeto.Text & " is everywhere." & Chr(10)
        Else
        End If

        'instead taking
        If Not Main.txt_Objeto_Instead_Taking.Text = "" Then
            ' Each custom response below is written only when its text box has text, and the text
            ' goes between double quotes exactly as typed. Example: name "pan" and taking text
            ' "Está pegado." give Instead of taking pan, say "Está pegado."."
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of taking " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Taking.Text & """." & Chr(10)
        Else
        End If

        'instead droping
        If Not Main.txt_Objeto_Instead_Droping.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of dropping " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Droping.Text & """." & Chr(10)
        Else
        End If

        'instead eating
        If Not Main.txt_Objeto_Instead_Eating.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of eating " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Eating.Text & """." & Chr(10)
        Else
        End If
        'instead drinking
        If Not Main.txt_Objeto_Instead_Drinking.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of drinking " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Drinking.Text & """." & Chr(10)
        Else
        End If

        'instead looking_under
        If Not Main.txt_Objeto_Instead_Looking_Under.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of looking under " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Looking_Under.Text & """." & Chr(10)
        Else
        End If

        'instead searching
        If Not Main.txt_Objeto_Instead_Searching.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of searching " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Searching.Text & """." & Chr(10)
        Else
        End If

        'instead switching_on
        If Not Main.txt_Objeto_Instead_Switching_On.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of switching on " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Switching_On.Text & """." & Chr(10)
        Else
        End If

        'instead switching_off
        If Not Main.txt_Objeto_Instead_Switching_Off.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of switching off " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Switching_Off.Text & """." & Chr(10)
        Else
        End If

        'instead opening
        If Not Main.txt_Objeto_Instead_Opening.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of opening " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Opening.Text & """." & Chr(10)
        Else
        End If

        'instead closing
        If Not Main.txt_Objeto_Instead_Closing.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of closing " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Closing.Text & """." & Chr(10)
        Else
        End If

        'instead wearing
        If Not Main.txt_Objeto_Instead_Wearing.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of wearing " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Wearing.Text & """." & Chr(10)
        Else
        End If

        'instead taking_off
        If Not Main.txt_Objeto_Instead_Taking_Off.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of taking off " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Taking_Off.Text & """." & Chr(10)
        Else
        End If

        'instead attacking
        If Not Main.txt_Objeto_Instead_Attacking.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of attacking " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Attacking.Text & """." & Chr(10)
        Else
        End If

        'instead kissing
        If Not Main.txt_Objeto_Instead_Kissing.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of kissing " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Kissing.Text & """." & Chr(10)
        Else
        End If

        'instead touching
        If Not Main.txt_Objeto_Instead_Touching.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of touching " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Touching.Text & """." & Chr(10)
        Else
        End If

        'instead waving
        If Not Main.txt_Objeto_Instead_Waving.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of waving " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Waving.Text & """." & Chr(10)
        Else
        End If

        'instead pulling
        If Not Main.txt_Objeto_Instead_Pulling.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of pulling " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Pulling.Text & """." & Chr(10)
        Else
        End If

        'instead pushing
        If Not Main.txt_Objeto_Instead_Pushing.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of pushing " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Pushing.Text & """." & Chr(10)
        Else
        End If

        'instead turning
        If Not Main.txt_Objeto_Instead_Turning.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of turning " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Turning.Text & """." & Chr(10)
        Else
        End If

        'instead squeezing
        If Not Main.txt_Objeto_Instead_Squeezing.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of squeezing " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Squeezing.Text & """." & Chr(10)
        Else
        End If

        'instead burning
        If Not Main.txt_Objeto_Instead_Burning.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of burning " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Burning.Text & """." & Chr(10)
        Else
        End If

        'instead smelling
        If Not Main.txt_Objeto_Instead_Smelling.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of smelling " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Smelling.Text & """." & Chr(10)
        Else
        End If

        'instead tasting
        If Not Main.txt_Objeto_Instead_Tasting.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of tasting " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Tasting.Text & """." & Chr(10)
        Else
        End If

        'instead buying
        If Not Main.txt_Objeto_Instead_Buying.Text = "" Then
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of buying " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Buying.Text & """." & Chr(10)
        Else
        End If

        'instead listening
        If Not Main.txt_Objeto_Instead_Listening.Text = "" Then
            ' Listening puts "to" before the object name, unlike the other actions.
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of listening to " & Main.txt_Nombre_Objeto.Text & ", say " & """" & Main.txt_Objeto_Instead_Listening.Text & """." & Chr(10)
        Else
        End If

        '2objetos implicados
        'instead removing_from
        If Not Main.txt_Objeto_Instead_Removing_From.Text = "" And Not Main.txt_Nombre_ObjetoII.Text = "" Then
            ' Requires the second object's name as well as the response text. If either box is
            ' empty, the line is skipped without any message.
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Instead of removing " & Main.txt_Nombre_Objeto.Text & " from " & Main.txt_Nombre_ObjetoII.Text & ", say " & """" & Main.txt_Objeto_Instead_Removing_From.Text & """." & Chr(10)
        End If

        'sinonimos OBJETO!
        For i As Integer = 0 To Sinónimos.lsb_SINONIMOS_Objetos.Items.Count - 1
            ' Runs once per entry in the synonyms list on the Sinónimos form, and not at all when
            ' the list is empty. Each entry is turned into text by concatenation. Example: entries
            ' "cofre" and "baúl" for name "caja" give two lines, the first being Understand
            ' "cofre" as caja.
            Propiedades_del_Objeto = Propiedades_del_Objeto & "Understand " & """" & Sinónimos.lsb_SINONIMOS_Objetos.Items(i) & """" & " as " & Main.txt_Nombre_Objeto.Text & "." & Chr(10)
        Next

        'final del objeto!!!
        Propiedades_del_Objeto = Propiedades_del_Objeto & "  [ ==== Fin Descripcion de " & UCase(Main.txt_Nombre_Objeto.Text) & " ====]" & Chr(10) & Chr(10)

        ' ListarTodosLosObjetos passes False: it gathers every object's text and shows it once.
        If MostrarListado Then
            ' Replaces the dialog text box content with this one object's text. That text ends
            ' with the closing banner and two line feeds, which leave a blank line after it.
            ListarProp.Rtxt_Propiedades_Objetos.Text = Propiedades_del_Objeto
            ' ShowDialog is modal, so this call returns only after the user closes the listing
            ' window.
            ListarProp.ShowDialog()
        End If
    End Sub

End Module
