' Builds a plain-text listing of one character's properties, written as story-source rule text,
' from the controls on the Main form and the SinonimosPSIs form, then shows it in the ListarProp
' dialog. ListarPsis appends each section in a fixed order to the shared string Propiedades_Psis:
' kind, location, names and appearance, figure and examining rules, description, three response
' tables, ask/answer rules, synonyms, and take/give rules. For each topic, its synonyms are read
' from the PSIS_SINONIMOS_TOPICOS table in the database file named by txtBase. Errors after the
' first two tables are caught and reported in a message box instead of opening the dialog.
Imports System.Data.OleDb

Partial Module Module1

    Sub ListarPsis()
        ' Assigning rather than appending discards any earlier listing, so each call starts from
        ' the header. The kind lines below come from three radio buttons; if none is checked, no
        ' kind sentence is written.
        Propiedades_Psis = "    [ === PROPIEDADES DEL PSI: " & Main.txt_Nombre_PSI.Text & "=== ]" & vbLf & vbLf

        'PRIMERO DETERMINAMOS QUE CLASE DE PSI ES
        If Main.rbt_Hombre.Checked = True Then
            Propiedades_Psis = Propiedades_Psis & Main.txt_Nombre_PSI.Text & " is a man." & vbLf
        End If

        If Main.rbt_Mujer.Checked = True Then
            Propiedades_Psis = Propiedades_Psis & Main.txt_Nombre_PSI.Text & " is a woman." & vbLf
        End If
        If Main.rbt_Animal.Checked = True Then
            Propiedades_Psis = Propiedades_Psis & Main.txt_Nombre_PSI.Text & " is an animal." & vbLf
        End If

        'LA LOCALIZACIÓN DEL PSI
        If Main.cbo_LOCALIZACION_PSI.Text <> "" Then
            ' Only these three exact spellings of "fuera de escena" omit the location line; any
            ' other non-empty text is written as "is in <text>".
            If Main.cbo_LOCALIZACION_PSI.Text = "fuera de escena" Or Main.cbo_LOCALIZACION_PSI.Text = "FUERA DE ESCENA" Or Main.cbo_LOCALIZACION_PSI.Text = "Fuera de escena" Then

            Else
                ' Any of the six spellings of "aquí", with or without the accent, gives "is here."
                ' instead of naming a room.
                If Main.cbo_LOCALIZACION_PSI.Text = "aquí" Or Main.cbo_LOCALIZACION_PSI.Text = "Aquí" Or Main.cbo_LOCALIZACION_PSI.Text = "AQUÍ" Or Main.cbo_LOCALIZACION_PSI.Text = "aqui" Or Main.cbo_LOCALIZACION_PSI.Text = "Aqui" Or Main.cbo_LOCALIZACION_PSI.Text = "AQUI" Then
                    Propiedades_Psis = Propiedades_Psis & Main.txt_Nombre_PSI.Text & " is here." & vbLf & vbLf
                Else
                    Propiedades_Psis = Propiedades_Psis & Main.txt_Nombre_PSI.Text & " is in " & Main.cbo_LOCALIZACION_PSI.Text & "." & vbLf & vbLf
                End If
            End If
        End If


        'EL NOMBRE IMPRESO DEL PSI
        If Main.txt_PSI_NOMBRE_IMPRESO.Text <> "" Then
            ' Double quotes in the printed name become single quotes, so the name cannot end the
            ' quoted string it is placed in.
            Propiedades_Psis = Propiedades_Psis & "The printed name is " & Chr(34) & Replace(Main.txt_PSI_NOMBRE_IMPRESO.Text, """", "'") & Chr(34) & "." & vbLf
        End If

        'LA APARIENCIA INICIAL DEL PSI
        If Main.txt_PSI_APARIENCIA_INICIAL.Text <> "" Then
            Propiedades_Psis = Propiedades_Psis & "The initial appearance is " & Chr(34) & Main.txt_PSI_APARIENCIA_INICIAL.Text & Chr(34) & "." & vbLf
        End If

        ' This line is written whatever the other fields hold, so every listing declares the
        ' examined/unexamined state that the rules below rely on.
        Propiedades_Psis = Propiedades_Psis & Main.txt_Nombre_PSI.Text & " can be examined or unexamined." & vbLf & vbLf

        'EL GRAFICO

        If Main.lbl_RUTA_DEL_GRAFICO_PSIs.Text <> "" Then
            ' With a figure path, the first examination only displays the figure, and the second
            ' displays it again and marks the character examined. Without a path, only the
            ' second-time rule is written, and it just sets the examined state.
            Propiedades_Psis = (Propiedades_Psis & "Figure of " & Main.txt_Nombre_PSI.Text & " is the file " & Chr(34) & Main.lbl_RUTA_DEL_GRAFICO_PSIs.Text & Chr(34) & "." & vbLf & vbLf)

            Propiedades_Psis = Propiedades_Psis & "Carry out examining " & Main.txt_Nombre_PSI.Text & " for the first time:" & vbLf
            Propiedades_Psis = Propiedades_Psis & "Display the figure of " & Main.txt_Nombre_PSI.Text & "." & vbLf & vbLf

            Propiedades_Psis = Propiedades_Psis & "Carry out examining " & Main.txt_Nombre_PSI.Text & " for the second time:" & vbLf
            Propiedades_Psis = Propiedades_Psis & "Display the figure of " & Main.txt_Nombre_PSI.Text & ";" & vbLf
            Propiedades_Psis = Propiedades_Psis & "now " & Main.txt_Nombre_PSI.Text & " is examined." & vbLf

        Else
            Propiedades_Psis = (Propiedades_Psis & "Carry out examining " & Main.txt_Nombre_PSI.Text & " for the second time: now " & Main.txt_Nombre_PSI.Text & " is examined." & vbLf)

        End If

        'LA DESCRIPCION INICIAL DEL PSI
        If Main.txt_PSI_DESCRIPCION_INICIAL.Text <> "" Then
            ' The description is written only when the initial description is non-empty. "[if
            ' unexamined]…[else]…" picks between the initial text and the once-examined text at
            ' play time.
            Propiedades_Psis = Propiedades_Psis & "The description is " & Chr(34) & "[if unexamined]" & Main.txt_PSI_DESCRIPCION_INICIAL.Text & "[else]" & Main.txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.Text & Chr(34) & "." & vbLf
        End If

        Propiedades_Psis = Propiedades_Psis & vbLf

        'PreRespuestas Aleatorias
        Propiedades_Psis = Propiedades_Psis & "Table of PreRespuestas Aleatorias de " & Main.txt_Nombre_PSI.Text & vbLf
        Propiedades_Psis = Propiedades_Psis & "Respuesta" & vbLf

        ' Setting SelectedIndex is how each item is read, so after the loop the last item is left
        ' selected. Blank items are skipped, and each kept item becomes one quoted row under the
        ' "Respuesta" column.
        For i = 0 To Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items.Count - 1
            Main.lsb_PRE_RESPUESTAS_ALEATORIAS.SelectedIndex = i
            If Main.lsb_PRE_RESPUESTAS_ALEATORIAS.SelectedItem <> "" Then
                Propiedades_Psis = Propiedades_Psis & Chr(34) & Main.lsb_PRE_RESPUESTAS_ALEATORIAS.SelectedItem & Chr(34) & Chr(10)
            End If

        Next
        Propiedades_Psis = Propiedades_Psis & vbLf
        'Respuestas Aleatorias
        Propiedades_Psis = Propiedades_Psis & "Table of Respuestas Aleatorias de " & Main.txt_Nombre_PSI.Text & vbLf
        Propiedades_Psis = Propiedades_Psis & "Respuesta" & vbLf

        ' Same walk as above for the random-responses list, producing the second one-column table.
        For i = 0 To Main.lsb_RESPUESTAS_ALEATORIAS.Items.Count - 1
            Main.lsb_RESPUESTAS_ALEATORIAS.SelectedIndex = i
            If Main.lsb_RESPUESTAS_ALEATORIAS.SelectedItem <> "" Then
                Propiedades_Psis = Propiedades_Psis & Chr(34) & Main.lsb_RESPUESTAS_ALEATORIAS.SelectedItem & Chr(34) & Chr(10)
            End If

        Next
        Propiedades_Psis = Propiedades_Psis & vbLf
        'Tabla De Respuestas
        Propiedades_Psis = Propiedades_Psis & "Table of Respuestas de " & Main.txt_Nombre_PSI.Text & vbLf
        Propiedades_Psis = Propiedades_Psis & "Topic" & Chr(9) & "Respuesta" & Chr(10)

        ' Only the sections from here on are protected. A failure in one of the three table loops
        ' or the database reads jumps to the message box, and the dialog is not shown.
        Try


            For i = 0 To Main.lsb_PSIS_TOPICO.Items.Count - 1


                ' Each topic is offered in four casings. For example, "hola amigo" gives "hola
                ' amigo" or "HOLA AMIGO" or "hola amigo" or "Hola Amigo".
                Propiedades_Psis = Propiedades_Psis & Chr(34) & Main.lsb_PSIS_TOPICO.Items.Item(i) & Chr(34)
                Propiedades_Psis = (Propiedades_Psis & " or " & Chr(34) & UCase(Main.lsb_PSIS_TOPICO.Items.Item(i)) & Chr(34))
                Propiedades_Psis = (Propiedades_Psis & " or " & Chr(34) & LCase(Main.lsb_PSIS_TOPICO.Items.Item(i)) & Chr(34))
                Propiedades_Psis = Propiedades_Psis & (" or " & Chr(34) & StrConv(LCase(Main.lsb_PSIS_TOPICO.Items.Item(i)), vbProperCase) & Chr(34))

                'SINONIMOS

                Dim cadenaConexion As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
                ' A new connection is opened for each topic. Reading rows to the end and closing
                ' the connection here keeps at most one open at a time.
                Dim conectar As New OleDbConnection(cadenaConexion)
                conectar.Open()
                ' OleDb binds "?" placeholders by position, so the name given to the parameter
                ' below does not affect matching.
                Dim commando As New OleDbCommand("SELECT * FROM PSIS_SINONIMOS_TOPICOS WHERE topico = ?", conectar)
                commando.Parameters.AddWithValue("@topico", Main.lsb_PSIS_TOPICO.Items.Item(i))
                Dim reader As OleDbDataReader
                reader = commando.ExecuteReader(CommandBehavior.CloseConnection)

                While reader.Read
                    ' Every synonym row adds four more alternatives, in the same casings as the
                    ' topic itself.
                    Propiedades_Psis = Propiedades_Psis & " or " & Chr(34) & (reader.Item("sinonimo")) & Chr(34)
                    Propiedades_Psis = Propiedades_Psis & " or " & Chr(34) & UCase(reader.Item("sinonimo")) & Chr(34)
                    Propiedades_Psis = Propiedades_Psis & " or " & Chr(34) & LCase(reader.Item("sinonimo")) & Chr(34)
                    Propiedades_Psis = Propiedades_Psis & " or " & Chr(34) & StrConv(UCase(reader.Item("sinonimo")), vbProperCase) & Chr(34)
                End While


                ' Responses are matched to topics by index, so lsb_PSIS_RESPUESTA must hold at
                ' least as many items as lsb_PSIS_TOPICO. Otherwise this line throws and the catch
                ' below reports it.
                Propiedades_Psis = Propiedades_Psis & Chr(9) & Chr(34) & Main.lsb_PSIS_RESPUESTA.Items.Item(i) & Chr(34) & Chr(13)

                conectar.Close()
            Next

            Propiedades_Psis = Propiedades_Psis & vbLf & vbLf
            'PONEMOS LAS DOS ALTERNATIVAS
            Propiedades_Psis = (Propiedades_Psis & "Instead of answering " & Main.txt_Nombre_PSI.Text & " that something:" & vbLf)
            ' Answering the character is turned into asking about the same noun, so both verbs
            ' reach the same topic rules.
            Propiedades_Psis = Propiedades_Psis & "try asking the noun about it." & vbLf & vbLf

            Propiedades_Psis = (Propiedades_Psis & "Instead of asking " & Main.txt_Nombre_PSI.Text & " about something:" & vbLf)

            ' Asking about something that is not a listed topic picks one random row from each
            ' random table, the first in bold and the second in italics.
            Propiedades_Psis = Propiedades_Psis & "choose a random row in Table of PreRespuestas Aleatorias de " & Main.txt_Nombre_PSI.Text & ";" & vbLf
            Propiedades_Psis = Propiedades_Psis & "say " & Chr(34) & "[Bold type][respuesta entry][Roman type]" & Chr(34) & ";" & vbLf
            Propiedades_Psis = Propiedades_Psis & "choose a random row in Table of Respuestas Aleatorias de " & Main.txt_Nombre_PSI.Text & ";" & vbLf
            Propiedades_Psis = Propiedades_Psis & "say " & Chr(34) & "[Italic type]'[respuesta entry]'[Roman type]" & Chr(34) & "." & vbLf & vbLf
            Propiedades_Psis = (Propiedades_Psis & "Instead of asking " & Main.txt_Nombre_PSI.Text & " about a topic listed in the Table of Respuestas de " & Main.txt_Nombre_PSI.Text & ":" & vbLf)
            ' For a listed topic, a bold random prefix is built from the pre-response list as
            ' "[one of]…[or]…[in random order]", followed by the matched response in italics.
            Propiedades_Psis = Propiedades_Psis & "say " & Chr(34) & "[Bold type][one of]"
            ' With no items, nothing is placed between "[one of]" and "[in random order]".
            If Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items.Count = 0 Then
            Else
                For i = 0 To Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items.Count - 1
                    ' Non-empty items other than the last are written with an "[or]" after them.
                    ' Empty ones in the middle are dropped. The last item is always written
                    ' without "[or]", so "Hmm", "", "Bueno" gives "Hmm[or]Bueno".
                    If Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items.Item(i) <> "" And i <> Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items.Count - 1 Then
                        Propiedades_Psis = Propiedades_Psis & Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items.Item(i) & "[or]"
                    ElseIf Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items.Count - 1 = i Then
                        Propiedades_Psis = Propiedades_Psis & Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items.Item(i)
                    End If
                Next
            End If
            Propiedades_Psis = Propiedades_Psis & "[in random order]"
            Propiedades_Psis = Propiedades_Psis & "[Italic type] '[respuesta entry]'[Roman type]." & Chr(34) & "." & vbLf & vbLf

            Dim contador As Int32 = 0
            Dim sinonimos As String = ""
            ' Each entry in the synonyms list becomes an "Understand" line that maps it to the
            ' same text from txt_SINONIMOS_PSIS. With an empty list, nothing is added.
            For contador = 0 To SinonimosPSIs.lsb_SINONIMOS_PSIS.Items.Count - 1
                sinonimos = sinonimos & "Understand " & Chr(34) & SinonimosPSIs.lsb_SINONIMOS_PSIS.Items.Item(contador) & Chr(34) & " as " & SinonimosPSIs.txt_SINONIMOS_PSIS.Text & "." & Chr(10)
            Next
            Propiedades_Psis = Propiedades_Psis & sinonimos

            Propiedades_Psis = Propiedades_Psis & vbLf & vbLf


            ' When taking is allowed, an optional message is said before the character moves to
            ' the player. Without a message, the taking happens silently.
            If Main.chk_PSI_COGERLO.Checked = True Then
                Propiedades_Psis = Propiedades_Psis & "Instead of taking " & Main.txt_Nombre_PSI.Text & ":" & vbLf
                If Main.txt_PSI_INSTEAD_ESCRIBE_COGER_A.Text <> "" Then
                    Propiedades_Psis = Propiedades_Psis & "say " & Chr(34) & Main.txt_PSI_INSTEAD_ESCRIBE_COGER_A.Text & Chr(34) & ";" & vbLf
                    Propiedades_Psis = Propiedades_Psis & "now " & Main.txt_Nombre_PSI.Text & " is carried by the player." & vbLf
                Else
                    Propiedades_Psis = Propiedades_Psis & "now " & Main.txt_Nombre_PSI.Text & " is carried by the player." & vbLf
                End If
            End If

            ' When taking is not allowed, a rule is written only if a refusal message exists. That
            ' rule just says the message, and the character stays where it is.
            If Main.chk_PSI_COGERLO.Checked = False Then
                If Main.txt_PSI_INSTEAD_ESCRIBE_COGER_A.Text <> "" Then
                    Propiedades_Psis = Propiedades_Psis & "Instead of taking " & Main.txt_Nombre_PSI.Text & ":" & vbLf
                    Propiedades_Psis = Propiedades_Psis & "say " & Chr(34) & Main.txt_PSI_INSTEAD_ESCRIBE_COGER_A.Text & Chr(34) & "." & vbLf
                Else

                End If

            End If

            ' When giving is allowed, the named object is handed over, with an optional message
            ' first. The rule applies only while the player carries that object.
            If Main.chk_PSI_DAR_OBJETO.Checked = True Then
                Propiedades_Psis = Propiedades_Psis & "Instead of giving " & Main.txt_PSI_OBJETO_QUE_SE_LE_DA.Text & " to " & Main.txt_Nombre_PSI.Text & " when " & Main.txt_PSI_OBJETO_QUE_SE_LE_DA.Text & " is carried by the player:" & vbLf
                If Main.txt_PSI_ESCRIBE_DAR_OBJETO.Text <> "" Then
                    Propiedades_Psis = Propiedades_Psis & "say " & Chr(34) & Main.txt_PSI_ESCRIBE_DAR_OBJETO.Text & Chr(34) & ";" & vbLf
                    Propiedades_Psis = Propiedades_Psis & "now " & Main.txt_Nombre_PSI.Text & " has the " & Main.txt_PSI_OBJETO_QUE_SE_LE_DA.Text & "." & vbLf
                Else
                    Propiedades_Psis = Propiedades_Psis & "now " & Main.txt_Nombre_PSI.Text & " has the " & Main.txt_PSI_OBJETO_QUE_SE_LE_DA.Text & "." & vbLf

                End If
            End If

            ' When giving is not allowed but a message exists, the rule only says the message, and
            ' the object stays with the player.
            If Main.chk_PSI_DAR_OBJETO.Checked = False Then
                If Main.txt_PSI_ESCRIBE_DAR_OBJETO.Text <> "" Then
                    Propiedades_Psis = Propiedades_Psis & "Instead of giving " & Main.txt_PSI_OBJETO_QUE_SE_LE_DA.Text & " to " & Main.txt_Nombre_PSI.Text & " when " & Main.txt_PSI_OBJETO_QUE_SE_LE_DA.Text & " is carried by the player:" & vbLf
                    Propiedades_Psis = Propiedades_Psis & "say " & Chr(34) & Main.txt_PSI_ESCRIBE_DAR_OBJETO.Text & Chr(34) & "." & vbLf
                Else

                End If
            End If

            Propiedades_Psis = Propiedades_Psis & "    [ === Fin Propiedades del psi: " & Main.txt_Nombre_PSI.Text & "=== ]" & vbLf & vbLf

            ' The finished text replaces the dialog's contents and is shown modally, so the call
            ' returns only after the dialog is closed.
            ListarProp.Rtxt_Propiedades_Objetos.Text = Propiedades_Psis
            ListarProp.ShowDialog()

        Catch ex As Exception
            MsgBox("Se ha producido un error no contemplado, por favor informa a Fenvifen de este código: " & vbLf & ex.Message, MsgBoxStyle.Critical)

        End Try

    End Sub

End Module
