Imports System.Data
Imports System.Data.OleDb

''' <summary>
''' The game's extensions. ListarPropiedadesIniciales writes every checked entry of the list as a
''' line of the game's opening, so each entry is a whole sentence such as "Include Basic Screen
''' Effects by Emily Short". The list is kept in INICIO.Librerias, one entry per line; an entry
''' comes checked when it is added or read.
''' </summary>
Public Class Librerias

    Private Sub btn_LIBRERIAS_Volver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LIBRERIAS_Volver.Click

        Me.Close()

    End Sub

    Private Sub btn_LIBRERIAS_Añadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LIBRERIAS_Añadir.Click

        Dim NuevaLibreria As String = InputBox("Teclea la librería que quieres incluir:", "Añadir Librería")

        ' InputBox returns an empty string on Cancel, so nothing is added then.
        If NuevaLibreria = "" Then
            Exit Sub
        End If

        CheckedListBox_LIBRERIAS.Items.Add(NuevaLibreria, True)
        GuardarLibrerias()

    End Sub

    Private Sub btn_LIBRERIAS_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LIBRERIAS_Eliminar.Click

        CheckedListBox_LIBRERIAS.Items.Remove(CheckedListBox_LIBRERIAS.SelectedItem)
        GuardarLibrerias()

    End Sub

    ''' <summary>
    ''' Fills the list from the text kept in INICIO.Librerias (called when a game is opened).
    ''' </summary>
    Public Sub CargarLibrerias(ByVal TextoLibrerias As String)

        CheckedListBox_LIBRERIAS.Items.Clear()

        For Each Libreria As String In Split(TextoLibrerias, vbCrLf)
            If Libreria <> "" Then
                CheckedListBox_LIBRERIAS.Items.Add(Libreria, True)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Writes the whole list, one entry per line, into the game's INICIO row.
    ''' </summary>
    Private Sub GuardarLibrerias()

        Dim TextoLibrerias As String = ""
        For Each Libreria As String In CheckedListBox_LIBRERIAS.Items
            TextoLibrerias = TextoLibrerias & Libreria & vbCrLf
        Next

        Dim txtConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim StarConn As New OleDb.OleDbConnection(txtConnection)
        StarConn.Open()
        ' INICIO holds a single row, so, as the other INICIO saves, there is no WHERE.
        Dim command As New OleDb.OleDbCommand("UPDATE INICIO SET INICIO.Librerias = ?", StarConn)
        command.Parameters.AddWithValue("@valor", TextoLibrerias)
        Dim dr As OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
        command.Dispose()
        StarConn.Close()

    End Sub

End Class
