' Builds one text listing of every PSI in the main form's list and shows it in the ListarProp
' dialog. The outer loop sets lst_PSIS.SelectedIndex to each entry in turn and then reads the main
' form's text boxes, radio buttons and lists, so each PSI's output is whatever those controls hold
' once that entry is selected. All text is appended to the shared Propiedades_Psis string. For
' each reply topic, a query against the database at txtBase adds its synonyms from
' PSIS_SINONIMOS_TOPICOS. The dialog is filled and opened only after every PSI has been processed.
Imports System.Data.OleDb 'Libreria de acceso para base de datos MDB de microsoft Access 2000-2003
Partial Module Module1
    Sub ListarTodosLosPSIs()

        ' Plain assignment, not append, so text left over from an earlier listing is discarded.
        Propiedades_Psis = " [ **** LISTADO DE TODOS LOS PSIs **** ]" & vbLf & vbLf

        ' Each pass moves the list selection, so the list is left on its last entry when the
        ' listing ends.
        For Contador = 0 To Main.lst_PSIS.Items.Count - 1
            Main.lst_PSIS.SelectedIndex = Contador

            'INICIO PROPIEDADES DE OBJETOS
            Propiedades_Psis &= "    [ === PROPIEDADES DEL PSI: " + Main.txt_Nombre_PSI.Text + "=== ]" & vbLf & vbLf
            ''DESCRIPCIÓN DEL SEXO DEL PSI
            If Main.rbt_Hombre.Checked = True Then
                ' The three sex checks are independent Ifs; with no radio button checked, no sex
                ' sentence is written.
                Propiedades_Psis &= Main.txt_Nombre_PSI.Text + " is a man." & vbLf
            End If
            If Main.rbt_Mujer.Checked = True Then
                Propiedades_Psis &= Main.txt_Nombre_PSI.Text + " is a woman." & vbLf
            End If
            If Main.rbt_Animal.Checked = True Then
                Propiedades_Psis &= Main.txt_Nombre_PSI.Text + " is an animal." & vbLf
            End If
            ''DESCRIPCIÓN DE LA REGIÓN DEL PSI
            If Main.cbo_LOCALIZACION_PSI.Text <> "" Then
                ' Empty text writes nothing about location, and so do these three spellings. The
                ' comparison is case-sensitive, so "FUERA de escena" falls through and produces "X
                ' is in FUERA de escena.".
                If Main.cbo_LOCALIZACION_PSI.Text = "fuera de escena" Or _
                Main.cbo_LOCALIZACION_PSI.Text = "FUERA DE ESCENA" Or _
                Main.cbo_LOCALIZACION_PSI.Text = "Fuera de escena" Then

                Else
                    ' Six spellings of "aquí", with and without the accent, give "is here."; any
                    ' other text, e.g. "la cocina", gives "X is in la cocina.".
                    If Main.cbo_LOCALIZACION_PSI.Text = "aquí" Or _
                        Main.cbo_LOCALIZACION_PSI.Text = "Aquí" Or _
                        Main.cbo_LOCALIZACION_PSI.Text = "AQUÍ" Or _
                        Main.cbo_LOCALIZACION_PSI.Text = "aqui" Or _
                        Main.cbo_LOCALIZACION_PSI.Text = "Aqui" Or _
                        Main.cbo_LOCALIZACION_PSI.Text = "AQUI" Then
                        Propiedades_Psis &= Main.txt_Nombre_PSI.Text + " is here." & vbLf & vbLf
                    Else
                        Propiedades_Psis &= Main.txt_Nombre_PSI.Text + " is in " + Main.cbo_LOCALIZACION_PSI.Text + "." & vbLf & vbLf
                    End If
                End If
            End If
            ''DESCRIPCIÓN DEL NOMBRE IMPRESO DEL PSI
            If Main.txt_PSI_NOMBRE_IMPRESO.Text <> "" Then
                ' Double quotes in the printed name become single quotes so they cannot end the
                ' surrounding quoted text, e.g. Juan "el Rojo" is written as "Juan 'el Rojo'". The
                ' appearance text below gets no such replacement.
                Propiedades_Psis &= "The printed name is """ + Replace(Main.txt_PSI_NOMBRE_IMPRESO.Text, """", "'") + """" + "." & vbLf
            End If
            ''DESCRIPCIÓN DE LA APARIENCIA INICIAL DEL PSI
            If Main.txt_PSI_APARIENCIA_INICIAL.Text <> "" Then
                Propiedades_Psis &= "The initial appearance is """ + Main.txt_PSI_APARIENCIA_INICIAL.Text + """" + "." & vbLf
            End If
            ''DESCRIPCIÓN DE SI EL PSI ES OBSERVABLE O NO
            Propiedades_Psis &= Main.txt_Nombre_PSI.Text + " can be examined or unexamined." & vbLf & vbLf
            ''DESCRIPCIÓN DEL GRÁFICO DE DESCRIPCIÓN DEL PSI(Ruta del gráfico)
            If Main.lbl_RUTA_DEL_GRAFICO_PSIs.Text <> "" Then
                ' With a graphic path, two examining rules are written: the first time only
                ' displays the figure, and the second also marks the PSI examined. Without a path,
                ' only the second-time rule is written, and it just marks the PSI examined.
                Propiedades_Psis &= "Figure of " + Main.txt_Nombre_PSI.Text + " is the file """ + Main.lbl_RUTA_DEL_GRAFICO_PSIs.Text & """." & vbLf & vbLf
                Propiedades_Psis &= "Carry out examining " + Main.txt_Nombre_PSI.Text + " for the first time:" & vbLf
                Propiedades_Psis &= "Display the figure of " + Main.txt_Nombre_PSI.Text + "." & vbLf & vbLf
                Propiedades_Psis &= "Carry out examining " + Main.txt_Nombre_PSI.Text + " for the second time:" & vbLf
                Propiedades_Psis &= "Display the figure of " + Main.txt_Nombre_PSI.Text + ";" & vbLf
                Propiedades_Psis &= "now " + Main.txt_Nombre_PSI.Text + " is examined." & vbLf
            Else
                Propiedades_Psis &= "Carry out examining " + Main.txt_Nombre_PSI.Text + " for the second time: now " + Main.txt_Nombre_PSI.Text + " is examined." & vbLf
            End If
            ''DESCRIPCIÓN DE LA DESCRIPCIÓN INICIAL DEL PSI (antes de ser examinado)
            If Main.txt_PSI_DESCRIPCION_INICIAL.Text <> "" Then
                ' The whole sentence depends only on the initial description; the once-examined
                ' text goes after [else] even when it is empty.
                Propiedades_Psis &= "The description is """ + "[if unexamined]" + Main.txt_PSI_DESCRIPCION_INICIAL.Text + "[else]" + Main.txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.Text + """." & vbLf
            Else
            End If
            'RESPUESTAS ALEATORIAS 1
            Propiedades_Psis &= vbLf
            Propiedades_Psis &= "Table of PreRespuestas Aleatorias de " + Main.txt_Nombre_PSI.Text & vbLf
            Propiedades_Psis &= "Respuesta" & vbLf
            ' Each row is selected in turn so that SelectedItem can be read; blank rows are
            ' skipped, which keeps empty quoted rows out of the table.
            For Contador2 = 0 To Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items.Count - 1
                Main.lsb_PRE_RESPUESTAS_ALEATORIAS.SelectedIndex = Contador2
                If Main.lsb_PRE_RESPUESTAS_ALEATORIAS.SelectedItem <> "" Then
                    Propiedades_Psis &= """" & Main.lsb_PRE_RESPUESTAS_ALEATORIAS.SelectedItem & """" & vbLf
                End If
            Next
            'RESPUESTAS ALEATORIAS 2
            Propiedades_Psis &= vbLf
            Propiedades_Psis &= "Table of Respuestas Aleatorias de " + Main.txt_Nombre_PSI.Text & vbLf
            Propiedades_Psis &= "Respuesta" & vbLf
            For Contador3 = 0 To Main.lsb_RESPUESTAS_ALEATORIAS.Items.Count - 1
                Main.lsb_RESPUESTAS_ALEATORIAS.SelectedIndex = Contador3
                If Main.lsb_RESPUESTAS_ALEATORIAS.SelectedItem <> "" Then
                    Propiedades_Psis &= """" & Main.lsb_RESPUESTAS_ALEATORIAS.SelectedItem & """" & vbLf
                End If
            Next
            'TABLA DE RESPUESTAS 
            Propiedades_Psis &= vbLf
            Propiedades_Psis &= "Table of Respuestas de " + Main.txt_Nombre_PSI.Text & vbLf
            Propiedades_Psis &= "Topic" & vbTab & "Respuesta" & vbLf

            ' The Try covers the topic table and everything after it up to the closing marker. If
            ' any step throws, a message box is shown, the rest of this PSI's text is skipped, and
            ' the outer loop goes on to the next PSI.
            Try
                ' Topics and replies are matched by index. Row Contador5 of lsb_PSIS_TOPICO pairs
                ' with item Contador5 of lsb_PSIS_RESPUESTA read at the end of the row, so the
                ' reply list must hold at least as many items as the topic list.
                For Contador5 = 0 To Main.lsb_PSIS_TOPICO.Items.Count - 1
                    Propiedades_Psis &= """" & Main.lsb_PSIS_TOPICO.Items(Contador5) & """"
                    'Inclusión de variantes de mayúsculas minúsculas
                    Propiedades_Psis = Propiedades_Psis & " or " & """" & UCase(Main.lsb_PSIS_TOPICO.Items(Contador5)) & """"
                    Propiedades_Psis = Propiedades_Psis & " or " & """" & LCase(Main.lsb_PSIS_TOPICO.Items(Contador5)) & """"
                    ' Proper case capitalises each word of the lower-cased topic. For "casa VIEJA"
                    ' this gives "casa VIEJA" or "CASA VIEJA" or "casa vieja" or "Casa Vieja", so
                    ' variants can repeat when the stored text already matches one of the forms.
                    Propiedades_Psis = Propiedades_Psis & " or " & """" & StrConv(LCase(Main.lsb_PSIS_TOPICO.Items(Contador5)), vbProperCase) & """"
                    'Inclusión de los siguientes sinónimos SINONIMOS_PSIS
                    'Extrae los sinónimos para el contador actual de PSIS_SINONIMOS_TOPICOS
                    Dim TraductorDeCadenasDeConexionA As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" + txtBase 'Obtiene la ruta de la base SELECCIONADA (viene en formato MDB)
                    ' A separate connection is opened and closed for every topic row.
                    Dim LaConexion As OleDbConnection = New OleDbConnection(TraductorDeCadenasDeConexionA)
                    LaConexion.Open() 'Abre la conexión con la base
                    ' OleDb binds ? placeholders by position; the "@topico" name given below has
                    ' no effect on the binding.
                    Dim SqlComand As OleDbCommand = New OleDbCommand("SELECT * FROM PSIS_SINONIMOS_TOPICOS WHERE topico = ?", LaConexion)
                    SqlComand.Parameters.AddWithValue("@topico", CStr(Main.lsb_PSIS_TOPICO.Items(Contador5)))

                    ' With CloseConnection, closing the reader would also close the connection;
                    ' here the connection is closed explicitly after the row is finished.
                    Dim DataReader As OleDbDataReader = SqlComand.ExecuteReader(CommandBehavior.CloseConnection)
                    While DataReader.Read
                        'Comprueba si el contador actual tiene sinónimos
                        'INCLUSIÓN DE SINÓNOMOS EN OTRAS MAYÚSCULAS MINÚSCULAS
                        Propiedades_Psis = Propiedades_Psis & " or " & """" & DataReader("sinonimo") & """"
                        Propiedades_Psis = Propiedades_Psis & " or " & """" & UCase(DataReader("sinonimo")) & """"
                        Propiedades_Psis = Propiedades_Psis & " or " & """" & LCase(DataReader("sinonimo")) & """"
                        ' Synonyms get the same four variants. The proper-case form is built from
                        ' the upper-case text, which yields the same words as building it from the
                        ' lower-case text.
                        Propiedades_Psis = Propiedades_Psis & " or " & """" & StrConv(UCase(DataReader("sinonimo")), vbProperCase) & """"
                    End While
                    ' After all the alternatives, a tab and the quoted reply end the row; the row
                    ' ends with vbCr rather than vbLf.
                    Propiedades_Psis &= "" & vbTab & """" & Main.lsb_PSIS_RESPUESTA.Items(Contador5) & """" & vbCr

                    LaConexion.Close()
                Next

                'DESCRIPCIÓN QUE SE VE CUANDO NO HAY COINCIDENCIAS EN TABLA DE RESPUESTAS
                Propiedades_Psis &= vbLf & vbLf
                Propiedades_Psis &= "Instead of answering " + Main.txt_Nombre_PSI.Text + " that something:" + vbLf
                Propiedades_Psis &= "try asking the noun about it." & vbLf & vbLf
                Propiedades_Psis &= "Instead of asking " + Main.txt_Nombre_PSI.Text + " about something:" + vbLf
                Propiedades_Psis &= "choose a random row in Table of PreRespuestas Aleatorias de " + Main.txt_Nombre_PSI.Text + ";" & vbLf
                Propiedades_Psis &= "say ""[Bold type][respuesta entry][Roman type]"";" & vbLf
                Propiedades_Psis &= "choose a random row in Table of Respuestas Aleatorias de " + Main.txt_Nombre_PSI.Text + ";" & vbLf
                Propiedades_Psis &= "say ""[Italic type]'[respuesta entry]'[Roman type]""." & vbLf & vbLf
                Propiedades_Psis &= "Instead of asking " + Main.txt_Nombre_PSI.Text + " about a topic listed in the Table of Respuestas de " + Main.txt_Nombre_PSI.Text + ":" & vbLf
                Propiedades_Psis &= "say ""[Bold type][one of]"
                ' With no pre-reply, nothing is written between [one of] and [in random order].
                If Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items.Count = 0 Then
                Else
                    ' Each non-empty item except the last is followed by [or], empty middle items
                    ' are dropped, and the last item is always written even when empty. For
                    ' "Hola", "", "Bah" the result is "Hola[or]Bah".
                    For h = 0 To Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items.Count - 1
                        If Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items(h) <> "" And Not h = Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items.Count - 1 Then
                            Propiedades_Psis &= Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items(h) & "[or]"
                        ElseIf Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items.Count - 1 = h Then
                            Propiedades_Psis &= Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items(h)
                        End If
                    Next
                End If
                Propiedades_Psis &= "[in random order]"
                Propiedades_Psis &= "[Italic type] '[respuesta entry]'[Roman type].""." & vbLf & vbLf

                'CONSTRUCCIÓN SINÓNIMOS PSIS
                Dim contA As Integer = 0
                Dim Para_sinonimos_psis As String = ""
                ' The synonym list and its target text come from the SinonimosPSIs form, not from
                ' the selected PSI, so the same lines are added to every PSI in the listing.
                For contA = 0 To SinonimosPSIs.lsb_SINONIMOS_PSIS.Items.Count - 1
                    Para_sinonimos_psis &= "Understand """ & SinonimosPSIs.lsb_SINONIMOS_PSIS.Items(contA) & """ as " & SinonimosPSIs.txt_SINONIMOS_PSIS.Text & "." & vbLf
                Next
                Propiedades_Psis &= Para_sinonimos_psis

                Propiedades_Psis &= vbLf & vbLf
                'PROPIEDADES DE TOMA / COGER OBJETO
                If Main.chk_PSI_COGERLO.Checked = True Then
                    Propiedades_Psis &= "Instead of taking " + Main.txt_Nombre_PSI.Text + ":" & vbLf
                    If Main.txt_PSI_INSTEAD_ESCRIBE_COGER_A.Text <> "" Then
                        'Construye la línea para seleccionar el objeto
                        Propiedades_Psis &= "say """ + Main.txt_PSI_INSTEAD_ESCRIBE_COGER_A.Text & """;" & vbLf
                        Propiedades_Psis &= "now " & Main.txt_Nombre_PSI.Text + " is carried by the player." & vbLf
                    Else
                        Propiedades_Psis &= "now " & Main.txt_Nombre_PSI.Text + " is carried by the player." & vbLf
                    End If
                End If

                If Main.chk_PSI_COGERLO.Checked = False Then
                    If Main.txt_PSI_INSTEAD_ESCRIBE_COGER_A.Text <> "" Then
                        Propiedades_Psis &= "Instead of taking " + Main.txt_Nombre_PSI.Text + ":" & vbLf
                        Propiedades_Psis &= "say """ + Main.txt_PSI_INSTEAD_ESCRIBE_COGER_A.Text & """." & vbLf
                    Else
                        ''Como no tiene instead de coger a xxxx, no se formula mensaje
                    End If
                End If

                ' Giving follows the same pattern as taking: checked writes the transfer to the
                ' PSI, preceded by the message if any. Unchecked writes only the message, or
                ' nothing when the message is empty.
                If Main.chk_PSI_DAR_OBJETO.Checked = True Then
                    Propiedades_Psis &= "Instead of giving " + Main.txt_PSI_OBJETO_QUE_SE_LE_DA.Text + " to " + Main.txt_Nombre_PSI.Text + " when " + Main.txt_PSI_OBJETO_QUE_SE_LE_DA.Text + " is carried by the player:" & vbLf
                    If Main.txt_PSI_ESCRIBE_DAR_OBJETO.Text <> "" Then
                        Propiedades_Psis &= "say """ + Main.txt_PSI_ESCRIBE_DAR_OBJETO.Text + """;" & vbLf
                        Propiedades_Psis &= "now " + Main.txt_Nombre_PSI.Text + " has the " + Main.txt_PSI_OBJETO_QUE_SE_LE_DA.Text + "." & vbLf
                    Else
                        Propiedades_Psis &= "now " + Main.txt_Nombre_PSI.Text + " has the " + Main.txt_PSI_OBJETO_QUE_SE_LE_DA.Text + "." & vbLf
                    End If
                End If

                If Main.chk_PSI_DAR_OBJETO.Checked = False Then
                    If Main.txt_PSI_ESCRIBE_DAR_OBJETO.Text <> "" Then
                        Propiedades_Psis &= "Instead of giving " + Main.txt_PSI_OBJETO_QUE_SE_LE_DA.Text + " to " + Main.txt_Nombre_PSI.Text + " when " + Main.txt_PSI_OBJETO_QUE_SE_LE_DA.Text + " is carried by the player:" & vbLf
                        Propiedades_Psis &= "say """ + Main.txt_PSI_ESCRIBE_DAR_OBJETO.Text + """." & vbLf
                    Else
                    End If
                End If
                ' This closing marker is skipped for a PSI whose processing threw inside the Try.
                Propiedades_Psis &= "    [ === Fin Propiedades del psi: " + Main.txt_Nombre_PSI.Text + "=== ]" & vbLf & vbLf
            Catch ex As Exception
                MsgBox("Se ha producido un error no contemplado, por favor informa a Ramiro de este código: " & vbLf & ex.Message, MsgBoxStyle.Critical)
            End Try

        Next
        ' Filled once, after every PSI is processed; ShowDialog blocks until the user closes the
        ' dialog.
        ListarProp.Rtxt_Propiedades_Objetos.Text = Propiedades_Psis
        ListarProp.ShowDialog()

    End Sub

End Module
