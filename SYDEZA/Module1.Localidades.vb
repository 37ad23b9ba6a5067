' Turns the room being edited into a block of plain-English rule text for a story source.
' ListarPropiedadesLocalidad reads the name, door and darkness check boxes, printed name, picture
' path, descriptions and exit combo boxes on Main, plus the per-direction override texts on
' InsteadLocalidades. It adds one sentence for each filled-in value and frames the result with
' header and footer marker lines. The text goes into the shared module field
' Propiedades_de_la_localidad, so a caller can either show it at once in the ListarProp dialog or
' collect it from the field after the call.
Partial Module Module1

    Public Propiedades_de_la_localidad As String
    ''' <summary>
    ''' MostrarListado only decides whether the finished text is shown; the field is filled either
    ''' way.
    ''' </summary>
    Public Sub ListarPropiedadesLocalidad(Optional ByVal MostrarListado As Boolean = True)

        ' An empty name stops the whole build, because most of the generated sentences use the
        ' name as their subject.
        If Main.txt_LOCALIDAD_NOMBRE.Text <> "" Then
            Propiedades_de_la_localidad = "  [ ==== LOCALIDAD: " & UCase(Main.txt_LOCALIDAD_NOMBRE.Text) & " ====]" & vbLf

            ' Door and room are exclusive here: when the door box is ticked the darkness box is
            ' ignored, and a door never gets the "is a room" line.
            If Main.chk_PUERTA.Checked = True Then
                Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is a door." & vbLf
                ' An unopenable door gets no open/closed or lock sentences, because those are only
                ' written in the Else branch.
                If Main.chk_PUERTA_NO_APERTURABLE.Checked = True Then
                    Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is unopenable." & vbLf
                Else
                    Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is openable." & vbLf
                    If Main.chk_PUERTA_ABIERTA.Checked = True Then
                        Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is open." & vbLf
                    Else
                        Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is closed." & vbLf
                    End If
                    ' The two lock lines are tested separately, so "is locked" is appended
                    ' whenever its box is ticked, whatever the lockable box says.
                    If Main.chk_PUERTA_CON_CERROJO.Checked = True Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is lockable." & vbLf
                    If Main.chk_PUERTA_PUESTO_EL_CERROJO.Checked = True Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is locked." & vbLf
                End If
            Else
                If Main.chk_OSCURA.Checked = True Then
                    Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is a dark room." & vbLf
                Else
                    Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is a room." & vbLf
                End If
            End If

            ' Double quotes in user text become single quotes because the value is itself wrapped
            ' in double quotes. For example, a printed name of Old "Inn" is written as: The
            ' printed name is "Old 'Inn'".
            If Main.txt_LOCALIDADES_NOMBRE_IMPRESO.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & "The printed name is """ & Replace(Main.txt_LOCALIDADES_NOMBRE_IMPRESO.Text, """", "'") & """." & vbLf

            ' The label holds the picture path. Two sentences are needed: the first declares a
            ' figure named after the room from that file, and the second makes that figure the
            ' room's illustration.
            If Main.lbl_RUTA_DEL_GRAFICO_LOCALIDAD.Text <> "" Then
                Propiedades_de_la_localidad = Propiedades_de_la_localidad & "Figure of " & Main.txt_LOCALIDAD_NOMBRE.Text & " is the file """ & Main.lbl_RUTA_DEL_GRAFICO_LOCALIDAD.Text & """." & vbLf
                Propiedades_de_la_localidad = Propiedades_de_la_localidad & "The room illustration is Figure of " & Main.txt_LOCALIDAD_NOMBRE.Text & "." & vbLf
            End If

            ' Always written, even when both description boxes are empty, which yields "[if
            ' unvisited][else]". The first box supplies the text for an unvisited room and the
            ' second the text for later visits.
            Propiedades_de_la_localidad = Propiedades_de_la_localidad & "The description is ""[if unvisited]" & Replace(Main.txt_LOCALIDAD_DESCRIPCION_INICIAL.Text, """", "'") & "[else]" & Replace(Main.txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA.Text, """", "'") & """." & vbLf

            ' Each combo names the room reached by leaving in that direction, so the sentence
            ' states the opposite bearing. If the room is Hall and cbo_NW holds Cellar, the text
            ' is "Hall is southeast of Cellar.", which places Cellar to the northwest of Hall.
            If Main.cbo_NW.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is southeast of " & Main.cbo_NW.Text & "." & vbLf
            If Main.cbo_N.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is south of " & Main.cbo_N.Text & "." & vbLf
            If Main.cbo_NE.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is southwest of " & Main.cbo_NE.Text & "." & vbLf
            If Main.cbo_E.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is west of " & Main.cbo_E.Text & "." & vbLf
            If Main.cbo_W.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is east of " & Main.cbo_W.Text & "." & vbLf
            If Main.cbo_SW.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is northeast of " & Main.cbo_SW.Text & "." & vbLf
            If Main.cbo_S.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is north of " & Main.cbo_S.Text & "." & vbLf
            If Main.cbo_SE.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is northwest of " & Main.cbo_SE.Text & "." & vbLf

            ' The same inversion applies to the non-compass exits. The room entered through
            ' cbo_ENTRAR is the one this room is outside of, and the room reached by going up
            ' through cbo_SUBIR is the one this room is down of.
            If Main.cbo_ENTRAR.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is outside of " & Main.cbo_ENTRAR.Text & "." & vbLf
            If Main.cbo_SALIR.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is inside of " & Main.cbo_SALIR.Text & "." & vbLf
            If Main.cbo_SUBIR.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is down of " & Main.cbo_SUBIR.Text & "." & vbLf
            If Main.cbo_BAJAR.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & Main.txt_LOCALIDAD_NOMBRE.Text & " is up of " & Main.cbo_BAJAR.Text & "." & vbLf

            ' Override texts come from the second form. Each non-empty one adds a two-line rule
            ' that replaces moving in that direction with the given message, again turning inner
            ' double quotes into single quotes.
            If InsteadLocalidades.txt_INSTEAD_LOCALIDAD_NW.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & "Instead of going northwest in " & Main.txt_LOCALIDAD_NOMBRE.Text & ":" & vbLf & "say """ & Replace(InsteadLocalidades.txt_INSTEAD_LOCALIDAD_NW.Text, """", "'") & """." & vbLf
            If InsteadLocalidades.txt_INSTEAD_LOCALIDAD_N.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & "Instead of going north in " & Main.txt_LOCALIDAD_NOMBRE.Text & ":" & vbLf & "say """ & Replace(InsteadLocalidades.txt_INSTEAD_LOCALIDAD_N.Text, """", "'") & """." & vbLf
            If InsteadLocalidades.txt_INSTEAD_LOCALIDAD_NE.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & "Instead of going northeast in " & Main.txt_LOCALIDAD_NOMBRE.Text & ":" & vbLf & "say """ & Replace(InsteadLocalidades.txt_INSTEAD_LOCALIDAD_NE.Text, """", "'") & """." & vbLf
            If InsteadLocalidades.txt_INSTEAD_LOCALIDAD_W.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & "Instead of going west in " & Main.txt_LOCALIDAD_NOMBRE.Text & ":" & vbLf & "say """ & Replace(InsteadLocalidades.txt_INSTEAD_LOCALIDAD_W.Text, """", "'") & """." & vbLf
            If InsteadLocalidades.txt_INSTEAD_LOCALIDAD_E.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & "Instead of going east in " & Main.txt_LOCALIDAD_NOMBRE.Text & ":" & vbLf & "say """ & Replace(InsteadLocalidades.txt_INSTEAD_LOCALIDAD_E.Text, """", "'") & """." & vbLf
            If InsteadLocalidades.txt_INSTEAD_LOCALIDAD_SW.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & "Instead of going southwest in " & Main.txt_LOCALIDAD_NOMBRE.Text & ":" & vbLf & "say """ & Replace(InsteadLocalidades.txt_INSTEAD_LOCALIDAD_SW.Text, """", "'") & """." & vbLf
            If InsteadLocalidades.txt_INSTEAD_LOCALIDAD_S.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & "Instead of going south in " & Main.txt_LOCALIDAD_NOMBRE.Text & ":" & vbLf & "say """ & Replace(InsteadLocalidades.txt_INSTEAD_LOCALIDAD_S.Text, """", "'") & """." & vbLf
            If InsteadLocalidades.txt_INSTEAD_LOCALIDAD_SE.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & "Instead of going southeast in " & Main.txt_LOCALIDAD_NOMBRE.Text & ":" & vbLf & "say """ & Replace(InsteadLocalidades.txt_INSTEAD_LOCALIDAD_SE.Text, """", "'") & """." & vbLf

            ' Inside, outside, up and down follow the same pattern as the compass overrides above.
            If InsteadLocalidades.txt_INSTEAD_LOCALIDAD_ENTRAR.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & "Instead of going inside in " & Main.txt_LOCALIDAD_NOMBRE.Text & ":" & vbLf & "say """ & Replace(InsteadLocalidades.txt_INSTEAD_LOCALIDAD_ENTRAR.Text, """", "'") & """." & vbLf
            If InsteadLocalidades.txt_INSTEAD_LOCALIDAD_SALIR.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & "Instead of going outside in " & Main.txt_LOCALIDAD_NOMBRE.Text & ":" & vbLf & "say """ & Replace(InsteadLocalidades.txt_INSTEAD_LOCALIDAD_SALIR.Text, """", "'") & """." & vbLf
            If InsteadLocalidades.txt_INSTEAD_LOCALIDAD_SUBIR.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & "Instead of going up in " & Main.txt_LOCALIDAD_NOMBRE.Text & ":" & vbLf & "say """ & Replace(InsteadLocalidades.txt_INSTEAD_LOCALIDAD_SUBIR.Text, """", "'") & """." & vbLf
            If InsteadLocalidades.txt_INSTEAD_LOCALIDAD_BAJAR.Text <> "" Then Propiedades_de_la_localidad = Propiedades_de_la_localidad & "Instead of going down in " & Main.txt_LOCALIDAD_NOMBRE.Text & ":" & vbLf & "say """ & Replace(InsteadLocalidades.txt_INSTEAD_LOCALIDAD_BAJAR.Text, """", "'") & """." & vbLf
        Else
            ' No footer is added, and the field still holds whatever the previous call left in it,
            ' so a caller reading it afterwards gets that earlier text.
            MsgBox("No has especificado ningún nombre para la localidad", vbOKOnly, "ERROR: Sin nombre de localidad")
            Exit Sub
        End If

        ' The footer marker closes the block, and the trailing blank line keeps blocks apart when
        ' several are joined.
        Propiedades_de_la_localidad = Propiedades_de_la_localidad & "  [ ==== Fin Localidad: " & UCase(Main.txt_LOCALIDAD_NOMBRE.Text) & " ====]" & vbLf & vbLf

        ' ListarTodasLasLocalidades passes False: it gathers every room's text and shows it once.
        If MostrarListado Then
            ' This replaces the dialog's text rather than adding to it, and ShowDialog blocks
            ' until the user closes the dialog.
            ListarProp.Rtxt_Propiedades_Objetos.Text = Propiedades_de_la_localidad
            ListarProp.ShowDialog()
        End If

    End Sub

End Module
