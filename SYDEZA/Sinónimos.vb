Imports System.Data
Imports System.Data.OleDb

''' <summary>
''' The synonyms of the object on screen (Main.txt_Nombre_Objeto). The object loader fills the
''' list; each row of SINONIMOS_OBJETOS pairs the object's name with one synonym, as SinonimosPSIs
''' does for SINONIMOS_PSI.
''' </summary>
Public Class Sinónimos

    Private Sub btn_SINONIMOS_Volver_Objetos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SINONIMOS_Volver_Objetos.Click

        ' Closing the form ends its ShowDialog, and the test suite relies on this to get control
        ' back from the modal loop.
        Me.Close()

    End Sub

    Private Sub btn_SINÓNIMOS_Objetos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SINÓNIMOS_Objetos.Click

        Dim NombreNuevoSinonimo As String = InputBox("Teclea el nombre para el nuevo sinónimo:", "Añadir Sinónimo")

        ' InputBox returns an empty string on Cancel, so cancelling also shows the blank-name
        ' message.
        If NombreNuevoSinonimo = "" Then
            MsgBox("No has introducido el nombre de ningún sinónimo. Inténtalo de nuevo", , "SINÓNIMO EN BLANCO")
        ElseIf lsb_SINONIMOS_Objetos.FindStringExact(NombreNuevoSinonimo) <> -1 Then
            ' The existing entry is selected so the user can see which synonym clashed.
            lsb_SINONIMOS_Objetos.SelectedIndex = lsb_SINONIMOS_Objetos.FindStringExact(NombreNuevoSinonimo)
            MsgBox("El sinónimo que quieres introducir ya existe en el listado. Inténtalo de nuevo con otro sinónimo.", , "SINÓNIMO DUPLICADO")
        ElseIf UCase(NombreNuevoSinonimo) = UCase(Main.txt_Nombre_Objeto.Text) Then
            ' UCase on both sides makes this check ignore case as well: for the object "espada",
            ' the answer "Espada" is refused.
            MsgBox("El sinónimo que quieres introducir es el nombre del objeto. Inténtalo de nuevo con otro sinónimo.", , "SINÓNIMO DUPLICADO")
        Else

            ' The list is updated before the row is written, and the new entry is selected.
            lsb_SINONIMOS_Objetos.Items.Add(NombreNuevoSinonimo)
            lsb_SINONIMOS_Objetos.SelectedIndex = lsb_SINONIMOS_Objetos.FindStringExact(NombreNuevoSinonimo)

            ' txtBase supplies the Data Source path of the game file, and a new connection is
            ' opened on each click.
            Dim Conexion As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" + txtBase
            Dim Cnn As New OleDbConnection(Conexion)
            Cnn.Open()

            ' The ? markers bind by position, so the object's name must be added before the
            ' synonym.
            Dim CMD As New OleDb.OleDbCommand("INSERT INTO SINONIMOS_OBJETOS (objeto, sinonimo) values (?, ?)", Cnn)
            CMD.Parameters.AddWithValue("objeto", Main.txt_Nombre_Objeto.Text)
            CMD.Parameters.AddWithValue("sinonimo", NombreNuevoSinonimo)
            ' ExecuteReader runs the INSERT as soon as it is called, and the reader is never read.
            ' CloseConnection would close Cnn when the reader closes, but Cnn.Close below closes
            ' it anyway.
            Dim RD As OleDbDataReader = CMD.ExecuteReader(CommandBehavior.CloseConnection)
            CMD.Dispose()
            Cnn.Close()
        End If

    End Sub

    Private Sub btn_SINONIMOS_Eliminar_Objetos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SINONIMOS_Eliminar_Objetos.Click

        Dim Conexion As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" + txtBase
        Dim Cnn As New OleDbConnection(Conexion)
        Cnn.Open()

        ' ? parameters bind by position: synonym first, then the object.
        Dim cmd As New OleDbCommand("DELETE FROM SINONIMOS_OBJETOS WHERE SINONIMOS_OBJETOS.sinonimo= ? and SINONIMOS_OBJETOS.objeto= ?", Cnn)
        ' Appending "" turns a missing selection (Nothing) into an empty string. The add handler
        ' never stores a blank synonym, so the DELETE then matches no row.
        cmd.Parameters.AddWithValue("sinonimo", lsb_SINONIMOS_Objetos.SelectedItem & "")
        cmd.Parameters.AddWithValue("objeto", Main.txt_Nombre_Objeto.Text)
        Dim rd As OleDbDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

        ' The item leaves the list only after the DELETE has run.
        lsb_SINONIMOS_Objetos.Items.Remove(lsb_SINONIMOS_Objetos.SelectedItem)

        cmd.Dispose()
        Cnn.Close()

    End Sub

End Class
