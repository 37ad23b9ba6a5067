Imports System.Data.OleDb
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'variables para mantener valor anterior de localidades 

    'CARGAR EL VALOR DEL COMBO ANTES DE UNA SELECCION
    'E
    Private Sub cbo_E_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_E.DropDown
        'ES para llenar los comboboxes con el nomnbre de la base de datos

        'ESTABLECE LA CONEXION A LA BASE DE DATOS
        Dim oleConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)
        'ABREN LA CONEXION A LA BASE
        oleConn.Open()
        'SE ESTABLECE LA CONSULTA QUE v a utilizar 

        Dim MiComando As New System.Data.OleDb.OleDbCommand("SELECT * FROM LOCALIDADES", oleConn)
        'ejecuta lo que v a llenar el combobox
        Dim ResultadoConsulta As OleDbDataReader
        'SE INSTRUYE AL COMANDO PARA QUE SE EJECUTE Y LO METE EN EL DATA READER
        ResultadoConsulta = MiComando.ExecuteReader(CommandBehavior.CloseConnection)

        'variable para hacer consulta a SQL acerca de los elementos que tiene la tabla (CUANTOS)
        Dim MiConsultaSql As String
        'comando que manda la cadena SQL hacie ODB para trer la cantidad 
        Dim miComandoO As OleDbCommand
        'variable para alojas respuesta del comando SQL que da la cantidad 
        Dim miResultadoScalar As Integer
        'se asigna la cadena SQL donde dice cuantas veces está un valor en la tabla (las veces VECES)
        MiConsultaSql = "SELECT COUNT (*) FROM LOCALIDADES"
        ' SE MANDA LA SENTENCIA SQL AL BACKEND QUE ES ACCESS PARA Q DIGA CUANTAS HAY 
        miComandoO = New OleDbCommand(MiConsultaSql, oleConn)
        'EJECUTA EL COMANDO SQL en el ODB
        miResultadoScalar = miComandoO.ExecuteScalar
        'LIMPIA EL COMBOBOX 
        cbo_E.Items.Clear()
        ' The blank first item is the way to unlink a direction. Picking it leaves no row to
        ' match, so the commit handler writes NULL.
        cbo_E.Items.Add("")

        ' The loop makes one more pass than the row count, so on the last pass Read finds no row.
        ' With On Error Resume Next that pass adds nothing and raises no error. Example: 4 rooms
        ' give passes 0 to 4, and 4 names are added after the blank.
        For i = 0 To miResultadoScalar
            ' On Error Resume Next stays in force until the handler ends. Any failure after this
            ' point, including in the Dispose and Close calls, is skipped without notice.
            On Error Resume Next
            'ES para llenar los comboboxes con el nomnbre de la base de datos
            ResultadoConsulta.Read()
            ' Column 1 of SELECT * is the text listed. The commit handler matches the picked text
            ' against NOMBRELOCALIDAD, so column 1 has to be that column. Reordering the table's
            ' columns changes what is listed.
            cbo_E.Items.Add(ResultadoConsulta.GetValue(1).ToString)
        Next
        'cierra conexiones
        MiComando.Dispose()
        miComandoO.Dispose()
        oleConn.Close()
        'carga antes de la seleccion del combo
        ValorAnteriorDelCombo = cbo_E.Text

    End Sub

    ''' <summary>
    ''' This handler saves the E link of the room in txt_ID, then the matching W link in the chosen
    ''' room. Both run on the same connection, forward first and reverse second.
    ''' </summary>
    Private Sub cbo_E_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_E.SelectionChangeCommitted
        Dim intId As Integer
        Dim strValor As String
        Dim strNuevoValor As String
        Dim Celda As String
        '
        Dim oleConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)

        'abre la conexión a la base de datos
        oleConn.Open()

        'consulta el ID del nobre que fue seleccionado en el combo
        strNuevoValor = cbo_E.SelectedItem.ToString()
        ' The picked name is passed as a parameter, so a name containing quotes needs no escaping
        ' in this lookup.
        Dim OleCmd As New System.Data.OleDb.OleDbCommand("SELECT * FROM LOCALIDADES WHERE NOMBRELOCALIDAD = ?", oleConn)
        OleCmd.Parameters.AddWithValue("@NOMBRELOCALIDAD", strNuevoValor)
        Dim ResultadoConsulta As OleDbDataReader
        'EJECUTA EL COMANDO SQL en el ODB
        ResultadoConsulta = OleCmd.ExecuteReader(CommandBehavior.CloseConnection)
        'INSTRUYE AL SISTEMA Q LE ESTA DANDO UN TEXTO YA DEFINIDO
        Celda = ""
        'LEE LAS FILAS QUE ENCUENTRA
        While ResultadoConsulta.Read()

            ' Column 0 is taken as the room ID. When several rows share the name, the last row
            ' read wins. When no row matches, Celda stays "".
            Celda = ResultadoConsulta.GetValue(0).ToString

        End While

        ' strValor goes into the UPDATE text unquoted, both as the stored value and in WHERE ID =.
        ' Column 0 must therefore hold a numeric ID.
        strValor = Celda
        ' txt_ID.Text is converted to Integer implicitly. Empty or non-numeric text throws
        ' InvalidCastException before either UPDATE runs.
        intId = txt_ID.Text

        ' A blank pick, or a name with no row, leaves strValor as "". That unlinks the direction: this
        ' room's E becomes NULL and the room named by ValorAnteriorDelCombo loses its W.
        If strValor = "" Then
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim orCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.E = null WHERE ID = " & intId, oleConn)
            Dim UpdateReader As OleDbDataReader
            UpdateReader = orCmd.ExecuteReader(CommandBehavior.SingleRow)
            orCmd.Dispose()
        Else
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim orCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.E = " & strValor & " WHERE ID = " & intId, oleConn)
            Dim UpdateReader As OleDbDataReader
            UpdateReader = orCmd.ExecuteReader(CommandBehavior.SingleRow)
            orCmd.Dispose()

        End If

        '  BORRA ANTERIOR

        If strValor = "" Then
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim oOrCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.W = null WHERE NombreLocalidad = ?", oleConn)
            ' The previous link is found by name, not by ID. ValorAnteriorDelCombo is one field
            ' shared by every direction combo. It is filled with a combo's text when that combo's
            ' list opens, so it names the room this direction showed before the pick. Nothing
            ' becomes "" so the parameter always has a value, and every row with that name gets
            ' its W cleared.
            oOrCmd.Parameters.AddWithValue("@NombreLocalidad", If(ValorAnteriorDelCombo, ""))
            Dim oUpdateReader As OleDbDataReader
            oUpdateReader = oOrCmd.ExecuteReader(CommandBehavior.SingleRow)
            oOrCmd.Dispose()
        Else
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            SoltarSalidaInversaAnterior(oleConn, "W", intId)
            Dim oOrCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.W = " & intId & " WHERE ID = " & strValor, oleConn)
            ' This sets the reverse link, pointing the chosen room's W back here. Example: txt_ID
            ' holds 3 and the picked room has ID 7, so row 3 gets E = 7 and row 7 gets W = 3. The
            ' room shown before the pick has first lost its W, if that W led back here.
            Dim oUpdateReader As OleDbDataReader
            oUpdateReader = oOrCmd.ExecuteReader(CommandBehavior.SingleRow)
            oOrCmd.Dispose()
        End If
        'cierra conexiones
        OleCmd.Dispose()
        oleConn.Close()

    End Sub

    'SW
    Private Sub cbo_SW_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_SW.DropDown
        'ES para llenar los comboboxes con el nomnbre de la base de datos

        'ESTABLECE LA CONEXION A LA BASE DE DATOS
        Dim oleConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)
        'ABREN LA CONEXION A LA BASE
        oleConn.Open()
        'SE ESTABLECE LA CONSULTA QUE v a utilizar 

        Dim MiComando As New System.Data.OleDb.OleDbCommand("SELECT * FROM LOCALIDADES", oleConn)
        'ejecuta lo que v a llenar el combobox
        Dim ResultadoConsulta As OleDbDataReader
        'SE INSTRUYE AL COMANDO PARA QUE SE EJECUTE Y LO METE EN EL DATA READER
        ResultadoConsulta = MiComando.ExecuteReader(CommandBehavior.CloseConnection)

        'variable para hacer consulta a SQL acerca de los elementos que tiene la tabla (CUANTOS)
        Dim MiConsultaSql As String
        'comando que manda la cadena SQL hacie ODB para trer la cantidad 
        Dim miComandoO As OleDbCommand
        'variable para alojas respuesta del comando SQL que da la cantidad 
        Dim miResultadoScalar As Integer
        'se asigna la cadena SQL donde dice cuantas veces está un valor en la tabla (las veces VECES)
        MiConsultaSql = "SELECT COUNT (*) FROM LOCALIDADES"
        ' SE MANDA LA SENTENCIA SQL AL BACKEND QUE ES ACCESS PARA Q DIGA CUANTAS HAY 
        miComandoO = New OleDbCommand(MiConsultaSql, oleConn)
        'EJECUTA EL COMANDO SQL en el ODB
        miResultadoScalar = miComandoO.ExecuteScalar
        'LIMPIA EL COMBOBOX 
        cbo_SW.Items.Clear()
        ' The SW list is built the same way as the E list: a blank item first, then column 1 of
        ' every row.
        cbo_SW.Items.Add("")

        ' This loop has the same one-extra-pass behavior as the E list. The last Read finds no
        ' row, and the error is skipped.
        For i = 0 To miResultadoScalar
            On Error Resume Next
            'ES para llenar los comboboxes con el nomnbre de la base de datos
            ResultadoConsulta.Read()
            cbo_SW.Items.Add(ResultadoConsulta.GetValue(1).ToString)
        Next
        'cierra conexiones
        MiComando.Dispose()
        miComandoO.Dispose()
        oleConn.Close()
        'carga antes de la seleccion del combo
        ValorAnteriorDelCombo = cbo_SW.Text
    End Sub

    ''' <summary>
    ''' This handler follows the same steps as the E handler, pairing SW in this room with NE in the
    ''' chosen room.
    ''' </summary>
    Private Sub cbo_SW_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_SW.SelectionChangeCommitted

        Dim intId As Integer
        Dim strValor As String
        Dim strNuevoValor As String
        Dim Celda As String

        Dim oleConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)

        'abre la conexión a la base de datos
        oleConn.Open()

        'consulta el ID del nobre que fue seleccionado en el combo
        strNuevoValor = cbo_SW.SelectedItem.ToString()
        Dim OleCmd As New System.Data.OleDb.OleDbCommand("SELECT * FROM LOCALIDADES WHERE NOMBRELOCALIDAD = ?", oleConn)
        OleCmd.Parameters.AddWithValue("@NOMBRELOCALIDAD", strNuevoValor)
        Dim ResultadoConsulta As OleDbDataReader
        'EJECUTA EL COMANDO SQL en el ODB
        ResultadoConsulta = OleCmd.ExecuteReader(CommandBehavior.CloseConnection)
        'INSTRUYE AL SISTEMA Q LE ESTA DANDO UN TEXTO YA DEFINIDO
        Celda = ""
        'LEE LAS FILAS QUE ENCUENTRA
        While ResultadoConsulta.Read()

            Celda = ResultadoConsulta.GetValue(0).ToString

        End While

        strValor = Celda
        intId = txt_ID.Text

        If strValor = "" Then
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim orCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.SW = null WHERE ID = " & intId, oleConn)
            Dim UpdateReader As OleDbDataReader
            UpdateReader = orCmd.ExecuteReader(CommandBehavior.SingleRow)
            orCmd.Dispose()
        Else
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim orCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.SW = " & strValor & " WHERE ID = " & intId, oleConn)
            Dim UpdateReader As OleDbDataReader
            UpdateReader = orCmd.ExecuteReader(CommandBehavior.SingleRow)
            orCmd.Dispose()

        End If

        '  BORRA ANTERIOR
        If strValor = "" Then
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim oOrCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.NE = null WHERE NombreLocalidad = ?", oleConn)
            ' ValorAnteriorDelCombo is set only when a list opens. A pick made with the keyboard
            ' while the list is closed leaves it holding the text captured at the last opening of
            ' any combo, and that name is the one cleared here.
            oOrCmd.Parameters.AddWithValue("@NombreLocalidad", If(ValorAnteriorDelCombo, ""))
            Dim oUpdateReader As OleDbDataReader
            oUpdateReader = oOrCmd.ExecuteReader(CommandBehavior.SingleRow)
            oOrCmd.Dispose()
        Else
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            SoltarSalidaInversaAnterior(oleConn, "NE", intId)
            Dim oOrCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.NE = " & intId & " WHERE ID = " & strValor, oleConn)
            Dim oUpdateReader As OleDbDataReader
            oUpdateReader = oOrCmd.ExecuteReader(CommandBehavior.SingleRow)
            oOrCmd.Dispose()
        End If
        'cierra conexiones
        OleCmd.Dispose()
        oleConn.Close()
    End Sub

    'S
    Private Sub cbo_S_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_S.DropDown
        'ES para llenar los comboboxes con el nomnbre de la base de datos

        'ESTABLECE LA CONEXION A LA BASE DE DATOS
        Dim oleConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)
        'ABREN LA CONEXION A LA BASE
        oleConn.Open()
        'SE ESTABLECE LA CONSULTA QUE v a utilizar 

        Dim MiComando As New System.Data.OleDb.OleDbCommand("SELECT * FROM LOCALIDADES", oleConn)
        'ejecuta lo que v a llenar el combobox
        Dim ResultadoConsulta As OleDbDataReader
        'SE INSTRUYE AL COMANDO PARA QUE SE EJECUTE Y LO METE EN EL DATA READER
        ResultadoConsulta = MiComando.ExecuteReader(CommandBehavior.CloseConnection)

        'variable para hacer consulta a SQL acerca de los elementos que tiene la tabla (CUANTOS)
        Dim MiConsultaSql As String
        'comando que manda la cadena SQL hacie ODB para trer la cantidad 
        Dim miComandoO As OleDbCommand
        'variable para alojas respuesta del comando SQL que da la cantidad 
        Dim miResultadoScalar As Integer
        'se asigna la cadena SQL donde dice cuantas veces está un valor en la tabla (las veces VECES)
        MiConsultaSql = "SELECT COUNT (*) FROM LOCALIDADES"
        ' SE MANDA LA SENTENCIA SQL AL BACKEND QUE ES ACCESS PARA Q DIGA CUANTAS HAY 
        miComandoO = New OleDbCommand(MiConsultaSql, oleConn)
        'EJECUTA EL COMANDO SQL en el ODB
        miResultadoScalar = miComandoO.ExecuteScalar
        'LIMPIA EL COMBOBOX 
        cbo_S.Items.Clear()
        ' The S list follows the same rules: the blank item unlinks and names come from column 1.
        cbo_S.Items.Add("")

        For i = 0 To miResultadoScalar
            On Error Resume Next
            'ES para llenar los comboboxes con el nomnbre de la base de datos
            ResultadoConsulta.Read()
            cbo_S.Items.Add(ResultadoConsulta.GetValue(1).ToString)
        Next
        'cierra conexiones
        MiComando.Dispose()
        miComandoO.Dispose()
        oleConn.Close()
        'carga antes de la seleccion del combo
        ValorAnteriorDelCombo = cbo_S.Text
    End Sub

    ''' <summary>
    ''' This handler pairs S in this room with N in the chosen room, using the same order and blank
    ''' rule as the E handler.
    ''' </summary>
    Private Sub cbo_S_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_S.SelectionChangeCommitted
        'ACTUALIZACION DIAGONAL N-S
        Dim intId As Integer
        Dim strValor As String
        Dim strNuevoValor As String
        Dim Celda As String

        Dim oleConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)

        'abre la conexión a la base de datos
        oleConn.Open()

        'consulta el ID del nobre que fue seleccionado en el combo
        strNuevoValor = cbo_S.SelectedItem.ToString()
        Dim OleCmd As New System.Data.OleDb.OleDbCommand("SELECT * FROM LOCALIDADES WHERE NOMBRELOCALIDAD = ?", oleConn)
        OleCmd.Parameters.AddWithValue("@NOMBRELOCALIDAD", strNuevoValor)
        Dim ResultadoConsulta As OleDbDataReader
        'EJECUTA EL COMANDO SQL en el ODB
        ResultadoConsulta = OleCmd.ExecuteReader(CommandBehavior.CloseConnection)
        'INSTRUYE AL SISTEMA Q LE ESTA DANDO UN TEXTO YA DEFINIDO
        Celda = ""
        'LEE LAS FILAS QUE ENCUENTRA
        While ResultadoConsulta.Read()

            Celda = ResultadoConsulta.GetValue(0).ToString

        End While

        strValor = Celda
        intId = txt_ID.Text

        If strValor = "" Then
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim orCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.S = null WHERE ID = " & intId, oleConn)
            Dim UpdateReader As OleDbDataReader
            UpdateReader = orCmd.ExecuteReader(CommandBehavior.SingleRow)
            orCmd.Dispose()
        Else
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim orCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.S = " & strValor & " WHERE ID = " & intId, oleConn)
            Dim UpdateReader As OleDbDataReader
            UpdateReader = orCmd.ExecuteReader(CommandBehavior.SingleRow)
            orCmd.Dispose()

        End If

        '  BORRA ANTERIOR
        If strValor = "" Then
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim oOrCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.N = null WHERE NombreLocalidad = ?", oleConn)
            oOrCmd.Parameters.AddWithValue("@NombreLocalidad", If(ValorAnteriorDelCombo, ""))
            Dim oUpdateReader As OleDbDataReader
            oUpdateReader = oOrCmd.ExecuteReader(CommandBehavior.SingleRow)
            oOrCmd.Dispose()
        Else
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            SoltarSalidaInversaAnterior(oleConn, "N", intId)
            Dim oOrCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.N = " & intId & " WHERE ID = " & strValor, oleConn)
            Dim oUpdateReader As OleDbDataReader
            oUpdateReader = oOrCmd.ExecuteReader(CommandBehavior.SingleRow)
            oOrCmd.Dispose()
        End If
        'cierra conexiones
        OleCmd.Dispose()
        oleConn.Close()
    End Sub

    'SE
    Private Sub cbo_SE_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_SE.DropDown
        'ES para llenar los comboboxes con el nomnbre de la base de datos

        'ESTABLECE LA CONEXION A LA BASE DE DATOS
        Dim oleConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)
        'ABREN LA CONEXION A LA BASE
        oleConn.Open()
        'SE ESTABLECE LA CONSULTA QUE v a utilizar 

        Dim MiComando As New System.Data.OleDb.OleDbCommand("SELECT * FROM LOCALIDADES", oleConn)
        'ejecuta lo que v a llenar el combobox
        Dim ResultadoConsulta As OleDbDataReader
        'SE INSTRUYE AL COMANDO PARA QUE SE EJECUTE Y LO METE EN EL DATA READER
        ResultadoConsulta = MiComando.ExecuteReader(CommandBehavior.CloseConnection)

        'variable para hacer consulta a SQL acerca de los elementos que tiene la tabla (CUANTOS)
        Dim MiConsultaSql As String
        'comando que manda la cadena SQL hacie ODB para trer la cantidad 
        Dim miComandoO As OleDbCommand
        'variable para alojas respuesta del comando SQL que da la cantidad 
        Dim miResultadoScalar As Integer
        'se asigna la cadena SQL donde dice cuantas veces está un valor en la tabla (las veces VECES)
        MiConsultaSql = "SELECT COUNT (*) FROM LOCALIDADES"
        ' SE MANDA LA SENTENCIA SQL AL BACKEND QUE ES ACCESS PARA Q DIGA CUANTAS HAY 
        miComandoO = New OleDbCommand(MiConsultaSql, oleConn)
        'EJECUTA EL COMANDO SQL en el ODB
        miResultadoScalar = miComandoO.ExecuteScalar
        'LIMPIA EL COMBOBOX 
        cbo_SE.Items.Clear()
        ' The SE list follows the same rules. The text shown when the list opens becomes
        ' ValorAnteriorDelCombo.
        cbo_SE.Items.Add("")

        For i = 0 To miResultadoScalar
            On Error Resume Next
            'ES para llenar los comboboxes con el nomnbre de la base de datos
            ResultadoConsulta.Read()
            cbo_SE.Items.Add(ResultadoConsulta.GetValue(1).ToString)
        Next
        'cierra conexiones
        MiComando.Dispose()
        miComandoO.Dispose()
        oleConn.Close()
        'carga antes del del
        ValorAnteriorDelCombo = cbo_SE.Text
    End Sub

    ''' <summary>
    ''' This handler pairs SE in this room with NW in the chosen room. A blank pick clears SE here
    ''' and NW in the room named by ValorAnteriorDelCombo.
    ''' </summary>
    Private Sub cbo_SE_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_SE.SelectionChangeCommitted
        Dim intId As Integer
        Dim strValor As String
        Dim strNuevoValor As String
        Dim Celda As String

        Dim oleConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)

        'abre la conexión a la base de datos
        oleConn.Open()

        'consulta el ID del nobre que fue seleccionado en el combo
        strNuevoValor = cbo_SE.SelectedItem.ToString()
        Dim OleCmd As New System.Data.OleDb.OleDbCommand("SELECT * FROM LOCALIDADES WHERE NOMBRELOCALIDAD = ?", oleConn)
        OleCmd.Parameters.AddWithValue("@NOMBRELOCALIDAD", strNuevoValor)
        Dim ResultadoConsulta As OleDbDataReader
        'EJECUTA EL COMANDO SQL en el ODB
        ResultadoConsulta = OleCmd.ExecuteReader(CommandBehavior.CloseConnection)
        'INSTRUYE AL SISTEMA Q LE ESTA DANDO UN TEXTO YA DEFINIDO
        Celda = ""
        'LEE LAS FILAS QUE ENCUENTRA
        While ResultadoConsulta.Read()

            Celda = ResultadoConsulta.GetValue(0).ToString

        End While

        strValor = Celda
        intId = txt_ID.Text

        If strValor = "" Then
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim orCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.SE = null WHERE ID = " & intId, oleConn)
            Dim UpdateReader As OleDbDataReader
            UpdateReader = orCmd.ExecuteReader(CommandBehavior.SingleRow)
            orCmd.Dispose()
        Else
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim orCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.SE = " & strValor & " WHERE ID = " & intId, oleConn)
            Dim UpdateReader As OleDbDataReader
            UpdateReader = orCmd.ExecuteReader(CommandBehavior.SingleRow)
            orCmd.Dispose()

        End If

        '  BORRA ANTERIOR
        If strValor = "" Then
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim oOrCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.NW = null WHERE NombreLocalidad = ?", oleConn)
            oOrCmd.Parameters.AddWithValue("@NombreLocalidad", If(ValorAnteriorDelCombo, ""))
            Dim oUpdateReader As OleDbDataReader
            oUpdateReader = oOrCmd.ExecuteReader(CommandBehavior.SingleRow)
            oOrCmd.Dispose()
        Else
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            SoltarSalidaInversaAnterior(oleConn, "NW", intId)
            Dim oOrCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.NW = " & intId & " WHERE ID = " & strValor, oleConn)
            Dim oUpdateReader As OleDbDataReader
            oUpdateReader = oOrCmd.ExecuteReader(CommandBehavior.SingleRow)
            oOrCmd.Dispose()
        End If
        'cierra conexiones
        OleCmd.Dispose()
        oleConn.Close()
    End Sub

    'SALIR
    Private Sub cbo_SALIR_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_SALIR.DropDown
        'ES para llenar los comboboxes con el nomnbre de la base de datos

        'ESTABLECE LA CONEXION A LA BASE DE DATOS
        Dim oleConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)
        'ABREN LA CONEXION A LA BASE
        oleConn.Open()
        'SE ESTABLECE LA CONSULTA QUE v a utilizar 

        Dim MiComando As New System.Data.OleDb.OleDbCommand("SELECT * FROM LOCALIDADES", oleConn)
        'ejecuta lo que v a llenar el combobox
        Dim ResultadoConsulta As OleDbDataReader
        'SE INSTRUYE AL COMANDO PARA QUE SE EJECUTE Y LO METE EN EL DATA READER
        ResultadoConsulta = MiComando.ExecuteReader(CommandBehavior.CloseConnection)

        'variable para hacer consulta a SQL acerca de los elementos que tiene la tabla (CUANTOS)
        Dim MiConsultaSql As String
        'comando que manda la cadena SQL hacie ODB para trer la cantidad 
        Dim miComandoO As OleDbCommand
        'variable para alojas respuesta del comando SQL que da la cantidad 
        Dim miResultadoScalar As Integer
        'se asigna la cadena SQL donde dice cuantas veces está un valor en la tabla (las veces VECES)
        MiConsultaSql = "SELECT COUNT (*) FROM LOCALIDADES"
        ' SE MANDA LA SENTENCIA SQL AL BACKEND QUE ES ACCESS PARA Q DIGA CUANTAS HAY 
        miComandoO = New OleDbCommand(MiConsultaSql, oleConn)
        'EJECUTA EL COMANDO SQL en el ODB
        miResultadoScalar = miComandoO.ExecuteScalar
        'LIMPIA EL COMBOBOX 
        cbo_SALIR.Items.Clear()
        ' The SALIR list follows the same rules. The blank item makes the commit clear salir here
        ' and entrar in the earlier room.
        cbo_SALIR.Items.Add("")

        For i = 0 To miResultadoScalar
            On Error Resume Next
            'ES para llenar los comboboxes con el nomnbre de la base de datos
            ResultadoConsulta.Read()
            cbo_SALIR.Items.Add(ResultadoConsulta.GetValue(1).ToString)
        Next
        'cierra conexiones
        MiComando.Dispose()
        miComandoO.Dispose()
        oleConn.Close()
        'carga antes del del
        ValorAnteriorDelCombo = cbo_SALIR.Text
    End Sub

    ''' <summary>
    ''' This handler pairs salir in this room with entrar in the chosen room, following the same
    ''' steps as the E handler.
    ''' </summary>
    Private Sub cbo_SALIR_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_SALIR.SelectionChangeCommitted

        'SALIR
        Dim intId As Integer
        Dim strValor As String
        Dim strNuevoValor As String
        Dim Celda As String

        Dim oleConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)

        'abre la conexión a la base de datos
        oleConn.Open()

        'consulta el ID del nobre que fue seleccionado en el combo
        strNuevoValor = cbo_SALIR.SelectedItem.ToString()
        Dim OleCmd As New System.Data.OleDb.OleDbCommand("SELECT * FROM LOCALIDADES WHERE NOMBRELOCALIDAD = ?", oleConn)
        OleCmd.Parameters.AddWithValue("@NOMBRELOCALIDAD", strNuevoValor)
        Dim ResultadoConsulta As OleDbDataReader
        'EJECUTA EL COMANDO SQL en el ODB
        ResultadoConsulta = OleCmd.ExecuteReader(CommandBehavior.CloseConnection)
        'INSTRUYE AL SISTEMA Q LE ESTA DANDO UN TEXTO YA DEFINIDO
        Celda = ""
        'LEE LAS FILAS QUE ENCUENTRA
        While ResultadoConsulta.Read()

            Celda = ResultadoConsulta.GetValue(0).ToString

        End While

        strValor = Celda
        intId = txt_ID.Text

        If strValor = "" Then
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim orCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.salir = null WHERE ID = " & intId, oleConn)
            Dim UpdateReader As OleDbDataReader
            UpdateReader = orCmd.ExecuteReader(CommandBehavior.SingleRow)
            orCmd.Dispose()
        Else
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim orCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.salir = " & strValor & " WHERE ID = " & intId, oleConn)
            Dim UpdateReader As OleDbDataReader
            UpdateReader = orCmd.ExecuteReader(CommandBehavior.SingleRow)
            orCmd.Dispose()

        End If

        '  BORRA ANTERIOR
        If strValor = "" Then
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim oOrCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.entrar= null WHERE NombreLocalidad = ?", oleConn)
            oOrCmd.Parameters.AddWithValue("@NombreLocalidad", If(ValorAnteriorDelCombo, ""))
            Dim oUpdateReader As OleDbDataReader
            oUpdateReader = oOrCmd.ExecuteReader(CommandBehavior.SingleRow)
            oOrCmd.Dispose()
        Else
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            SoltarSalidaInversaAnterior(oleConn, "entrar", intId)
            Dim oOrCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.entrar = " & intId & " WHERE ID = " & strValor, oleConn)
            Dim oUpdateReader As OleDbDataReader
            oUpdateReader = oOrCmd.ExecuteReader(CommandBehavior.SingleRow)
            oOrCmd.Dispose()
        End If
        'cierra conexiones
        OleCmd.Dispose()
        oleConn.Close()
    End Sub


    'SUBIR
    Private Sub cbo_SUBIR_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_SUBIR.SelectionChangeCommitted
        'SUBIR
        Dim intId As Integer
        ' This handler pairs subir in this room with bajar in the chosen room. The BAJAR handler
        ' does the mirror image, so the two columns stay paired whichever combo is used.
        Dim strValor As String
        Dim strNuevoValor As String
        Dim Celda As String

        Dim oleConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)

        'abre la conexión a la base de datos
        oleConn.Open()

        'consulta el ID del nobre que fue seleccionado en el combo
        strNuevoValor = cbo_SUBIR.SelectedItem.ToString()
        Dim OleCmd As New System.Data.OleDb.OleDbCommand("SELECT * FROM LOCALIDADES WHERE NOMBRELOCALIDAD = ?", oleConn)
        OleCmd.Parameters.AddWithValue("@NOMBRELOCALIDAD", strNuevoValor)
        Dim ResultadoConsulta As OleDbDataReader
        'EJECUTA EL COMANDO SQL en el ODB
        ResultadoConsulta = OleCmd.ExecuteReader(CommandBehavior.CloseConnection)
        'INSTRUYE AL SISTEMA Q LE ESTA DANDO UN TEXTO YA DEFINIDO
        Celda = ""
        'LEE LAS FILAS QUE ENCUENTRA
        While ResultadoConsulta.Read()

            Celda = ResultadoConsulta.GetValue(0).ToString

        End While

        strValor = Celda
        intId = txt_ID.Text

        If strValor = "" Then
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim orCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.subir = null WHERE ID = " & intId, oleConn)
            Dim UpdateReader As OleDbDataReader
            UpdateReader = orCmd.ExecuteReader(CommandBehavior.SingleRow)
            orCmd.Dispose()
        Else
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim orCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.subir = " & strValor & " WHERE ID = " & intId, oleConn)
            Dim UpdateReader As OleDbDataReader
            UpdateReader = orCmd.ExecuteReader(CommandBehavior.SingleRow)
            orCmd.Dispose()

        End If

        '  BORRA ANTERIOR
        If strValor = "" Then
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim oOrCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.bajar = null WHERE NombreLocalidad = ?", oleConn)
            oOrCmd.Parameters.AddWithValue("@NombreLocalidad", If(ValorAnteriorDelCombo, ""))
            Dim oUpdateReader As OleDbDataReader
            oUpdateReader = oOrCmd.ExecuteReader(CommandBehavior.SingleRow)
            oOrCmd.Dispose()
        Else
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            SoltarSalidaInversaAnterior(oleConn, "bajar", intId)
            Dim oOrCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.bajar = " & intId & " WHERE ID = " & strValor, oleConn)
            Dim oUpdateReader As OleDbDataReader
            oUpdateReader = oOrCmd.ExecuteReader(CommandBehavior.SingleRow)
            oOrCmd.Dispose()
        End If
        'cierra conexiones
        OleCmd.Dispose()
        oleConn.Close()
    End Sub

    'BAJAR
    Private Sub cbo_BAJAR_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_BAJAR.DropDown
        'ES para llenar los comboboxes con el nomnbre de la base de datos

        'ESTABLECE LA CONEXION A LA BASE DE DATOS
        Dim oleConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)
        'ABREN LA CONEXION A LA BASE
        oleConn.Open()
        'SE ESTABLECE LA CONSULTA QUE v a utilizar 

        Dim MiComando As New System.Data.OleDb.OleDbCommand("SELECT * FROM LOCALIDADES", oleConn)
        'ejecuta lo que v a llenar el combobox
        Dim ResultadoConsulta As OleDbDataReader
        'SE INSTRUYE AL COMANDO PARA QUE SE EJECUTE Y LO METE EN EL DATA READER
        ResultadoConsulta = MiComando.ExecuteReader(CommandBehavior.CloseConnection)

        'variable para hacer consulta a SQL acerca de los elementos que tiene la tabla (CUANTOS)
        Dim MiConsultaSql As String
        'comando que manda la cadena SQL hacie ODB para trer la cantidad 
        Dim miComandoO As OleDbCommand
        'variable para alojas respuesta del comando SQL que da la cantidad 
        Dim miResultadoScalar As Integer
        'se asigna la cadena SQL donde dice cuantas veces está un valor en la tabla (las veces VECES)
        MiConsultaSql = "SELECT COUNT (*) FROM LOCALIDADES"
        ' SE MANDA LA SENTENCIA SQL AL BACKEND QUE ES ACCESS PARA Q DIGA CUANTAS HAY 
        miComandoO = New OleDbCommand(MiConsultaSql, oleConn)
        'EJECUTA EL COMANDO SQL en el ODB
        miResultadoScalar = miComandoO.ExecuteScalar
        'LIMPIA EL COMBOBOX 
        cbo_BAJAR.Items.Clear()
        ' The BAJAR list follows the same rules. The text shown when the list opens is what the
        ' commit clears by name.
        cbo_BAJAR.Items.Add("")

        For i = 0 To miResultadoScalar
            On Error Resume Next
            'ES para llenar los comboboxes con el nomnbre de la base de datos
            ResultadoConsulta.Read()
            cbo_BAJAR.Items.Add(ResultadoConsulta.GetValue(1).ToString)
        Next
        'cierra conexiones
        MiComando.Dispose()
        miComandoO.Dispose()
        oleConn.Close()
        'carga antes de la seleccion del combo

        ValorAnteriorDelCombo = cbo_BAJAR.Text
    End Sub

    ''' <summary>
    ''' This handler pairs bajar in this room with subir in the chosen room, the mirror of the SUBIR
    ''' handler.
    ''' </summary>
    Private Sub cbo_BAJAR_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_BAJAR.SelectionChangeCommitted
        Dim intId As Integer
        Dim strValor As String
        Dim strNuevoValor As String
        Dim Celda As String

        Dim oleConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)

        'abre la conexión a la base de datos
        oleConn.Open()

        'consulta el ID del nobre que fue seleccionado en el combo
        strNuevoValor = cbo_BAJAR.SelectedItem.ToString()
        Dim OleCmd As New System.Data.OleDb.OleDbCommand("SELECT * FROM LOCALIDADES WHERE NOMBRELOCALIDAD = ?", oleConn)
        OleCmd.Parameters.AddWithValue("@NOMBRELOCALIDAD", strNuevoValor)
        Dim ResultadoConsulta As OleDbDataReader
        'EJECUTA EL COMANDO SQL en el ODB
        ResultadoConsulta = OleCmd.ExecuteReader(CommandBehavior.CloseConnection)
        'INSTRUYE AL SISTEMA Q LE ESTA DANDO UN TEXTO YA DEFINIDO
        Celda = ""
        'LEE LAS FILAS QUE ENCUENTRA
        While ResultadoConsulta.Read()

            Celda = ResultadoConsulta.GetValue(0).ToString

        End While

        strValor = Celda
        intId = txt_ID.Text


        If strValor = "" Then
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim orCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.bajar = null WHERE ID = " & intId, oleConn)
            Dim UpdateReader As OleDbDataReader
            UpdateReader = orCmd.ExecuteReader(CommandBehavior.SingleRow)
            orCmd.Dispose()
        Else
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim orCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.bajar = " & strValor & " WHERE ID = " & intId, oleConn)
            Dim UpdateReader As OleDbDataReader
            UpdateReader = orCmd.ExecuteReader(CommandBehavior.SingleRow)
            orCmd.Dispose()

        End If

        '  BORRA ANTERIOR
        If strValor = "" Then
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            Dim oOrCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.subir = null WHERE NombreLocalidad = ?", oleConn)
            oOrCmd.Parameters.AddWithValue("@NombreLocalidad", If(ValorAnteriorDelCombo, ""))
            Dim oUpdateReader As OleDbDataReader
            oUpdateReader = oOrCmd.ExecuteReader(CommandBehavior.SingleRow)
            oOrCmd.Dispose()
        Else
            ' actualiza la base de datos con el valor que se escribió       ACTUALIZA EL DIRECTO E UW 
            SoltarSalidaInversaAnterior(oleConn, "subir", intId)
            Dim oOrCmd As New System.Data.OleDb.OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES.subir = " & intId & " WHERE ID = " & strValor, oleConn)
            Dim oUpdateReader As OleDbDataReader
            oUpdateReader = oOrCmd.ExecuteReader(CommandBehavior.SingleRow)
            oOrCmd.Dispose()
        End If
        'cierra conexiones
        OleCmd.Dispose()
        oleConn.Close()
    End Sub

    'NW
    Private Sub cbo_NW_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_NW.DropDown
        'ES para llenar los comboboxes con el nomnbre de la base de datos

        'ESTABLECE LA CONEXION A LA BASE DE DATOS
        Dim oleConn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase)
        'ABREN LA CONEXION A LA BASE
        oleConn.Open()
        'SE ESTABLECE LA CONSULTA QUE v a utilizar 

        Dim MiComando As New System.Data.OleDb.OleDbCommand("SELECT * FROM LOCALIDADES", oleConn)
        'ejecuta lo que v a llenar el combobox
        Dim ResultadoConsulta As OleDbDataReader
        'SE INSTRUYE AL COMANDO PARA QUE SE EJECUTE Y LO METE EN EL DATA READER
        ResultadoConsulta = MiComando.ExecuteReader(CommandBehavior.CloseConnection)

        'variable para hacer consulta a SQL acerca de los elementos que tiene la tabla (CUANTOS)
        Dim MiConsultaSql As String
        'comando que manda la cadena SQL hacie ODB para trer la cantidad 
        Dim miComandoO As OleDbCommand
        'variable para alojas respuesta del comando SQL que da la cantidad 
        Dim miResultadoScalar As Integer
        'se asigna la cadena SQL donde dice cuantas veces está un valor en la tabla (las veces VECES)
        MiConsultaSql = "SELECT COUNT (*) FROM LOCALIDADES"
        ' SE MANDA LA SENTENCIA SQL AL BACKEND QUE ES ACCESS PARA Q DIGA CUANTAS HAY 
        miComandoO = New OleDbCommand(MiConsultaSql, oleConn)
        'EJECUTA EL COMANDO SQL en el ODB
        miResultadoScalar = miComandoO.ExecuteScalar
        'LIMPIA EL COMBOBOX 
        cbo_NW.Items.Clear()
        ' The NW list follows the same rules. Opening it also overwrites ValorAnteriorDelCombo for
        ' every other combo.
        cbo_NW.Items.Add("")

        For i = 0 To miResultadoScalar
            On Error Resume Next
            'ES para llenar los comboboxes con el nomnbre de la base de datos
            ResultadoConsulta.Read()
            cbo_NW.Items.Add(ResultadoConsulta.GetValue(1).ToString)
        Next
        'cierra conexiones
        MiComando.Dispose()
        miComandoO.Dispose()
        oleConn.Close()
        'carga antes del del
        ValorAnteriorDelCombo = cbo_NW.Text
    End Sub

    ''' <summary>
    ''' Checking chk_OSCURA hides chk_PUERTA, and unchecking it shows chk_PUERTA again. Only Visible
    ''' changes, so a hidden chk_PUERTA keeps its checked state.
    ''' </summary>
    Private Sub chk_OSCURA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_OSCURA.CheckedChanged
        ' The two Ifs together cover both states, so Visible always ends as the opposite of
        ' chk_OSCURA.Checked.
        If chk_OSCURA.Checked = True Then
            chk_PUERTA.Visible = False
        End If
        If chk_OSCURA.Checked = False Then
            chk_PUERTA.Visible = True
        End If
    End Sub
End Class
