' Windows Forms event handlers on the Main form that keep dependent controls consistent and save
' each edit straight away to the Jet/Access database whose path is in txtBase. The handlers fall
' into three groups: door checkboxes for the location named in txt_LOCALIDAD_NOMBRE; banner,
' status-line and genre settings stored in the INICIO table; and properties of the object named in
' txt_Nombre_Objeto, stored in OBJETOS. Each saving handler opens its own connection, runs one
' UPDATE and closes it, so the only shared state is txtBase and the form's controls. Because
' setting Checked or Text in code raises the other controls' change events, one user action can
' run several handlers and several UPDATEs.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enforces the door rule in the UI only; nothing is written to the database here. Checking the
    ''' box hides and clears the open, has-bolt and bolted options. Unchecking it shows all three
    ''' again, which are then unchecked because they were cleared earlier.
    ''' </summary>
    Private Sub chk_PUERTA_NO_APERTURABLE_CheckedChanged(sender As Object, e As EventArgs) Handles chk_PUERTA_NO_APERTURABLE.CheckedChanged
        If chk_PUERTA_NO_APERTURABLE.Checked Then
            chk_PUERTA_ABIERTA.Visible = False
            ' Clearing ABIERTA raises its CheckedChanged, which makes PUESTO_EL_CERROJO visible
            ' again. The hide further down runs afterwards, so PUESTO_EL_CERROJO still ends up
            ' hidden.
            chk_PUERTA_ABIERTA.Checked = False
            chk_PUERTA_CON_CERROJO.Visible = False
            ' CON_CERROJO saves through its Click handler, and setting Checked in code does not
            ' raise Click, so this clear is not written to LOCALIDADES.
            chk_PUERTA_CON_CERROJO.Checked = False
            chk_PUERTA_PUESTO_EL_CERROJO.Visible = False
            chk_PUERTA_PUESTO_EL_CERROJO.Checked = False
        End If
        If Not chk_PUERTA_NO_APERTURABLE.Checked Then
            chk_PUERTA_ABIERTA.Visible = True
            chk_PUERTA_CON_CERROJO.Visible = True
            chk_PUERTA_PUESTO_EL_CERROJO.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Open and bolted are exclusive. Checking ABIERTA hides and clears PUESTO_EL_CERROJO, and
    ''' unchecking it shows that box again; the next handler does the same in the other direction.
    ''' </summary>
    Private Sub chk_PUERTA_ABIERTA_CheckedChanged(sender As Object, e As EventArgs) Handles chk_PUERTA_ABIERTA.CheckedChanged
        If chk_PUERTA_ABIERTA.Checked Then
            chk_PUERTA_PUESTO_EL_CERROJO.Visible = False
            chk_PUERTA_PUESTO_EL_CERROJO.Checked = False
        End If
        If Not chk_PUERTA_ABIERTA.Checked Then
            chk_PUERTA_PUESTO_EL_CERROJO.Visible = True
        End If
    End Sub
    Private Sub chk_PUERTA_PUESTO_EL_CERROJO_CheckedChanged(sender As Object, e As EventArgs) Handles chk_PUERTA_PUESTO_EL_CERROJO.CheckedChanged
        If chk_PUERTA_PUESTO_EL_CERROJO.Checked Then
            chk_PUERTA_ABIERTA.Visible = False
            chk_PUERTA_ABIERTA.Checked = False
        End If
        If Not chk_PUERTA_PUESTO_EL_CERROJO.Checked Then
            chk_PUERTA_ABIERTA.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Shows the banner text box only while the flag is checked, then stores the flag in
    ''' INICIO.chk_bannertext. The UPDATE has no WHERE clause, so it applies to every row of INICIO.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Banner_text.CheckedChanged
        If chk_Banner_text.Checked = True Then
            rtxt_Banner_Text.Visible = True
        ElseIf chk_Banner_text.Checked = False Then
            rtxt_Banner_Text.Visible = False
        End If
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim final As Boolean
        final = chk_Banner_text.Checked
        ' The Boolean is concatenated into the SQL text, so it is written as the literal True or
        ' False instead of being passed as a parameter.
        Dim command As New OleDb.OleDbCommand("UPDATE INICIO SET INICIO.chk_bannertext = " & final, StarConn)
        ' ExecuteReader runs the UPDATE. With CloseConnection, the connection closes when the
        ' reader closes, and StarConn.Close below also closes it explicitly.
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' Normalises the banner text when the box loses focus and then saves it to
    ''' INICIO.txt_bannertext. The cleaned value is written back to the box, so what is shown
    ''' matches what is stored.
    ''' </summary>
    Private Sub rtxt_Banner_Text_LostFocus(sender As Object, e As EventArgs) Handles rtxt_Banner_Text.LostFocus
        rtxt_Banner_Text.Text = CombrobarPuntoFinal(rtxt_Banner_Text.Text)
        ' The text is first passed through CombrobarPuntoFinal. If the result is exactly ".", it
        ' is stored as an empty string instead.
        If rtxt_Banner_Text.Text = "." Then
            rtxt_Banner_Text.Text = ""
        End If
        ' Removes every double quote and single quote. For example, the text Say "hi" becomes Say
        ' hi. This happens after the "." check, so text made only of quotes and a period is not
        ' cleared by that check.
        rtxt_Banner_Text.Text = Replace(rtxt_Banner_Text.Text, """", "")
        rtxt_Banner_Text.Text = Replace(rtxt_Banner_Text.Text, "'", "")
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim command As New OleDb.OleDbCommand("UPDATE INICIO SET INICIO.txt_bannertext = ?", StarConn)
        ' OleDb binds parameters by position, not by name. The first AddWithValue fills the first
        ' "?", and the name "@valor" is ignored.
        command.Parameters.AddWithValue("@valor", rtxt_Banner_Text.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' Saves status line left 1 to INICIO when the combo loses focus. Quotes are stripped first,
    ''' and the UPDATE has no WHERE clause, so every INICIO row gets the value.
    ''' </summary>
    Private Sub cbo_Status_Line_Left_1_LostFocus(sender As Object, e As EventArgs) Handles cbo_Status_Line_Left_1.LostFocus
        cbo_Status_Line_Left_1.Text = Replace(cbo_Status_Line_Left_1.Text, """", "")
        cbo_Status_Line_Left_1.Text = Replace(cbo_Status_Line_Left_1.Text, "'", "")
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim command As New OleDb.OleDbCommand("UPDATE INICIO SET INICIO.StatusLineLeft1 = ?", StarConn)
        command.Parameters.AddWithValue("@valor", cbo_Status_Line_Left_1.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    Private Sub cbo_Status_Line_Left_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_Status_Line_Left_1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The left status-line combos appear in a chain. A non-empty first combo shows the second one.
    ''' Emptying it hides the second combo and blanks the text of the second and third.
    ''' </summary>
    Private Sub cbo_Status_Line_Left_1_TextChanged(sender As Object, e As EventArgs) Handles cbo_Status_Line_Left_1.TextChanged
        If Not cbo_Status_Line_Left_1.Text = "" Then
            cbo_Status_Line_Left_2.Visible = True
        Else
            cbo_Status_Line_Left_2.Visible = False
            ' These blanked values are not saved here. Only each combo's LostFocus handler writes
            ' its text to INICIO.
            cbo_Status_Line_Left_2.Text = ""
            cbo_Status_Line_Left_2.Text = ""
            cbo_Status_Line_Left_3.Text = ""
        End If
    End Sub

    Private Sub cbo_Status_Line_Left_2_LostFocus(sender As Object, e As EventArgs) Handles cbo_Status_Line_Left_2.LostFocus
        cbo_Status_Line_Left_2.Text = Replace(cbo_Status_Line_Left_2.Text, """", "")
        cbo_Status_Line_Left_2.Text = Replace(cbo_Status_Line_Left_2.Text, "'", "")
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim command As New OleDb.OleDbCommand("UPDATE INICIO SET INICIO.StatusLineLeft2 = ?", StarConn)
        command.Parameters.AddWithValue("@valor", cbo_Status_Line_Left_2.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' The third left combo is shown or hidden from SelectedIndexChanged, not TextChanged. A value
    ''' typed into the second combo does not reveal the third until the selection changes.
    ''' </summary>
    Private Sub cbo_Status_Line_Left_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_Status_Line_Left_2.SelectedIndexChanged
        If Not cbo_Status_Line_Left_2.Text = "" Then
            cbo_Status_Line_Left_3.Visible = True
        Else
            cbo_Status_Line_Left_3.Visible = False
            cbo_Status_Line_Left_3.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' Saves status line right 1 to INICIO.StatusLineRight1, using the same strip-then-UPDATE
    ''' pattern as the left combos.
    ''' </summary>
    Private Sub cbo_Status_Line_Right_1_LostFocus(sender As Object, e As EventArgs) Handles cbo_Status_Line_Right_1.LostFocus
        cbo_Status_Line_Right_1.Text = Replace(cbo_Status_Line_Right_1.Text, """", "")
        cbo_Status_Line_Right_1.Text = Replace(cbo_Status_Line_Right_1.Text, "'", "")
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim command As New OleDb.OleDbCommand("UPDATE INICIO SET INICIO.StatusLineRight1 = ?", StarConn)
        command.Parameters.AddWithValue("@valor", cbo_Status_Line_Right_1.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()

    End Sub

    ''' <summary>
    ''' Emptying right combo 1 hides combo 2 and blanks combos 2 and 3. If combo 2 had text,
    ''' blanking it raises its TextChanged handler, which also hides combo 3.
    ''' </summary>
    Private Sub cbo_Status_Line_Right_1_TextChanged(sender As Object, e As EventArgs) Handles cbo_Status_Line_Right_1.TextChanged
        If Not cbo_Status_Line_Right_1.Text = "" Then
            cbo_Status_Line_Right_2.Visible = True
        Else
            cbo_Status_Line_Right_2.Visible = False
            cbo_Status_Line_Right_2.Text = ""
            cbo_Status_Line_Right_3.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Saves the third right status line, using the same quote stripping and the same unfiltered
    ''' INICIO update as the other status-line handlers.
    ''' </summary>
    Private Sub cbo_Status_Line_Right_3_LostFocus(sender As Object, e As EventArgs) Handles cbo_Status_Line_Right_3.LostFocus
        cbo_Status_Line_Right_3.Text = Replace(cbo_Status_Line_Right_3.Text, """", "")
        cbo_Status_Line_Right_3.Text = Replace(cbo_Status_Line_Right_3.Text, "'", "")
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim command As New OleDb.OleDbCommand("UPDATE INICIO SET INICIO.StatusLineRight3 = ?", StarConn)
        command.Parameters.AddWithValue("@valor", cbo_Status_Line_Right_3.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' Saves the second right status line to INICIO.StatusLineRight2 when the combo loses focus.
    ''' </summary>
    Private Sub cbo_Status_Line_Right_2_LostFocus(sender As Object, e As EventArgs) Handles cbo_Status_Line_Right_2.LostFocus
        cbo_Status_Line_Right_2.Text = Replace(cbo_Status_Line_Right_2.Text, """", "")
        cbo_Status_Line_Right_2.Text = Replace(cbo_Status_Line_Right_2.Text, "'", "")
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim command As New OleDb.OleDbCommand("UPDATE INICIO SET INICIO.StatusLineRight2 = ?", StarConn)
        command.Parameters.AddWithValue("@valor", cbo_Status_Line_Right_2.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' A non-empty right combo 2 shows combo 3. An empty one hides combo 3 and blanks its text.
    ''' Combo 1's handler relies on this to cascade the clearing.
    ''' </summary>
    Private Sub cbo_Status_Line_Right_2_TextChanged(sender As Object, e As EventArgs) Handles cbo_Status_Line_Right_2.TextChanged
        If Not cbo_Status_Line_Right_2.Text = "" Then
            cbo_Status_Line_Right_3.Visible = True
        Else
            cbo_Status_Line_Right_3.Visible = False
            cbo_Status_Line_Right_3.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Saves the genre text from cbo_Genero into INICIO.Genero after removing quote characters.
    ''' </summary>
    Private Sub cbo_Genero_LostFocus(sender As Object, e As EventArgs) Handles cbo_Genero.LostFocus
        cbo_Genero.Text = Replace(cbo_Genero.Text, """", "")
        cbo_Genero.Text = Replace(cbo_Genero.Text, "'", "")
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim command As New OleDb.OleDbCommand("UPDATE INICIO SET INICIO.Genero = ?", StarConn)
        command.Parameters.AddWithValue("@valor", cbo_Genero.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' Saves the third left status line to INICIO.StatusLineLeft3, using the same pattern as the
    ''' other LostFocus handlers.
    ''' </summary>
    Private Sub cbo_Status_Line_Left_3_LostFocus(sender As Object, e As EventArgs) Handles cbo_Status_Line_Left_3.LostFocus
        cbo_Status_Line_Left_3.Text = Replace(cbo_Status_Line_Left_3.Text, """", "")
        cbo_Status_Line_Left_3.Text = Replace(cbo_Status_Line_Left_3.Text, "'", "")
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim command As New OleDb.OleDbCommand("UPDATE INICIO SET INICIO.StatusLineLeft3 = ?", StarConn)
        command.Parameters.AddWithValue("@valor", cbo_Status_Line_Left_3.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' Saves the has-bolt flag for the location named in txt_LOCALIDAD_NOMBRE. The handler uses
    ''' Click, so it runs only on user clicks; by then the checkbox has already toggled, so the new
    ''' state is stored.
    ''' </summary>
    Private Sub chk_PUERTA_CON_CERROJO_Click(sender As Object, e As EventArgs) Handles chk_PUERTA_CON_CERROJO.Click
        Dim txtConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim orte As String
        orte = txt_LOCALIDAD_NOMBRE.Text
        ' Only the location name is a parameter; the flag is concatenated in as True or False. If
        ' no location matches the name, the UPDATE changes no rows.
        Dim Commando As New OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.con_cerrojo = " & chk_PUERTA_CON_CERROJO.Checked & " WHERE NombreLocalidad = ?", StarConn)
        Commando.Parameters.AddWithValue("@nombre", orte)
        Dim resultado As OleDb.OleDbDataReader = Commando.ExecuteReader(CommandBehavior.CloseConnection)
        Commando.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' Changing the selected object hands off to CargarLaBaseDeDatosDesdeListboxObjetos, which is
    ''' called with no arguments.
    ''' </summary>
    Private Sub lstbox_OBJETOS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstbox_OBJETOS.SelectedIndexChanged
        Call CargarLaBaseDeDatosDesdeListboxObjetos()
    End Sub

    ''' <summary>
    ''' The toolbar button and the menu item below both call CrearNuevoObjeto, so object creation
    ''' goes through one routine.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Call CrearNuevoObjeto()
    End Sub

    Private Sub CrearNuevoObjetoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CrearNuevoObjetoToolStripMenuItem.Click
        Call CrearNuevoObjeto()
    End Sub

    ''' <summary>
    ''' Saves the printed name of the object currently named in txt_Nombre_Objeto. Quotes are
    ''' removed from the box before the value is stored.
    ''' </summary>
    Private Sub txt_Nombre_Impreso_Objeto_LostFocus(sender As Object, e As EventArgs) Handles txt_Nombre_Impreso_Objeto.LostFocus
        txt_Nombre_Impreso_Objeto.Text = Replace(txt_Nombre_Impreso_Objeto.Text, """", "")
        txt_Nombre_Impreso_Objeto.Text = Replace(txt_Nombre_Impreso_Objeto.Text, "'", "")
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        ' Every OBJETOS update in this file finds its row by the text in txt_Nombre_Objeto. If
        ' that box holds a name with no matching object, nothing is changed.
        Dim command As New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.nombreimpreso = ? WHERE OBJETOS.nombre = ?", StarConn)
        command.Parameters.AddWithValue("@valor", txt_Nombre_Impreso_Objeto.Text)
        ' The parameters are positional, so the value must be added before the name to match the
        ' order of the two "?" marks (SET first, WHERE second).
        command.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' Quotes are not stripped here; the text is only passed through CombrobarPuntoFinal before
    ''' being stored in aparienciainicial. The value is parameterised either way.
    ''' </summary>
    Private Sub txt_Objeto_Apariencia_Inicial_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Apariencia_Inicial.LostFocus
        txt_Objeto_Apariencia_Inicial.Text = CombrobarPuntoFinal(txt_Objeto_Apariencia_Inicial.Text)
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim command As New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.aparienciainicial = ? WHERE OBJETOS.nombre = ?", StarConn)
        command.Parameters.AddWithValue("@valor", txt_Objeto_Apariencia_Inicial.Text)
        command.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' Removes quotes, then applies CombrobarPuntoFinal, and stores the result in
    ''' descripcioninicial. Stripping comes first, so CombrobarPuntoFinal sees the text without
    ''' quotes.
    ''' </summary>
    Private Sub txt_Objeto_Descripción_Inicial_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Descripción_Inicial.LostFocus
        txt_Objeto_Descripción_Inicial.Text = Replace(txt_Objeto_Descripción_Inicial.Text, """", "")
        txt_Objeto_Descripción_Inicial.Text = Replace(txt_Objeto_Descripción_Inicial.Text, "'", "")
        txt_Objeto_Descripción_Inicial.Text = CombrobarPuntoFinal(txt_Objeto_Descripción_Inicial.Text)
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim command As New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.descripcioninicial = ? WHERE OBJETOS.nombre = ?", StarConn)
        command.Parameters.AddWithValue("@valor", txt_Objeto_Descripción_Inicial.Text)
        command.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' This box is saved to the column descripcionunavezexaminado, not to a column named after
    ''' "apariencia". The steps are the same: strip quotes, apply CombrobarPuntoFinal, then update.
    ''' </summary>
    Private Sub txt_Objeto_Apariencia_Una_Vez_Examinado_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Apariencia_Una_Vez_Examinado.LostFocus
        txt_Objeto_Apariencia_Una_Vez_Examinado.Text = Replace(txt_Objeto_Apariencia_Una_Vez_Examinado.Text, """", "")
        txt_Objeto_Apariencia_Una_Vez_Examinado.Text = Replace(txt_Objeto_Apariencia_Una_Vez_Examinado.Text, "'", "")
        txt_Objeto_Apariencia_Una_Vez_Examinado.Text = CombrobarPuntoFinal(txt_Objeto_Apariencia_Una_Vez_Examinado.Text)
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim command As New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.descripcionunavezexaminado = ? WHERE OBJETOS.nombre = ?", StarConn)
        command.Parameters.AddWithValue("@valor", txt_Objeto_Apariencia_Una_Vez_Examinado.Text)
        command.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' Saves the femenino flag of the current object. The Boolean is concatenated into the SQL, and
    ''' only the object name is passed as a parameter.
    ''' </summary>
    Private Sub chk_Objeto_Femenino_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Objeto_Femenino.CheckedChanged
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim final As Boolean
        final = chk_Objeto_Femenino.Checked
        Dim command As New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.femenino = " & final & " WHERE Nombre = ?", StarConn)
        command.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' Shows the carried-at-start indicator picture to match the checkbox, then saves the
    ''' llevadoalinicio flag for the current object.
    ''' </summary>
    Private Sub chk_Objeto_Llevada_Al_Inicio_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Objeto_Llevada_Al_Inicio.CheckedChanged
        If chk_Objeto_Llevada_Al_Inicio.Checked = True Then
            pic_LLEVADO_AL_INICIO.Visible = True
        Else
            pic_LLEVADO_AL_INICIO.Visible = False
        End If

        ' Checking the box blanks the location combo, but that blank value is not written to
        ' OBJETOS by this handler. Unchecking leaves the combo's text as it is.
        If chk_Objeto_Llevada_Al_Inicio.Checked = True Then
            cbo_LOCALIZACION_OBJETO.Text = ("")
        End If

        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim final As Boolean
        final = chk_Objeto_Llevada_Al_Inicio.Checked
        Dim command As New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.llevadoalinicio = " & final & " WHERE Nombre = ?", StarConn)
        command.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' The container flag decides which other flags are usable. Checked disables and clears the
    ''' switch, ubiquitous and everywhere flags and enables the container-only flags; unchecked does
    ''' the reverse. The contenedor column is saved last.
    ''' </summary>
    Private Sub chk_Objeto_Contenedor_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Objeto_Contenedor.CheckedChanged
        If chk_Objeto_Contenedor.Checked = True Then
            pic_CONTENEDOR.Visible = True
        Else
            pic_CONTENEDOR.Visible = False
        End If
        If chk_Objeto_Contenedor.Checked = True Then
            chk_Objeto_Interruptor_ON.Enabled = False
            ' Each clear that actually changes a checkbox raises that checkbox's CheckedChanged
            ' handler.
            chk_Objeto_Interruptor_ON.Checked = False
            chk_Objeto_Interruptor_OFF.Enabled = False
            chk_Objeto_Interruptor_OFF.Checked = False
            chk_Objeto_Ubicuo.Enabled = False
            chk_Objeto_Ubicuo.Checked = False
            chk_Objeto_En_Todas_Partes.Enabled = False
            chk_Objeto_En_Todas_Partes.Checked = False
            chk_Objeto_Entrable.Enabled = True
            chk_Objeto_Transparente.Enabled = True
            chk_Objeto_Cerrado.Enabled = True
            chk_Objeto_Aperturable.Enabled = True
            chk_Objeto_Cerrado_Con_llave.Enabled = True
        Else
            chk_Objeto_Interruptor_ON.Enabled = True
            chk_Objeto_Interruptor_OFF.Enabled = True
            chk_Objeto_Ubicuo.Enabled = True
            chk_Objeto_En_Todas_Partes.Enabled = True
            chk_Objeto_Entrable.Enabled = False
            ' When they change, clearing Transparente, Cerrado and Aperturable runs their
            ' handlers, and each writes False to the same OBJETOS row before contenedor is saved
            ' below.
            chk_Objeto_Entrable.Checked = False
            chk_Objeto_Transparente.Enabled = False
            chk_Objeto_Transparente.Checked = False
            chk_Objeto_Cerrado.Enabled = False
            chk_Objeto_Cerrado.Checked = False
            chk_Objeto_Aperturable.Enabled = False
            chk_Objeto_Aperturable.Checked = False
            chk_Objeto_Cerrado_Con_llave.Enabled = False
            chk_Objeto_Cerrado_Con_llave.Checked = False
        End If
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim final As Boolean
        final = chk_Objeto_Contenedor.Checked
        ' Stores the container flag only after all the dependent checkboxes have been adjusted, so
        ' their own handlers run before this UPDATE.
        Dim command As New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.contenedor = " & final & " WHERE Nombre = ?", StarConn)
        command.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub


    ''' <summary>
    ''' Shows the transparent indicator picture to match the checkbox and saves OBJETOS.transparente
    ''' for the object named in txt_Nombre_Objeto. The container handler can also trigger this when
    ''' it clears the flag.
    ''' </summary>
    Private Sub chk_Objeto_Transparente_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Objeto_Transparente.CheckedChanged
        If chk_Objeto_Transparente.Checked = True Then
            pic_TRANSPARENTE.Visible = True
        Else
            pic_TRANSPARENTE.Visible = False
        End If
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim final As Boolean
        final = chk_Objeto_Transparente.Checked
        Dim command As New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.transparente = " & final & " WHERE Nombre = ?", StarConn)
        command.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' Shows the openable indicator picture to match the checkbox and saves OBJETOS.aperturable for
    ''' the current object.
    ''' </summary>
    Private Sub chk_Objeto_Aperturable_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Objeto_Aperturable.CheckedChanged
        If chk_Objeto_Aperturable.Checked = True Then
            pic_APERTURABLE.Visible = True
        Else
            pic_APERTURABLE.Visible = False
        End If
        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim final As Boolean
        final = chk_Objeto_Aperturable.Checked
        Dim command As New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.aperturable = " & final & " WHERE Nombre = ?", StarConn)
        command.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

    ''' <summary>
    ''' Shows the closed indicator picture to match the checkbox and saves OBJETOS.cerrado for the
    ''' current object. Like the other object flags, the row is found only by the name in
    ''' txt_Nombre_Objeto.
    ''' </summary>
    Private Sub chk_Objeto_Cerrado_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Objeto_Cerrado.CheckedChanged
        If chk_Objeto_Cerrado.Checked = True Then
            pic_CERRADO.Visible = True
        Else
            pic_CERRADO.Visible = False
        End If

        Dim txtConnection As String
        txtConnection = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        Dim final As Boolean
        final = chk_Objeto_Cerrado.Checked
        Dim command As New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.cerrado = " & final & " WHERE Nombre = ?", StarConn)
        command.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()
    End Sub

End Class
