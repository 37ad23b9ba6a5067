Imports System.Data
Imports System.Data.OleDb

''' <summary>
''' What the game says instead of moving through each exit of the room on screen. The room loader
''' fills the boxes; each box is kept in its Instead column of LOCALIDADES when it loses focus, on
''' the row whose Id is in Main.txt_ID.
''' </summary>
Public Class InsteadLocalidades

    Private Sub btn_INSTEAD_Volver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_INSTEAD_Volver.Click
        ' Pressing this button takes the focus from the box being edited, so that box's LostFocus
        ' save has already run by the time Close is reached.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Puts the focus on the box of the exit whose button was pressed (Main.Boton_Picado).
    ''' </summary>
    Private Sub InsteadLocalidades_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Boton_Picado is the part of the pressed button's name after "btn_"; a value matching no
        ' case leaves the focus where the form first put it. The focus is set on Shown because a
        ' control can take it only once the form is visible.
        Select Case Main.Boton_Picado
            Case "NW"
                txt_INSTEAD_LOCALIDAD_NW.Focus()
            Case "N"
                txt_INSTEAD_LOCALIDAD_N.Focus()
            Case "NE"
                txt_INSTEAD_LOCALIDAD_NE.Focus()
            Case "W"
                txt_INSTEAD_LOCALIDAD_W.Focus()
            Case "E"
                txt_INSTEAD_LOCALIDAD_E.Focus()
            Case "SW"
                txt_INSTEAD_LOCALIDAD_SW.Focus()
            Case "S"
                txt_INSTEAD_LOCALIDAD_S.Focus()
            Case "SE"
                txt_INSTEAD_LOCALIDAD_SE.Focus()
            ' EN, SA, SU and BA are the two-letter codes of the enter, exit, up and down buttons,
            ' while their boxes and columns use the full words Entrar, Salir, Subir and Bajar.
            Case "EN"
                txt_INSTEAD_LOCALIDAD_ENTRAR.Focus()
            Case "SA"
                txt_INSTEAD_LOCALIDAD_SALIR.Focus()
            Case "SU"
                txt_INSTEAD_LOCALIDAD_SUBIR.Focus()
            Case "BA"
                txt_INSTEAD_LOCALIDAD_BAJAR.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Writes one box into its column of the room on screen. Quotes are removed first, as Main does
    ''' for the objects' Instead texts, since the listing puts the text between quotes.
    ''' </summary>
    Private Sub GuardarInstead(ByVal Caja As TextBox, ByVal Columna As String)
        ' Chr(34) is the double quote and Chr(39) the single quote; writing the result back into
        ' Caja.Text keeps the box equal to what is stored, so a text typed as say "no" is shown
        ' and saved as say no.
        Caja.Text = Replace(Caja.Text, Chr(34), "")
        Caja.Text = Replace(Caja.Text, Chr(39), "")

        Dim Conexion As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim Cnn As New OleDbConnection(Conexion)
        Cnn.Open()

        ' Columna is joined into the SQL text, so it must be one of the fixed column names the
        ' handlers below pass. The text and the Id go in as ? parameters, which OleDb binds by
        ' position, so the two AddWithValue calls must stay in the order of the question marks.
        Dim CMD As New OleDbCommand("UPDATE LOCALIDADES SET LOCALIDADES." & Columna & " = ? WHERE LOCALIDADES.ID = ?", Cnn)
        CMD.Parameters.AddWithValue("@valor", Caja.Text)
        ' CInt throws when Main.txt_ID is empty or not a number, so a save needs a room to have
        ' been loaded into Main first.
        CMD.Parameters.AddWithValue("@id", CInt(Main.txt_ID.Text))
        ' ExecuteReader runs the UPDATE; an Id that matches no row changes nothing and raises no
        ' error.
        Dim RD As OleDbDataReader = CMD.ExecuteReader(CommandBehavior.CloseConnection)
        CMD.Dispose()
        Cnn.Close()
    End Sub

    ''' <summary>
    ''' Each box is saved whenever it loses focus, edited or not, so tabbing through the boxes
    ''' rewrites every column it passes.
    ''' </summary>
    Private Sub txt_INSTEAD_LOCALIDAD_NW_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_INSTEAD_LOCALIDAD_NW.LostFocus
        GuardarInstead(txt_INSTEAD_LOCALIDAD_NW, "InsteadNW")
    End Sub

    Private Sub txt_INSTEAD_LOCALIDAD_N_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_INSTEAD_LOCALIDAD_N.LostFocus
        GuardarInstead(txt_INSTEAD_LOCALIDAD_N, "InsteadN")
    End Sub

    Private Sub txt_INSTEAD_LOCALIDAD_NE_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_INSTEAD_LOCALIDAD_NE.LostFocus
        GuardarInstead(txt_INSTEAD_LOCALIDAD_NE, "InsteadNE")
    End Sub

    Private Sub txt_INSTEAD_LOCALIDAD_W_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_INSTEAD_LOCALIDAD_W.LostFocus
        GuardarInstead(txt_INSTEAD_LOCALIDAD_W, "InsteadW")
    End Sub

    Private Sub txt_INSTEAD_LOCALIDAD_E_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_INSTEAD_LOCALIDAD_E.LostFocus
        GuardarInstead(txt_INSTEAD_LOCALIDAD_E, "InsteadE")
    End Sub

    Private Sub txt_INSTEAD_LOCALIDAD_SW_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_INSTEAD_LOCALIDAD_SW.LostFocus
        GuardarInstead(txt_INSTEAD_LOCALIDAD_SW, "InsteadSW")
    End Sub

    Private Sub txt_INSTEAD_LOCALIDAD_S_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_INSTEAD_LOCALIDAD_S.LostFocus
        GuardarInstead(txt_INSTEAD_LOCALIDAD_S, "InsteadS")
    End Sub

    Private Sub txt_INSTEAD_LOCALIDAD_SE_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_INSTEAD_LOCALIDAD_SE.LostFocus
        GuardarInstead(txt_INSTEAD_LOCALIDAD_SE, "InsteadSE")
    End Sub

    ''' <summary>
    ''' The enter, exit, up and down boxes are saved the same way, into InsteadEntrar, InsteadSalir,
    ''' InsteadSubir and InsteadBajar.
    ''' </summary>
    Private Sub txt_INSTEAD_LOCALIDAD_ENTRAR_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_INSTEAD_LOCALIDAD_ENTRAR.LostFocus
        GuardarInstead(txt_INSTEAD_LOCALIDAD_ENTRAR, "InsteadEntrar")
    End Sub

    Private Sub txt_INSTEAD_LOCALIDAD_SALIR_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_INSTEAD_LOCALIDAD_SALIR.LostFocus
        GuardarInstead(txt_INSTEAD_LOCALIDAD_SALIR, "InsteadSalir")
    End Sub

    Private Sub txt_INSTEAD_LOCALIDAD_SUBIR_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_INSTEAD_LOCALIDAD_SUBIR.LostFocus
        GuardarInstead(txt_INSTEAD_LOCALIDAD_SUBIR, "InsteadSubir")
    End Sub

    Private Sub txt_INSTEAD_LOCALIDAD_BAJAR_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_INSTEAD_LOCALIDAD_BAJAR.LostFocus
        GuardarInstead(txt_INSTEAD_LOCALIDAD_BAJAR, "InsteadBajar")
    End Sub

End Class
