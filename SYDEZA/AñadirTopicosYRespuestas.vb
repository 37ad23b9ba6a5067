Imports System.Data.OleDb

''' <summary>
''' Dialog for adding or editing a topic and its answer and for managing the topic's synonyms.
''' Main.TipoLlamadaAñadirTopicosYRespuestas picks the mode, and txtBase gives the Access file path.
''' </summary>
Public Class AñadirTopicosYRespuestas

    'AÑADIR SINÓNIMO DEL TÓPICO
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim respuesta As String
        Dim comando As OleDbCommand
        Dim lector As OleDbDataReader
        Dim conexion As OleDbConnection
        Dim BaseDatos As String

        respuesta = InputBox("Nombre para el sinónimo: ", "NOMBRE SINÓNIMO")

        ' InputBox returns an empty string both on Cancel and on OK with no text, so both cases
        ' leave here.
        If respuesta = "" Then 'Userform aceptado pero sin texto
            Exit Sub
        ElseIf rtxt_TOPICO.Text = "" Then
            ' A synonym is stored under the current topic text, so with an empty topic nothing is
            ' added to the list or the table.
            MsgBox("No has escrito ningún sinónimo", Title:="NO HAY SINÓNIMO")
            rtxt_TOPICO.Focus()
        Else
            lsb_SINONIMO_DEL_TOPICO.Items.Add(respuesta)

            '>>> ALMACENAMOS AHORA LOS SINÓNIMOS DE LOS TOPICOS
            ' CONECTAMOS CON LA BASE DE DATOS Y ALMACENAMOS LOS SINÓNIMOS EN LA NUEVA TABLA'
            BaseDatos = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
            conexion = New OleDbConnection(BaseDatos)
            conexion.Open()

            ' OLE DB binds ? markers by position, not by name, so the values below must be added
            ' in the order psi, topico, sinonimo.
            comando = New OleDbCommand("INSERT INTO PSIS_SINONIMOS_TOPICOS " &
                            "(psi,topico,sinonimo" & ")" &
                            " VALUES (?,?,?)", conexion)
            comando.Parameters.AddWithValue("?", Main.txt_Nombre_PSI.Text)
            comando.Parameters.AddWithValue("?", rtxt_TOPICO.Text)
            comando.Parameters.AddWithValue("?", respuesta)

            ' CloseConnection makes the connection close when the reader closes. ExecuteReader
            ' still runs the INSERT.
            lector = comando.ExecuteReader(CommandBehavior.CloseConnection)
            comando.Dispose()
            conexion.Close()
            'FIN ALMACENAMIENTO SINÓNIMOS
            Button3.Focus()

        End If

    End Sub

    'BOTON ELIMINAR SINONIMO DEL TOPICO
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        'METODO PARA LA BASE DE DATOS
        Dim comando As OleDbCommand
        Dim lector As OleDbDataReader
        Dim conexion As OleDbConnection
        Dim BaseDatos As String
        BaseDatos = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        conexion = New OleDbConnection(BaseDatos)
        conexion.Open()

        ' The parameters below follow this WHERE order (topico, sinonimo, psi), which differs from
        ' the insert order.
        comando = New OleDbCommand("DELETE FROM PSIS_SINONIMOS_TOPICOS WHERE PSIS_SINONIMOS_TOPICOS.topico = ?" & " and " &
                                                                              "PSIS_SINONIMOS_TOPICOS.sinonimo= ?" & " and " &
                                                                              "PSIS_SINONIMOS_TOPICOS.psi= ?", conexion)
        comando.Parameters.AddWithValue("?", rtxt_TOPICO.Text)
        ' With nothing selected, SelectedItem is Nothing, so the synonym value becomes an empty
        ' string instead of Nothing.
        comando.Parameters.AddWithValue("?", If(CStr(lsb_SINONIMO_DEL_TOPICO.SelectedItem), ""))
        comando.Parameters.AddWithValue("?", lbl_NOMBRE_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.Text)

        lector = comando.ExecuteReader(CommandBehavior.CloseConnection)
        comando.Dispose()
        conexion.Close()


        'ELIMINAMOS EL ELEMENTO DEL LISTBOX Y PONEMOS EL SIGUIENTE SI EXISTE ENFOCADO
        lsb_SINONIMO_DEL_TOPICO.Items.Remove(lsb_SINONIMO_DEL_TOPICO.SelectedItem)
        lsb_SINONIMO_DEL_TOPICO.Focus()
        ' Selecting the first remaining item leaves a selection for the next delete. An empty list
        ' has nothing to select.
        If lsb_SINONIMO_DEL_TOPICO.Items.Count > 0 Then
            lsb_SINONIMO_DEL_TOPICO.SelectedIndex = 0
        End If

    End Sub

    'ACEPTAR
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        ' Only "AÑADIR" and "MODIFICAR" do anything. Any other value leaves the dialog open with
        ' no change.
        If Main.TipoLlamadaAñadirTopicosYRespuestas = "AÑADIR" Then


            'METODO PARA LA BASE DE DATOS
            Dim BaseDatos As String

            BaseDatos = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
            Dim conexion As OleDbConnection
            conexion = New OleDbConnection(BaseDatos)
            conexion.Open()

            ' Both topic and answer must be non-empty before anything is written.
            If rtxt_TOPICO.Text <> "" And rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA.Text <> "" Then

                'seleccionamos todos los registros de la tabla 
                'AÑADIDO PARA AVISAR DE TÓPICOS CON EL MISMO NOMBRE
                Dim comando As OleDbCommand
                Dim lector As OleDbDataReader
                ' The duplicate check reads topics from the topics table for every PSI and
                ' compares them case-insensitively with UCase. A match only warns, and the message
                ' shows once per matching row.
                comando = New OleDbCommand("SELECT * FROM " &
                    "PSIS_TOPICOS_TABULADOS", conexion)
                lector = comando.ExecuteReader(CommandBehavior.CloseConnection)
                Dim topico As String
                Do While lector.Read() = True
                    topico = lector("topico")

                    If UCase(rtxt_TOPICO.Text) = UCase(topico) Then
                        MsgBox("El tópico ya existe en el listado, aún así lo añado...", Title:="TÓPICO DUPLICADO")
                    End If
                Loop


                ' Main keeps topics and answers in two parallel lists, so index i in one pairs
                ' with index i in the other. Always add to both together.
                Main.lsb_PSIS_TOPICO.Items.Add(rtxt_TOPICO.Text)
                Main.lsb_PSIS_RESPUESTA.Items.Add(rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA.Text)

                'ESCRIBIMOS EN BASE DE DATOS

                Dim comando2 As OleDbCommand
                Dim lector2 As OleDbDataReader
                ' The values bind in the order PSI, topico, respuesta.
                comando2 = New OleDbCommand("INSERT INTO PSIS_TOPICOS_TABULADOS " &
                                "(PSI,topico,respuesta" & ")" &
                                " VALUES (?, ?, ?)", conexion)
                comando2.Parameters.AddWithValue("?", Main.txt_Nombre_PSI.Text)
                comando2.Parameters.AddWithValue("?", rtxt_TOPICO.Text)
                comando2.Parameters.AddWithValue("?", rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA.Text)

                lector2 = comando2.ExecuteReader(CommandBehavior.CloseConnection)
                comando.Dispose()
                comando2.Dispose()
                conexion.Close()
                Me.Close()
            Else
                conexion.Close()
                MsgBox("Tienes que escribir un tópico y una respueta para ese tópico")
            End If


        ElseIf Main.TipoLlamadaAñadirTopicosYRespuestas = "MODIFICAR" Then


            'METODO PARA LA BASE DE DATOS
            Dim BaseDatos As String

            BaseDatos = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
            Dim conexion As OleDbConnection
            conexion = New OleDbConnection(BaseDatos)
            conexion.Open()

            Dim comando5 As OleDbCommand
            Dim lector5 As OleDbDataReader
            ' CInt throws if the label does not hold a number. That happens while the command is
            ' built, so no update runs.
            comando5 = New OleDbCommand("UPDATE PSIS_TOPICOS_TABULADOS SET PSIS_TOPICOS_TABULADOS.psi= ?, " &
                                                                    "topico= ?, " &
                                                                    "respuesta=?" & " WHERE ID = " & CInt(Main.lbl_NRO_DE_TOPICO_EN_BD.Text), conexion)
            ' Only the three SET values are parameters, bound in the order psi, topico, respuesta.
            ' ID is part of the SQL text.
            comando5.Parameters.AddWithValue("?", Main.txt_Nombre_PSI.Text)
            comando5.Parameters.AddWithValue("?", rtxt_TOPICO.Text)
            comando5.Parameters.AddWithValue("?", rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA.Text)

            lector5 = comando5.ExecuteReader(CommandBehavior.CloseConnection)

            'RECOMPONEMOS LOS LISTBOXES DE TOPICO Y RESPUESTAS PARA VER EL CAMBIO DE DATOS SUCEDIDOS. (basta con copiar el código de recuperar usado en Main.vb)

            'Seleccionamos todos los campos relacionados con el PSI mediante sql, leemos los datos y los enviamos al listbox
            Dim comando4 As OleDbCommand
            Dim lector4 As OleDbDataReader

            ' Reloading from the table, rather than editing the lists in place, keeps both Main
            ' lists in table order and still paired.
            comando4 = New OleDbCommand("SELECT * FROM PSIS_TOPICOS_TABULADOS WHERE PSI = ?", conexion)
            comando4.Parameters.AddWithValue("?", Main.txt_Nombre_PSI.Text)
            lector4 = comando4.ExecuteReader(CommandBehavior.CloseConnection)
            Main.lsb_PSIS_TOPICO.Items.Clear()
            Main.lsb_PSIS_RESPUESTA.Items.Clear()
            Do While lector4.Read() = True
                Main.lsb_PSIS_TOPICO.Items.Add(lector4("Topico"))
                Main.lsb_PSIS_RESPUESTA.Items.Add(lector4("Respuesta"))
            Loop
            comando4.Dispose()
            comando5.Dispose()
            conexion.Close()

            'FIN RECOMPONEMOS LOS LISTBOXES CON LA VISTA DE LOS NUEVOS CAMBIOS REALIZADOS EN BASE DE DATOS

            Me.Close()
        End If

    End Sub

    'CANCELAR
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    'KEYPRESS RETURN DEL TÓPICO
    Private Sub rtxt_TOPICO_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles rtxt_TOPICO.KeyPress
        ' The topic box is single-line, so Enter moves on to the answer box.
        If e.KeyChar = Chr(13) Then ' 13 is the ANSI code for the ENTER key
            rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA.Focus()
        End If
    End Sub

    'LOSTFOCUS PARA qUE NO SE ESCRIBA UNA ',' EN EL TÓPICO
    Private Sub rtxt_TOPICO_LostFocus(sender As Object, e As System.EventArgs) Handles rtxt_TOPICO.LostFocus

        ' Only the first forbidden character found is reported, checked in the order ',', '.',
        ' '!', '?'.
        If rtxt_TOPICO.Text.Contains(",") Then
            MsgBox("No está permitido introducir el carácter ',' en un tópico.")
            rtxt_TOPICO.Focus()
        ElseIf rtxt_TOPICO.Text.Contains(".") Then
            MsgBox("No está permitido introducir el carácter '.' en un tópico.")
            rtxt_TOPICO.Focus()
        ElseIf rtxt_TOPICO.Text.Contains("!") Then
            MsgBox("No está permitido introducir el carácter '!' en un tópico.")
            rtxt_TOPICO.Focus()
        ElseIf rtxt_TOPICO.Text.Contains("?") Then
            MsgBox("No está permitido introducir el carácter '?' en un tópico.")
            rtxt_TOPICO.Focus()
        End If

    End Sub

    Private Sub rtxt_TOPICO_TextChanged(sender As System.Object, e As System.EventArgs) Handles rtxt_TOPICO.TextChanged

    End Sub


    'FORMATEA EL TEXTO DEL RICHTEXTBOX DE LA RESPUESTA DEL TÓPICO
    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        DarFormatoTexto()

    End Sub

    'CUANDO SE ACTIVA EL FORM, PONEMOS EL FOCO EN EL CAMPO TÓPICO'
    Private Sub AñadirTopicosYRespuestas_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' Activated fires each time the form becomes active, not only on first show.
        rtxt_TOPICO.Focus()
    End Sub

    Private Sub AñadirTopicosYRespuestas_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA_LostFocus(sender As Object, e As System.EventArgs) Handles rtxt_PSI_AÑADIRTOPICOS_Y_RESPUESTAS_RESPUESTA.LostFocus

    End Sub
End Class
