' Lets the user maintain the synonyms of the PSI named in txt_SINONIMOS_PSIS, keeping the list box
' and the SINONIMOS_PSI table of the Jet database at txtBase in step. Adding checks the typed name
' against the list and the PSI name before inserting a row. Deleting removes the selected
' synonym's row for that PSI and drops it from the list.
Imports System.Data
Imports System.Data.OleDb

Public Class SinonimosPSIs

    Private Sub btn_SINONIMOS_Volver_Topicos_PSIs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SINONIMOS_Volver_PSIs.Click

        Me.Close()

    End Sub

    Private Sub btn_SINONIMOS_Añadir_SINÓNIMOS_TOPICOS_PSIS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SINÓNIMOS_PSIS.Click

        ' Cancelling the InputBox also returns an empty string, so it is reported as a blank
        ' synonym.
        Dim NombreNuevoSinonimo As String = InputBox("Teclea el nombre para el nuevo sinónimo:", "Añadir Sinónimo")

        If NombreNuevoSinonimo = "" Then
            MsgBox("No has introducido el nombre de ningún sinónimo. Inténtalo de nuevo", , "SINÓNIMO EN BLANCO")
        ElseIf lsb_SINONIMOS_PSIS.FindStringExact(NombreNuevoSinonimo) <> -1 Then
            lsb_SINONIMOS_PSIS.SelectedIndex = lsb_SINONIMOS_PSIS.FindStringExact(NombreNuevoSinonimo)
            MsgBox("El sinónimo que quieres introducir ya existe en el listado. Inténtalo de nuevo con otro sinónimo.", , "SINÓNIMO DUPLICADO")
        ElseIf UCase(NombreNuevoSinonimo) = UCase(Main.txt_Nombre_PSI.Text) Then
            MsgBox("El sinónimo que quieres introducir es el nombre del PSI. Inténtalo de nuevo con otro sinónimo.", , "SINÓNIMO DUPLICADO")
        Else

            lsb_SINONIMOS_PSIS.Items.Add(NombreNuevoSinonimo)
            lsb_SINONIMOS_PSIS.SelectedIndex = lsb_SINONIMOS_PSIS.FindStringExact(NombreNuevoSinonimo)

            Dim Conexion As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" + txtBase
            Using Cnn As New OleDbConnection(Conexion)
                Cnn.Open()

                ' OleDb binds ? placeholders by position, not by name, so the parameters must be
                ' added in the order psi, sinonimo.
                Using CMD As New OleDb.OleDbCommand("INSERT INTO SINONIMOS_PSI (psi, sinonimo) values (?, ?)", Cnn)
                    CMD.Parameters.AddWithValue("psi", txt_SINONIMOS_PSIS.Text & "")
                    CMD.Parameters.AddWithValue("sinonimo", NombreNuevoSinonimo)
                    ' The reader only runs the INSERT, and CloseConnection closes Cnn when the
                    ' reader is disposed.
                    Using RD As OleDbDataReader = CMD.ExecuteReader(CommandBehavior.CloseConnection)
                    End Using
                    CMD.Dispose()
                End Using
                Cnn.Close()
            End Using
        End If

    End Sub

    Private Sub btn_SINONIMOS_Eliminar_Topicos_psis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SINONIMOS_Eliminar_psis.Click

        Dim Conexion As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" + txtBase
        Using Cnn As New OleDbConnection(Conexion)
            Cnn.Open()

            ' The parameters follow the WHERE clause's order: sinonimo first, then psi.
            Using cmd As New OleDbCommand("DELETE FROM SINONIMOS_PSI WHERE SINONIMOS_PSI." & "sinonimo= ?" & " and " & "SINONIMOS_PSI.psi= ?", Cnn)
                ' Appending "" turns an absent selection into an empty string rather than Nothing.
                cmd.Parameters.AddWithValue("sinonimo", lsb_SINONIMOS_PSIS.SelectedItem & "")
                cmd.Parameters.AddWithValue("psi", txt_SINONIMOS_PSIS.Text & "")
                Using rd As OleDbDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                End Using


                lsb_SINONIMOS_PSIS.Items.Remove(lsb_SINONIMOS_PSIS.SelectedItem)

                cmd.Dispose()
            End Using
            Cnn.Close()
        End Using

        lsb_SINONIMOS_PSIS.Items.Remove(lsb_SINONIMOS_PSIS.SelectedItem)
    End Sub

    Private Sub SinonimosPSIs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SinonimosPSIs_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' With focus on the add button, pressing Enter starts adding a synonym straight away.
        btn_SINÓNIMOS_PSIS.Focus()
    End Sub
End Class
