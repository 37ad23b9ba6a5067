' Edits the LOCALIDADES table of the Jet database whose path is in txtBase, straight from this
' form's controls: the name, the boolean flags and the links between rows. Each handler opens its
' own OleDb connection, runs its statements and closes it, so no connection is kept between
' events. For each linking combo, the DropDown handler refills the list from the table and stores
' the combo's current text in ValorAnteriorDelCombo. The SelectionChangeCommitted handler then
' writes the chosen row's ID into the current row (ID taken from txt_ID) and the current ID into
' the paired column of the chosen row. The pairs are NW/SE, N/S, NE/SW, W/E and entrar/salir, and
' SoltarSalidaInversaAnterior releases the previously linked row first.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Private Sub txt_LOCALIDAD_NOMBRE_LostFocus(sender As Object, e As System.EventArgs) Handles txt_LOCALIDAD_NOMBRE.LostFocus

        ' Both quote characters are removed before saving, so a typed name such as ab"c'd is
        ' stored as abcd. If this changes the text, TextChanged fires again here, before the
        ' UPDATE below runs.
        txt_LOCALIDAD_NOMBRE.Text = Replace(txt_LOCALIDAD_NOMBRE.Text, """", "")
        txt_LOCALIDAD_NOMBRE.Text = Replace(txt_LOCALIDAD_NOMBRE.Text, "'", "")

        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        ' OleDb binds "?" placeholders by position, not by name, so the name must be added before
        ' the ID. The row is found by the number in txt_ID, so CInt fails unless a localidad with
        ' a numeric ID is loaded.
        Dim mySQL As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.NombreLocalidad = ? WHERE LOCALIDADES.ID = ?", cnPracticas)
        mySQL.Parameters.AddWithValue("?", txt_LOCALIDAD_NOMBRE.Text)
        mySQL.Parameters.AddWithValue("?", CInt(txt_ID.Text))
        Dim myReader As OleDb.OleDbDataReader
        ' The UPDATE returns no rows; this reader is only replaced by the SELECT reader below.
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)
        mySQL.Dispose()

        'Necesario para actualizar los combobox con los nuevos valores
        mySQL = New OleDb.OleDbCommand("SELECT * FROM LOCALIDADES", cnPracticas)
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)
        ' The list is rebuilt from the table after the save, so the renamed entry shows its new
        ' stored text.
        lst_LOCALIDADES.Items.Clear()
        While myReader.Read
            lst_LOCALIDADES.Items.Add(myReader.Item("NombreLocalidad").ToString)
        End While
        mySQL.Dispose()

        cnPracticas.Close()

    End Sub

    Private Sub txt_LOCALIDAD_NOMBRE_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_LOCALIDAD_NOMBRE.TextChanged
        ' This runs on every keystroke and copies the text into txt_LOCALIDAD_ACTUAL and into the
        ' textbox on the InsteadLocalidades form, which stay in step with what is typed.
        txt_LOCALIDAD_ACTUAL.Text = txt_LOCALIDAD_NOMBRE.Text

        InsteadLocalidades.txt_NOMBRE_LOCALIDAD_EN_INSTEAD.Text = txt_LOCALIDAD_NOMBRE.Text

        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        Dim mySQL As New OleDb.OleDbCommand("SELECT * FROM LOCALIDADES", cnPracticas)
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)
        ' The list is rebuilt as an empty entry, then "here", then every NombreLocalidad. The
        ' names come from the table, and the rename is saved only in the LostFocus handler, so a
        ' name being typed does not appear here until focus leaves the box.
        cbo_LOCALIZACION_OBJETO.Items.Clear()
        Me.cbo_LOCALIZACION_OBJETO.Items.Add("")
        Me.cbo_LOCALIZACION_OBJETO.Items.Add("here")
        While myReader.Read
            Me.cbo_LOCALIZACION_OBJETO.Items.Add(myReader.Item("NombreLocalidad").ToString)
        End While
        mySQL.Dispose()

        cnPracticas.Close()
    End Sub

    Private Sub cbo_NW_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cbo_NW.SelectionChangeCommitted
        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()


        ' Because cbo_NW_KeyPress discards typed keys, this text is always one of the listed
        ' entries, either a stored name or the leading empty entry.
        Dim strNuevoValor As String = cbo_NW.SelectedItem.ToString
        Dim mySQL As New OleDb.OleDbCommand("SELECT * FROM LOCALIDADES WHERE NOMBRELOCALIDAD = ?", cnPracticas)
        mySQL.Parameters.AddWithValue("?", strNuevoValor)
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)

        Dim strResultado As String = ""
        'sacamos el ID que corresponde a ese nombre
        While myReader.Read
            ' The ID is read from the first column of each matching row. If several rows share the
            ' name, the last row read wins. Choosing the empty entry matches nothing, so
            ' strResultado stays "" and the branches below clear the link instead of setting it.
            strResultado = myReader.GetValue(0).ToString
        End While

        Dim strValor As String = strResultado 'Id que corresponde al nombre
        ' This is the ID of the row being edited, and every write below that targets "this" row
        ' uses it.
        Dim intId As Integer = CInt(txt_ID.Text) 'Id de la localidad actual

        'Hacemos las actualizaciones correspondientes


        If strValor = "" Then
            ' With no target, the current row's NW becomes null. Otherwise the target's ID is
            ' written as a number straight into the SQL text.
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.NW = null WHERE ID = " & intId, cnPracticas)
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        Else
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.NW = " & strValor & " WHERE ID = " & intId, cnPracticas)
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        End If
        If strValor = "" Then
            ' In the clearing branch, SE is nulled on the row named by ValorAnteriorDelCombo
            ' whatever it holds. The setting branch only nulls it when it still equals intId.
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.SE = null WHERE NombreLocalidad = ?", cnPracticas)
            cmdActualizar.Parameters.AddWithValue("?", If(ValorAnteriorDelCombo, ""))
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        Else
            ' Example: current ID 7 points NW at a row previously named B, and the user picks a
            ' row with ID 12. B's SE is nulled if it is 7, row 12 gets SE = 7, and row 7 already
            ' got NW = 12 above.
            SoltarSalidaInversaAnterior(cnPracticas, "SE", intId)
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.SE = " & intId & " WHERE ID = " & strValor, cnPracticas)
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        End If
        mySQL.Dispose()
        cnPracticas.Close()
    End Sub

    ''' <summary>
    ''' Before an exit is pointed at another room, the room it led to before, named in
    ''' ValorAnteriorDelCombo, loses its reverse exit if that exit still leads back here.
    ''' </summary>
    Private Sub SoltarSalidaInversaAnterior(Conexion As OleDb.OleDbConnection, Inversa As String, IdActual As Integer)
        ' Inversa becomes part of the column name in the SQL text rather than a parameter. The
        ' callers in this class pass only the literals SE, S, SW, E and salir. The two "?" are
        ' filled in order: first the previous name, then the current ID.
        Dim cmdLimpiar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES." & Inversa & " = null WHERE NombreLocalidad = ? AND LOCALIDADES." & Inversa & " = ?", Conexion)
        cmdLimpiar.Parameters.AddWithValue("?", If(ValorAnteriorDelCombo, ""))
        cmdLimpiar.Parameters.AddWithValue("?", IdActual)
        ' Only rows matching both the name and the back-link are changed, so a previous target
        ' that now points elsewhere is left alone.
        cmdLimpiar.ExecuteNonQuery()
        cmdLimpiar.Dispose()
    End Sub

    Private Sub ToolStripButtonNUEVALOCALIDAD_Click_1(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonNUEVALOCALIDAD.Click

        ' The toolbar button and the menu item below both go through CrearNuevaLocalidad, so
        ' creating a localidad behaves the same from either.
        Call CrearNuevaLocalidad()
    End Sub

    Private Sub CrearNuevaLocalidadToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CrearNuevaLocalidadToolStripMenuItem.Click
        Call CrearNuevaLocalidad()

    End Sub

    Private Sub ComandosDeTesteoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ComandosDeTesteoToolStripMenuItem.Click
        ' ShowDialog is modal, so the form waits here until AyudaTesteo is closed.
        AyudaTesteo.ShowDialog()
    End Sub

    Private Sub lst_LOCALIDADES_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lst_LOCALIDADES.SelectedIndexChanged
        ' Every change of selection in the list reloads the editor fields through
        ' CargarLaBaseDeDatosDesdeListboxLocalidades.
        Call CargarLaBaseDeDatosDesdeListboxLocalidades()

    End Sub

    Private Sub chk_PUERTA_Click(sender As System.Object, e As System.EventArgs) Handles chk_PUERTA.Click

        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        Dim strLocalidad As String = txt_LOCALIDAD_NOMBRE.Text
        ' A CheckBox toggles Checked before raising Click, so this value is the state the user has
        ' just set.
        Dim boolValor As Boolean = chk_PUERTA.Checked
        ' VB turns the Boolean into the text True or False, which Jet reads as a literal. The row
        ' is matched by its name, not by txt_ID, so every row with that name gets the value.
        Dim mySQL As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.puerta = " & boolValor & " WHERE NombreLocalidad = ?", cnPracticas)
        mySQL.Parameters.AddWithValue("?", strLocalidad)
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)
        mySQL.Dispose()

        '*********************************************** seccion combo puerta con llave ************************************************

        mySQL = New OleDb.OleDbCommand("SELECT * FROM LOCALIDADES WHERE PUERTA = " & True, cnPracticas)
        ' After the flag changes, cbo_PUERTA_CON_LLAVE is refilled with the names of all rows
        ' whose PUERTA is true, so it tracks the flag just saved.
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)
        cbo_PUERTA_CON_LLAVE.Items.Clear()
        While myReader.Read
            cbo_PUERTA_CON_LLAVE.Items.Add(myReader.Item("NombreLocalidad").ToString)
        End While
        mySQL.Dispose()

        cnPracticas.Close()


    End Sub

    Private Sub chk_OSCURA_Click(sender As System.Object, e As System.EventArgs) Handles chk_OSCURA.Click

        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        Dim strLocalidad As String = txt_LOCALIDAD_NOMBRE.Text
        Dim boolValor As Boolean = chk_OSCURA.Checked
        ' This follows the same name-matched pattern as the PUERTA flag, but no list depends on
        ' this column, so nothing is refilled.
        Dim mySQL As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.oscura = " & boolValor & " WHERE NombreLocalidad = ?", cnPracticas)
        mySQL.Parameters.AddWithValue("?", strLocalidad)
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)
        mySQL.Dispose()

        cnPracticas.Close()

    End Sub

    Private Sub chk_PUERTA_NO_APERTURABLE_Click(sender As System.Object, e As System.EventArgs) Handles chk_PUERTA_NO_APERTURABLE.Click


        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        Dim strLocalidad As String = txt_LOCALIDAD_NOMBRE.Text
        Dim boolValor As Boolean = chk_PUERTA_NO_APERTURABLE.Checked
        ' The flag is saved before the dependent boxes below are written, and the connection is
        ' closed first because each called handler opens its own.
        Dim mySQL As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.no_aperturable = " & boolValor & " WHERE NombreLocalidad = ?", cnPracticas)
        mySQL.Parameters.AddWithValue("?", strLocalidad)
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)
        mySQL.Dispose()

        cnPracticas.Close()

        ' Ticking it unticked these three on screen (CheckedChanged); they are saved so too.
        If boolValor Then
            ' Each called handler reads its own checkbox, not this one, so what it saves is
            ' whatever that box now shows. The sender and e passed on are this event's own.
            chk_PUERTA_ABIERTA_Click(sender, e)
            chk_PUERTA_CON_CERROJO_Click(sender, e)
            chk_PUERTA_PUESTO_EL_CERROJO_Click(sender, e)
        End If

    End Sub

    Private Sub chk_PUERTA_ABIERTA_Click(sender As System.Object, e As System.EventArgs) Handles chk_PUERTA_ABIERTA.Click


        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        Dim strLocalidad As String = txt_LOCALIDAD_NOMBRE.Text
        Dim boolValor As Boolean = chk_PUERTA_ABIERTA.Checked
        ' The row is matched by name like the other flags, so a rename not yet saved by LostFocus
        ' would match no row.
        Dim mySQL As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.abierta = " & boolValor & " WHERE NombreLocalidad = ?", cnPracticas)
        mySQL.Parameters.AddWithValue("?", strLocalidad)
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)
        mySQL.Dispose()

        cnPracticas.Close()

        ' Ticking it unticked PUESTO_EL_CERROJO on screen; it is saved so too.
        If boolValor Then chk_PUERTA_PUESTO_EL_CERROJO_Click(sender, e)

    End Sub

    Private Sub chk_PUERTA_PUESTO_EL_CERROJO_Click(sender As System.Object, e As System.EventArgs) Handles chk_PUERTA_PUESTO_EL_CERROJO.Click

        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        Dim strLocalidad As String = txt_LOCALIDAD_NOMBRE.Text
        ' ABIERTA and this handler call each other only when their own box is ticked. The called
        ' one sees its box already unticked and so does not call back, which keeps the pair from
        ' looping.
        Dim boolValor As Boolean = chk_PUERTA_PUESTO_EL_CERROJO.Checked
        Dim mySQL As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.Puesto_El_Cerrojo = " & boolValor & " WHERE NombreLocalidad = ?", cnPracticas)
        mySQL.Parameters.AddWithValue("?", strLocalidad)
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)
        mySQL.Dispose()

        cnPracticas.Close()

        ' Ticking it unticked ABIERTA on screen; it is saved so too.
        If boolValor Then chk_PUERTA_ABIERTA_Click(sender, e)

    End Sub

    Private Sub cbo_NW_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cbo_NW.KeyPress
        ' Setting KeyChar to Nothing swallows every typed key, so cbo_NW can change only by
        ' choosing a listed item.
        e.KeyChar = Nothing
    End Sub

    Private Sub cbo_N_DropDown(sender As Object, e As System.EventArgs) Handles cbo_N.DropDown
        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        'solamente rellena el primer combo con las opciones existentes
        Dim mySQL As New OleDb.OleDbCommand("SELECT * FROM LOCALIDADES", cnPracticas)
        Dim myReader As OleDb.OleDbDataReader
        ' This reader stays open while the COUNT command below runs on the same connection, and
        ' the loop then reads from it.
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)

        Dim strSQL As String
        strSQL = "SELECT COUNT (*) FROM LOCALIDADES"
        Dim myCommand As New OleDb.OleDbCommand(strSQL, cnPracticas)
        ' The row count sets how many passes the loop makes.
        Dim conCounting As Integer = myCommand.ExecuteScalar()
        cbo_N.Items.Clear()

        Me.cbo_N.Items.Add("")
        ' The loop runs from 0 to conCounting, one pass more than there are rows. With 3 rows it
        ' makes 4 passes: the first 3 add the second column of each row, and on the 4th Read finds
        ' nothing, so GetValue raises an error, the Add is skipped, and the list ends up holding
        ' the empty entry plus 3 names.
        For x As Integer = 0 To conCounting
            ' Once run, On Error Resume Next stays in force for the rest of the procedure, so
            ' errors in the Dispose, Close and assignment lines below are skipped silently too.
            On Error Resume Next
            myReader.Read()
            Me.cbo_N.Items.Add(myReader.GetValue(1).ToString)
        Next
        mySQL.Dispose()
        myCommand.Dispose()
        cnPracticas.Close()
        ' This is stored when the list opens, before the user picks, so the
        ' SelectionChangeCommitted handler still knows which row the link pointed to before the
        ' change.
        ValorAnteriorDelCombo = cbo_N.Text


    End Sub

    Private Sub cbo_N_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cbo_N.SelectionChangeCommitted
        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        'En strNuevoValor ponemos el valor de la direccion que se quiere poner en la localidad actual
        Dim strNuevoValor As String = cbo_N.SelectedItem.ToString
        Dim mySQL As New OleDb.OleDbCommand("SELECT * FROM LOCALIDADES WHERE NOMBRELOCALIDAD = ?", cnPracticas)
        mySQL.Parameters.AddWithValue("?", strNuevoValor)
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)

        Dim strResultado As String = ""
        'sacamos el ID que corresponde a ese nombre

        While myReader.Read
            ' As in the NW handler, the last row with the chosen name gives the ID, and the empty
            ' entry leaves it "".
            strResultado = myReader.GetValue(0).ToString

        End While

        Dim strValor As String = strResultado 'Id que corresponder al nombre
        Dim intId As Integer = CInt(txt_ID.Text) 'Id de la localidad actual

        'Hacemos las actualizaciones correspondientes

        If strValor = "" Then
            ' Here the current row's N is set or cleared, and S on the other row is the paired
            ' column handled next.
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.N = null WHERE ID = " & intId, cnPracticas)
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        Else
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.N = " & strValor & " WHERE ID = " & intId, cnPracticas)
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        End If
        If strValor = "" Then
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.S = null WHERE NombreLocalidad = ?", cnPracticas)
            cmdActualizar.Parameters.AddWithValue("?", If(ValorAnteriorDelCombo, ""))
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        Else
            ' The old target's S is released before the new target is set. Releasing first means
            ' that re-choosing the same target still ends with S equal to intId.
            SoltarSalidaInversaAnterior(cnPracticas, "S", intId)
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.S = " & intId & " WHERE ID = " & strValor, cnPracticas)
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        End If
        mySQL.Dispose()

        cnPracticas.Close()
    End Sub

    Private Sub cbo_NE_DropDown(sender As Object, e As System.EventArgs) Handles cbo_NE.DropDown
        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        'solamente rellena el primer combo con las opciones existentes
        Dim mySQL As New OleDb.OleDbCommand("SELECT * FROM LOCALIDADES", cnPracticas)
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)

        Dim strSQL As String
        strSQL = "SELECT COUNT (*) FROM LOCALIDADES"
        Dim myCommand As New OleDb.OleDbCommand(strSQL, cnPracticas)
        ' This is the same count-driven refill as cbo_N, with the extra final pass absorbed by On
        ' Error Resume Next.
        Dim conCounting As Integer = myCommand.ExecuteScalar()
        cbo_NE.Items.Clear()

        Me.cbo_NE.Items.Add("")
        For x As Integer = 0 To conCounting
            On Error Resume Next
            myReader.Read()
            Me.cbo_NE.Items.Add(myReader.GetValue(1).ToString)
        Next
        mySQL.Dispose()
        myCommand.Dispose()
        cnPracticas.Close()
        ' This is the previous NE target, which cbo_NE_SelectionChangeCommitted uses to clear or
        ' release SW.
        ValorAnteriorDelCombo = cbo_NE.Text

    End Sub

    Private Sub cbo_NE_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cbo_NE.SelectionChangeCommitted
        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        Dim strNuevoValor As String = cbo_NE.SelectedItem.ToString
        Dim mySQL As New OleDb.OleDbCommand("SELECT * FROM LOCALIDADES WHERE NOMBRELOCALIDAD = ?", cnPracticas)
        mySQL.Parameters.AddWithValue("?", strNuevoValor)
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)

        Dim strResultado As String = ""
        'sacamos el ID que corresponde a ese nombre
        While myReader.Read
            strResultado = myReader.GetValue(0).ToString
        End While

        Dim strValor As String = strResultado 'Id que corresponde al nombre
        Dim intId As Integer = CInt(txt_ID.Text) 'Id de la localidad actual

        'Hacemos las actualizaciones correspondientes


        If strValor = "" Then
            ' NE lives on the current row, and its pair SW is written on the chosen row below.
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.NE = null WHERE ID = " & intId, cnPracticas)
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        Else
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.NE = " & strValor & " WHERE ID = " & intId, cnPracticas)
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        End If
        If strValor = "" Then
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.SW = null WHERE NombreLocalidad = ?", cnPracticas)
            cmdActualizar.Parameters.AddWithValue("?", If(ValorAnteriorDelCombo, ""))
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        Else
            ' SW on the previously chosen row is nulled only if it still points at intId, and then
            ' the new target's SW is set to intId.
            SoltarSalidaInversaAnterior(cnPracticas, "SW", intId)
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.SW = " & intId & " WHERE ID = " & strValor, cnPracticas)
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        End If

        mySQL.Dispose()
        cnPracticas.Close()
    End Sub

    Private Sub cbo_W_DropDown(sender As Object, e As System.EventArgs) Handles cbo_W.DropDown
        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        'solamente rellena el primer combo con las opciones existentes
        Dim mySQL As New OleDb.OleDbCommand("SELECT * FROM LOCALIDADES", cnPracticas)
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)

        Dim strSQL As String
        strSQL = "SELECT COUNT (*) FROM LOCALIDADES"
        Dim myCommand As New OleDb.OleDbCommand(strSQL, cnPracticas)
        ' The refill runs every time the list opens, so rows added since the last opening appear.
        Dim conCounting As Integer = myCommand.ExecuteScalar()
        cbo_W.Items.Clear()

        Me.cbo_W.Items.Add("")
        For x As Integer = 0 To conCounting
            On Error Resume Next
            myReader.Read()
            Me.cbo_W.Items.Add(myReader.GetValue(1).ToString)
        Next
        mySQL.Dispose()
        myCommand.Dispose()
        cnPracticas.Close()
        ' This is the previous W target, read by cbo_W_SelectionChangeCommitted.
        ValorAnteriorDelCombo = cbo_W.Text

    End Sub

    Private Sub cbo_W_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cbo_W.SelectionChangeCommitted
        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        'En strNuevoValor ponemos el valor de la direccion que se quiere poner en la localidad actual
        Dim strNuevoValor As String = cbo_W.SelectedItem.ToString
        Dim mySQL As New OleDb.OleDbCommand("SELECT * FROM LOCALIDADES WHERE NOMBRELOCALIDAD = ?", cnPracticas)
        mySQL.Parameters.AddWithValue("?", strNuevoValor)
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)

        Dim strResultado As String = ""
        'sacamos el ID que corresponde a ese nombre
        While myReader.Read
            strResultado = myReader.GetValue(0).ToString
        End While

        Dim strValor As String = strResultado 'Id que corresponde al nombre
        Dim intId As Integer = CInt(txt_ID.Text) 'Id de la localidad actual

        If strValor = "" Then
            ' W on the current row and E on the chosen row are kept as a pair.
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.W = null WHERE ID = " & intId, cnPracticas)
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        Else
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.W = " & strValor & " WHERE ID = " & intId, cnPracticas)
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        End If
        If strValor = "" Then
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.E = null WHERE NombreLocalidad = ?", cnPracticas)
            cmdActualizar.Parameters.AddWithValue("?", If(ValorAnteriorDelCombo, ""))
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        Else
            ' Example: current ID 4 had W pointing at a row named C, and a row with ID 9 is
            ' chosen. C's E is nulled if it is 4, row 9 gets E = 4, and row 4 gets W = 9.
            SoltarSalidaInversaAnterior(cnPracticas, "E", intId)
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.E = " & intId & " WHERE ID = " & strValor, cnPracticas)
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        End If

        mySQL.Dispose()
        cnPracticas.Close()
    End Sub

    Private Sub cbo_ENTRAR_DropDown(sender As Object, e As System.EventArgs) Handles cbo_ENTRAR.DropDown
        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        'solamente rellena el primer combo con las opciones existentes
        Dim mySQL As New OleDb.OleDbCommand("SELECT * FROM LOCALIDADES", cnPracticas)
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)

        Dim strSQL As String
        strSQL = "SELECT COUNT (*) FROM LOCALIDADES"
        Dim myCommand As New OleDb.OleDbCommand(strSQL, cnPracticas)
        Dim conCounting As Integer = myCommand.ExecuteScalar()
        cbo_ENTRAR.Items.Clear()

        Me.cbo_ENTRAR.Items.Add("")
        For x As Integer = 0 To conCounting
            On Error Resume Next
            myReader.Read()
            Me.cbo_ENTRAR.Items.Add(myReader.GetValue(1).ToString)
        Next
        mySQL.Dispose()
        myCommand.Dispose()
        cnPracticas.Close()
        ' This is the previous entrar target, which the next handler uses to clear or release
        ' salir.
        ValorAnteriorDelCombo = cbo_ENTRAR.Text

    End Sub

    Private Sub cbo_ENTRAR_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cbo_ENTRAR.SelectionChangeCommitted
        Dim strBase As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cnPracticas As New OleDb.OleDbConnection(strBase)
        cnPracticas.Open()

        'En strNuevoValor ponemos el valor de la direccion que se quiere poner en la localidad actual

        Dim strNuevoValor As String = cbo_ENTRAR.SelectedItem.ToString
        Dim mySQL As New OleDb.OleDbCommand("SELECT * FROM LOCALIDADES WHERE NOMBRELOCALIDAD = ?", cnPracticas)
        mySQL.Parameters.AddWithValue("?", strNuevoValor)
        Dim myReader As OleDb.OleDbDataReader
        myReader = mySQL.ExecuteReader(CommandBehavior.CloseConnection)

        Dim strResultado As String = ""
        'sacamos el ID que corresponde a ese nombre
        While myReader.Read
            strResultado = myReader.GetValue(0).ToString
        End While

        Dim strValor As String = strResultado 'Id que corresponde al nombre
        Dim intId As Integer = CInt(txt_ID.Text) 'Id de la localidad actual

        'Hacemos las actualizaciones correspondientes

        If strValor = "" Then
            ' Unlike the compass pairs, this links entrar on the current row with salir on the
            ' chosen row, using the same set, release and clear steps.
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.entrar = null WHERE ID = " & intId, cnPracticas)
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        Else
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.entrar = " & strValor & " WHERE ID = " & intId, cnPracticas)
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        End If
        If strValor = "" Then
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.salir = null WHERE NombreLocalidad = ?", cnPracticas)
            cmdActualizar.Parameters.AddWithValue("?", If(ValorAnteriorDelCombo, ""))
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        Else
            ' salir on the previously chosen row is released only if it still leads back to intId,
            ' before the new row's salir is set.
            SoltarSalidaInversaAnterior(cnPracticas, "salir", intId)
            Dim cmdActualizar As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.salir = " & intId & " WHERE ID = " & strValor, cnPracticas)
            Dim readerActualizar As OleDb.OleDbDataReader = cmdActualizar.ExecuteReader(CommandBehavior.SingleRow)
            cmdActualizar.Dispose()
        End If
        mySQL.Dispose()
        cnPracticas.Close()
    End Sub

End Class
