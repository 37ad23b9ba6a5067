' Keeps the OBJETOS row of the object named in txt_Nombre_Objeto in step with the property
' controls on the Main form. Each checkbox handler shows or hides its matching picture, then
' writes the box's Boolean state into one column; the text and combo handlers write their text
' when focus leaves. Every handler opens its own Jet OLE DB connection to the path in txtBase,
' runs one parameterized UPDATE and closes it, so no connection or command is shared between
' calls. Some checkbox handlers also disable and clear conflicting boxes. Clearing a box raises
' that box's own CheckedChanged, so its handler writes its column before the outer handler writes
' its own. The door combo is refilled from LOCALIDADES and OBJETOS each time it drops down, and
' its text is stored on LostFocus.
Imports System.Data.OleDb
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever Checked changes, whether from a click or from code that sets Checked, such as
    ''' the Interruptor handlers below clearing it. Each such change issues one database write.
    ''' </summary>
    Private Sub chk_Objeto_Cerrado_Con_llave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_Cerrado_Con_llave.CheckedChanged

        ' The picture is updated before any database work, so it mirrors the box after every
        ' change, even if the write that follows fails.
        If chk_Objeto_Cerrado_Con_llave.Checked = True Then
            pic_CERRADO_CON_LLAVE.Visible = True
        Else
            pic_CERRADO_CON_LLAVE.Visible = False
        End If

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        ' txtBase is appended as the Jet Data Source. Every handler in this file builds the same
        ' string, so a change of provider or path has to be made in each one.
        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        ' If the open throws, the exception leaves the handler and no column is written, although
        ' the picture above has already changed.
        Conexion.Open()

        Dim global_Cerrado As Boolean = chk_Objeto_Cerrado_Con_llave.Checked

        ' OLE DB binds ? markers by position, not by name. The first AddWithValue fills SET and
        ' the second fills WHERE, so the names @valor and @nombre are ignored and the Add order
        ' must match the ? order.
        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.cerradoconllave = ? WHERE Nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", global_Cerrado)
        ' Every row whose Nombre equals the textbox text is updated. If none matches, the UPDATE
        ' changes zero rows and raises no error; if two objects share a name, both get the flag.
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        ' The UPDATE runs through ExecuteReader. The returned reader has no rows and is never
        ' read, and the connection is ended by the explicit Close below.
        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' Follows the same steps as the locked handler, writing the comestible column. It changes no
    ''' other boxes.
    ''' </summary>
    Private Sub chk_Objeto_Comestible_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_Comestible.CheckedChanged

        If chk_Objeto_Comestible.Checked = True Then
            pic_COMESTIBLE.Visible = True
        Else
            pic_COMESTIBLE.Visible = False
        End If

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim global_Comestible As Boolean = chk_Objeto_Comestible.Checked

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.comestible = ? WHERE Nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", global_Comestible)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' Besides clicks, this handler runs when either Interruptor handler clears the box. In that
    ''' case it writes entrable = False for the current object.
    ''' </summary>
    Private Sub chk_Objeto_Entrable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_Entrable.CheckedChanged

        If chk_Objeto_Entrable.Checked = True Then
            pic_ENTRABLE.Visible = True
        Else
            pic_ENTRABLE.Visible = False
        End If

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim global_Entrable As Boolean = chk_Objeto_Entrable.Checked

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.entrable = ? WHERE Nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", global_Entrable)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' Follows the same steps, writing llevablepuesto. It enables or clears no other box.
    ''' </summary>
    Private Sub chk_Objeto_Llevable_Puesto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_Llevable_Puesto.CheckedChanged

        If chk_Objeto_Llevable_Puesto.Checked = True Then
            pic_LLEVABLE_PUESTO.Visible = True
        Else
            pic_LLEVABLE_PUESTO.Visible = False
        End If

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim global_Llevable_Puesto As Boolean = chk_Objeto_Llevable_Puesto.Checked

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.llevablepuesto = ? WHERE Nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", global_Llevable_Puesto)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' Follows the same steps, writing the escenario column. It has no interplay with other boxes.
    ''' </summary>
    Private Sub chk_Objeto_Escenario_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_Escenario.CheckedChanged

        If chk_Objeto_Escenario.Checked = True Then
            pic_ESCENARIO.Visible = True
        Else
            pic_ESCENARIO.Visible = False
        End If

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim global_Escenario As Boolean = chk_Objeto_Escenario.Checked

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.escenario = ? WHERE Nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", global_Escenario)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' The Ubicuo handler disables and clears this box. When that clears it, this handler runs and
    ''' writes empujable = False.
    ''' </summary>
    Private Sub chk_Objeto_Empujable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_Empujable.CheckedChanged

        If chk_Objeto_Empujable.Checked = True Then
            pic_EMPUJABLE.Visible = True
        Else
            pic_EMPUJABLE.Visible = False
        End If

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim global_Empujable As Boolean = chk_Objeto_Empujable.Checked

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.empujable = ? WHERE Nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", global_Empujable)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()

    End Sub


    ''' <summary>
    ''' Fijo and Portable exclude each other through the form. Checking one disables and unchecks
    ''' the other, and unchecking it re-enables the other.
    ''' </summary>
    Private Sub chk_Objeto_Fijo_En_El_Sitio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_Fijo_En_El_Sitio.CheckedChanged

        If chk_Objeto_Fijo_En_El_Sitio.Checked = True Then
            pic_FIJO_EN_UN_SITIO.Visible = True
        Else
            pic_FIJO_EN_UN_SITIO.Visible = False
        End If

        ' Setting Portable.Checked to False raises Portable's handler only if the value changes. A
        ' click can only reach this box while Portable is unchecked, because checking Portable
        ' disables it, so that assignment normally fires nothing.
        If chk_Objeto_Fijo_En_El_Sitio.Checked = True Then
            chk_Objeto_Portable.Enabled = False
            chk_Objeto_Portable.Checked = False
        Else
            ' Only Enabled is restored. Portable stays unchecked until it is ticked again.
            chk_Objeto_Portable.Enabled = True
        End If

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim global_Fijo_En_Sitio As Boolean = chk_Objeto_Fijo_En_El_Sitio.Checked

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.fijoenunsitio = ? WHERE Nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", global_Fijo_En_Sitio)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' Mirror of the Fijo handler, with the two boxes swapped and the portable column written.
    ''' </summary>
    Private Sub chk_Objeto_Portable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_Portable.CheckedChanged

        If chk_Objeto_Portable.Checked = True Then
            pic_PORTABLE.Visible = True
        Else
            pic_PORTABLE.Visible = False
        End If

        ' Example: with both boxes unchecked, ticking Portable shows pic_PORTABLE and disables
        ' Fijo. Fijo's Checked stays False, so its handler does not run, and portable = True is
        ' stored.
        If chk_Objeto_Portable.Checked = True Then
            chk_Objeto_Fijo_En_El_Sitio.Enabled = False
            chk_Objeto_Fijo_En_El_Sitio.Checked = False
        Else
            chk_Objeto_Fijo_En_El_Sitio.Enabled = True
        End If

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim global_Portable As Boolean = chk_Objeto_Portable.Checked

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.portable = ? WHERE Nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", global_Portable)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' Follows the same steps, writing the cogido column. It has no effect on other boxes.
    ''' </summary>
    Private Sub chk_Objeto_Cogido_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_Cogido.CheckedChanged

        If chk_Objeto_Cogido.Checked = True Then
            pic_COGIDO.Visible = True
        Else
            pic_COGIDO.Visible = False
        End If

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim global_Cogido As Boolean = chk_Objeto_Cogido.Checked

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.cogido = ? WHERE Nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", global_Cogido)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' Follows the same steps, writing the luminoso column. It has no effect on other boxes.
    ''' </summary>
    Private Sub chk_Objeto_Luminoso_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_Luminoso.CheckedChanged

        If chk_Objeto_Luminoso.Checked = True Then
            pic_LUMINOSO.Visible = True
        Else
            pic_LUMINOSO.Visible = False
        End If

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim global_Luminoso As Boolean = chk_Objeto_Luminoso.Checked

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.luminoso = ? WHERE Nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", global_Luminoso)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' Checking this box disables and clears nine other boxes, the OFF switch among them. Through
    ''' these handlers, ON and OFF therefore cannot both be left checked.
    ''' </summary>
    Private Sub chk_Objeto_Interruptor_ON_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_Interruptor_ON.CheckedChanged

        If chk_Objeto_Interruptor_ON.Checked = True Then
            pic_INTERRUPTORON.Visible = True
        Else
            pic_INTERRUPTORON.Visible = False
        End If

        ' Each cleared box that was checked fires its own handler, in the order listed, and each
        ' handler shown in this file opens its own connection. For example, clearing Ubicuo hides
        ' pic_UBICUO, re-enables Empujable and writes ubicuo = False. All of this happens before
        ' interruptoron is written at the end.
        If chk_Objeto_Interruptor_ON.Checked = True Then
            chk_Objeto_Interruptor_OFF.Enabled = False
            chk_Objeto_Interruptor_OFF.Checked = False
            chk_Objeto_Contenedor.Enabled = False
            chk_Objeto_Contenedor.Checked = False
            chk_Objeto_Ubicuo.Enabled = False
            chk_Objeto_Ubicuo.Checked = False
            chk_Objeto_En_Todas_Partes.Enabled = False
            chk_Objeto_En_Todas_Partes.Checked = False
            chk_Objeto_Entrable.Enabled = False
            chk_Objeto_Entrable.Checked = False
            chk_Objeto_Transparente.Enabled = False
            chk_Objeto_Transparente.Checked = False
            chk_Objeto_Cerrado.Enabled = False
            chk_Objeto_Cerrado.Checked = False
            chk_Objeto_Aperturable.Enabled = False
            chk_Objeto_Aperturable.Checked = False
            chk_Objeto_Cerrado_Con_llave.Enabled = False
            chk_Objeto_Cerrado_Con_llave.Checked = False

        Else
            ' Re-enables the same nine boxes but restores none of their earlier Checked values.
            ' Properties cleared when the switch was turned on stay False in the table.
            chk_Objeto_Interruptor_OFF.Enabled = True
            chk_Objeto_Ubicuo.Enabled = True
            chk_Objeto_En_Todas_Partes.Enabled = True
            chk_Objeto_Contenedor.Enabled = True
            chk_Objeto_Entrable.Enabled = True
            chk_Objeto_Transparente.Enabled = True
            chk_Objeto_Cerrado.Enabled = True
            chk_Objeto_Aperturable.Enabled = True
            chk_Objeto_Cerrado_Con_llave.Enabled = True

        End If

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        ' Written last, after any writes made by the handlers of the boxes cleared above.
        Dim global_Interruptor As Boolean = chk_Objeto_Interruptor_ON.Checked

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.interruptoron = ? WHERE Nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", global_Interruptor)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' Mirror of the ON handler, with the two switches swapped and interruptoroff written instead.
    ''' </summary>
    Private Sub chk_Objeto_Interruptor_OFF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_Interruptor_OFF.CheckedChanged

        If chk_Objeto_Interruptor_OFF.Checked = True Then
            pic_INTERRUPTOROFF.Visible = True
        Else
            pic_INTERRUPTOROFF.Visible = False
        End If

        ' When the change comes from a click, ON is already unchecked, because checking ON
        ' disables this box. The clears that cascade are those of the property boxes.
        If chk_Objeto_Interruptor_OFF.Checked = True Then
            chk_Objeto_Interruptor_ON.Enabled = False
            chk_Objeto_Interruptor_ON.Checked = False
            chk_Objeto_Contenedor.Enabled = False
            chk_Objeto_Contenedor.Checked = False
            chk_Objeto_Ubicuo.Enabled = False
            chk_Objeto_Ubicuo.Checked = False
            chk_Objeto_En_Todas_Partes.Enabled = False
            chk_Objeto_En_Todas_Partes.Checked = False
            chk_Objeto_Entrable.Enabled = False
            chk_Objeto_Entrable.Checked = False
            chk_Objeto_Transparente.Enabled = False
            chk_Objeto_Transparente.Checked = False
            chk_Objeto_Cerrado.Enabled = False
            chk_Objeto_Cerrado.Checked = False
            chk_Objeto_Aperturable.Enabled = False
            chk_Objeto_Aperturable.Checked = False
            chk_Objeto_Cerrado_Con_llave.Enabled = False
            chk_Objeto_Cerrado_Con_llave.Checked = False

        Else
            chk_Objeto_Interruptor_ON.Enabled = True
            chk_Objeto_Ubicuo.Enabled = True
            chk_Objeto_En_Todas_Partes.Enabled = True
            chk_Objeto_Contenedor.Enabled = True
            chk_Objeto_Entrable.Enabled = True
            chk_Objeto_Transparente.Enabled = True
            chk_Objeto_Cerrado.Enabled = True
            chk_Objeto_Aperturable.Enabled = True
            chk_Objeto_Cerrado_Con_llave.Enabled = True

        End If

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim global_Interruptor As Boolean = chk_Objeto_Interruptor_OFF.Checked

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.interruptoroff = ? WHERE Nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", global_Interruptor)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' Ubicuo excludes Empujable in one direction only. Checking it disables and clears Empujable,
    ''' but Empujable's handler places no limit on Ubicuo.
    ''' </summary>
    Private Sub chk_Objeto_Ubicuo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_Ubicuo.CheckedChanged

        If chk_Objeto_Ubicuo.Checked = True Then
            pic_UBICUO.Visible = True
        Else
            pic_UBICUO.Visible = False
        End If

        ' Clearing Empujable runs its handler, which writes empujable = False to the same row
        ' before ubicuo is written below.
        If chk_Objeto_Ubicuo.Checked = True Then
            chk_Objeto_Empujable.Enabled = False
            chk_Objeto_Empujable.Checked = False
        Else
            chk_Objeto_Empujable.Enabled = True
        End If

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim global_Ubicuo As Boolean = chk_Objeto_Ubicuo.Checked

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.ubicuo = ? WHERE Nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", global_Ubicuo)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' Only mirrors the picture and writes entodaspartes. The Interruptor handlers may clear this
    ''' box and so trigger this write.
    ''' </summary>
    Private Sub chk_Objeto_En_Todas_Partes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Objeto_En_Todas_Partes.CheckedChanged


        If chk_Objeto_En_Todas_Partes.Checked = True Then
            pic_EN_TODAS_PARTES.Visible = True
        Else
            pic_EN_TODAS_PARTES.Visible = False
        End If


        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim global_EnTodasPartes As Boolean = chk_Objeto_En_Todas_Partes.Checked

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.entodaspartes = ? WHERE Nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", global_EnTodasPartes)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' Runs on every LostFocus, even if the text did not change, so tabbing through the box
    ''' rewrites the stored value.
    ''' </summary>
    Private Sub txt_Objeto_Capacidad_De_Carga_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Objeto_Capacidad_De_Carga.LostFocus

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.numerocapacidaddecarga = ? WHERE OBJETOS.nombre = ?", Conexion)
        ' The text goes in as a string parameter, and converting it to the column's type is left
        ' to the database. Text the database rejects makes the command raise an OleDbException,
        ' which is caught below.
        Cmd.Parameters.AddWithValue("@valor", txt_Objeto_Capacidad_De_Carga.Text)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        ' The only Try in this file. An OleDbException's message is shown to the user, and Finally
        ' disposes the command and closes the connection in every case. Other exception types are
        ' not caught.
        Try
            Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Catch ex As OleDbException
            MsgBox(ex.Message)
        Finally
            Cmd.Dispose()
            Conexion.Close()
        End Try

    End Sub

    ''' <summary>
    ''' The list is rebuilt from the database each time it drops down, so it reflects rows added
    ''' elsewhere since the last opening.
    ''' </summary>
    Private Sub cbo_PUERTA_CON_LLAVE_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_PUERTA_CON_LLAVE.DropDown

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        ' Concatenating True yields the text True, so the query reads WHERE PUERTA = True, a
        ' Boolean literal that Jet accepts. No parameter is needed because the value is fixed.
        Dim Cmd As New OleDbCommand("SELECT * FROM LOCALIDADES WHERE PUERTA = " & True, Conexion)

        Dim Datos As OleDbDataReader = Cmd.ExecuteReader()
        ' The list is cleared after the query runs but before any rows are added, so items do not
        ' pile up across openings.
        cbo_PUERTA_CON_LLAVE.Items.Clear()

        Do While Datos.Read()
            ' Localities come first, then containers. A name found in both tables appears twice,
            ' since duplicates are not filtered.
            cbo_PUERTA_CON_LLAVE.Items.Add(Datos.Item("NombreLocalidad").ToString)
        Loop
        ' The first reader must be closed before the second command executes, because an
        ' OleDbConnection serves only one open reader at a time.
        Datos.Close()

        Dim Cmd_Cofres As New OleDbCommand("SELECT * FROM OBJETOS WHERE contenedor = " & True, Conexion)
        ' With CloseConnection, closing this reader also closes the connection, so the
        ' Conexion.Close further down is a harmless repeat.
        Dim ObjetoQueAbrir_Datos As OleDbDataReader = Cmd_Cofres.ExecuteReader(CommandBehavior.CloseConnection)

        Do While ObjetoQueAbrir_Datos.Read()
            cbo_PUERTA_CON_LLAVE.Items.Add(ObjetoQueAbrir_Datos.Item("Nombre").ToString)
        Loop
        ObjetoQueAbrir_Datos.Close()
        Cmd_Cofres.Dispose()

        Cmd.Dispose()
        Conexion.Close()

    End Sub


    ''' <summary>
    ''' Stores the combo's Text, which may be typed by hand as well as picked from the list. It is
    ''' written on every focus loss without being checked against the list items.
    ''' </summary>
    Private Sub cbo_PUERTA_CON_LLAVE_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_PUERTA_CON_LLAVE.LostFocus

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim Cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.puerta = ? WHERE OBJETOS.nombre = ?", Conexion)
        Cmd.Parameters.AddWithValue("@valor", cbo_PUERTA_CON_LLAVE.Text)
        Cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = Cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' Chr(34) and Chr(39) are the double and single quote. Both are stripped, and the cleaned text
    ''' is put back in the box, so what the user sees matches what is stored.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Taking_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Objeto_Instead_Taking.LostFocus
        txt_Objeto_Instead_Taking.Text = Replace(txt_Objeto_Instead_Taking.Text, Chr(34), "")
        txt_Objeto_Instead_Taking.Text = Replace(txt_Objeto_Instead_Taking.Text, Chr(39), "")

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        ' The four Instead handlers differ only in the textbox and the column,
        ' Objeto_Instead_Coger here. They write even when the text has not changed.
        Dim cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Coger = ? WHERE OBJETOS.nombre = ?", Conexion)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Taking.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()

        Conexion.Close()


    End Sub

    ''' <summary>
    ''' Same quote stripping and write as the handler above, for the Objeto_Instead_Dejar column.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Droping_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Objeto_Instead_Droping.LostFocus
        txt_Objeto_Instead_Droping.Text = Replace(txt_Objeto_Instead_Droping.Text, Chr(34), "")
        txt_Objeto_Instead_Droping.Text = Replace(txt_Objeto_Instead_Droping.Text, Chr(39), "")

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Dejar = ? WHERE OBJETOS.nombre = ?", Conexion)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Droping.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' Same quote stripping and write, for the Objeto_Instead_Comer column.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Eating_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Objeto_Instead_Eating.LostFocus
        txt_Objeto_Instead_Eating.Text = Replace(txt_Objeto_Instead_Eating.Text, Chr(34), "")
        txt_Objeto_Instead_Eating.Text = Replace(txt_Objeto_Instead_Eating.Text, Chr(39), "")

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Comer = ? WHERE OBJETOS.nombre = ?", Conexion)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Eating.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()

        Conexion.Close()

    End Sub

    ''' <summary>
    ''' Same quote stripping and write, for the Objeto_Instead_Beber column. Assigning Text here
    ''' raises TextChanged but does not raise LostFocus again.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Drinking_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Objeto_Instead_Drinking.LostFocus
        txt_Objeto_Instead_Drinking.Text = Replace(txt_Objeto_Instead_Drinking.Text, Chr(34), "")
        txt_Objeto_Instead_Drinking.Text = Replace(txt_Objeto_Instead_Drinking.Text, Chr(39), "")

        Dim Conexion As OleDbConnection

        Dim strConexion As String

        strConexion = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase

        Conexion = New OleDbConnection(strConexion)

        Conexion.Open()

        Dim cmd As New OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Beber = ? WHERE OBJETOS.nombre = ?", Conexion)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Drinking.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)

        Dim Datos As OleDbDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()

        Conexion.Close()

    End Sub

End Class
