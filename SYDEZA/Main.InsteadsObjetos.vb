' Saves the text boxes of an object's edit form into the OBJETOS table, one column per box, and
' fills two location combo boxes from the LOCALIDADES table. Each save handler runs when its box
' loses focus. It removes double and single quotes from the box and writes the cleaned text back.
' It then opens a Jet OLE DB connection to the file named by txtBase and runs a two-parameter
' UPDATE on the rows whose nombre equals txt_Nombre_Objeto. That name box and txtBase are the only
' state the handlers share, so the name must be filled in before any other field is left. Each
' call opens and closes its own connection, and nothing is kept between calls.
Partial Public Class Main
    'objeto--------------------------------------------------------------------
    Private Sub txt_Objeto_Instead_Looking_Under_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Looking_Under.LostFocus
        ' Double quotes are removed first, then single quotes. The stripped text goes back into
        ' the box, so what the user sees matches what is stored. Example: He said "no" becomes He
        ' said no.
        txt_Objeto_Instead_Looking_Under.Text = Replace(txt_Objeto_Instead_Looking_Under.Text, Chr(34), "")
        txt_Objeto_Instead_Looking_Under.Text = Replace(txt_Objeto_Instead_Looking_Under.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        ' txtBase is joined in as the Data Source, so it has to hold the path of the database
        ' file. The Jet 4.0 provider opens Access .mdb files.
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        ' A Try/Finally with no Catch: if anything inside fails, the command is disposed and the
        ' connection closed, and the exception still reaches the caller.
        Try
            cnn.Open()
            ' OleDb binds ? placeholders by position, not by name. The first parameter added fills
            ' the SET value and the second fills the WHERE name. Swapping the two AddWithValue
            ' lines would write the object name into the column and look up the row by the new
            ' text.
            cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Mirar_Debajo = ? WHERE OBJETOS.nombre = ?", cnn)
            ' The names @valor and @nombre are labels only; order is what counts. An empty box is
            ' sent as an empty string.
            cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Looking_Under.Text)
            cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
            ' ExecuteReader runs the UPDATE. CloseConnection hands the connection to the reader so
            ' that closing the reader would close it too; the Finally also closes it directly.
            rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        Finally
            ' The check is needed because cmd is still unassigned if Open throws.
            If cmd IsNot Nothing Then cmd.Dispose()
            ' Calling Close on a connection that never opened, or is already closed, does not
            ' throw, so this line also runs cleanly after a failed Open.
            cnn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the first handler, storing into Objeto_Instead_Buscar, but run straight
    ''' through with no Try/Finally. Dispose and Close here run only when every earlier step
    ''' succeeded.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Searching_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Searching.LostFocus
        ' Stripping happens before the parameter is built, so the stored text never contains
        ' either quote character. Example: it's is saved as its.
        txt_Objeto_Instead_Searching.Text = Replace(txt_Objeto_Instead_Searching.Text, Chr(34), "")
        txt_Objeto_Instead_Searching.Text = Replace(txt_Objeto_Instead_Searching.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        ' The connection is opened before the command is built, and the command is created on the
        ' already open connection.
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Buscar = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Searching.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        ' With CloseConnection the reader owns the connection, and the explicit Close two lines
        ' down shuts it here.
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Encender. If txt_Nombre_Objeto is still empty or holds an unsaved
    ''' name, zero rows match and the text is kept only in the box.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Switching_On_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Switching_On.LostFocus
        txt_Objeto_Instead_Switching_On.Text = Replace(txt_Objeto_Instead_Switching_On.Text, Chr(34), "")
        txt_Objeto_Instead_Switching_On.Text = Replace(txt_Objeto_Instead_Switching_On.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Encender = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Switching_On.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Apagar. The Switching_On and Switching_Off values live in
    ''' separate columns of the same row, so saving one never changes the other.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Switching_Off_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Switching_Off.LostFocus
        txt_Objeto_Instead_Switching_Off.Text = Replace(txt_Objeto_Instead_Switching_Off.Text, Chr(34), "")
        txt_Objeto_Instead_Switching_Off.Text = Replace(txt_Objeto_Instead_Switching_Off.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Apagar = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Switching_Off.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Abrir. The WHERE tests nombre for equality, so the text in
    ''' txt_Nombre_Objeto must match the stored name exactly, including spaces.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Opening_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Opening.LostFocus
        txt_Objeto_Instead_Opening.Text = Replace(txt_Objeto_Instead_Opening.Text, Chr(34), "")
        txt_Objeto_Instead_Opening.Text = Replace(txt_Objeto_Instead_Opening.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Abrir = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Opening.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Cerrar. Because each save opens and closes its own connection,
    ''' tabbing through every box performs one connect, update and close per box.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Closing_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Closing.LostFocus
        txt_Objeto_Instead_Closing.Text = Replace(txt_Objeto_Instead_Closing.Text, Chr(34), "")
        txt_Objeto_Instead_Closing.Text = Replace(txt_Objeto_Instead_Closing.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Cerrar = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Closing.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Llevar_Puesto. The box name and the column name differ, and the
    ''' SQL string is the only place that links them.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Wearing_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Wearing.LostFocus
        txt_Objeto_Instead_Wearing.Text = Replace(txt_Objeto_Instead_Wearing.Text, Chr(34), "")
        txt_Objeto_Instead_Wearing.Text = Replace(txt_Objeto_Instead_Wearing.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        ' Renaming this column in the database means editing this string too; a mismatch makes the
        ' UPDATE fail when the box loses focus.
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Llevar_Puesto = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Wearing.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Quitarte, following the same strip, write back and update order
    ''' as the handlers above.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Taking_Off_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Taking_Off.LostFocus
        txt_Objeto_Instead_Taking_Off.Text = Replace(txt_Objeto_Instead_Taking_Off.Text, Chr(34), "")
        txt_Objeto_Instead_Taking_Off.Text = Replace(txt_Objeto_Instead_Taking_Off.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Quitarte = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Taking_Off.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Romper. Here the box name and the column name carry different
    ''' words, so the link between them exists only in this SQL string.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Attacking_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Attacking.LostFocus
        txt_Objeto_Instead_Attacking.Text = Replace(txt_Objeto_Instead_Attacking.Text, Chr(34), "")
        txt_Objeto_Instead_Attacking.Text = Replace(txt_Objeto_Instead_Attacking.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Romper = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Attacking.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Besar. The quote stripping runs even when the text contains no
    ''' quotes; then Replace returns the text unchanged.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Kissing_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Kissing.LostFocus
        txt_Objeto_Instead_Kissing.Text = Replace(txt_Objeto_Instead_Kissing.Text, Chr(34), "")
        txt_Objeto_Instead_Kissing.Text = Replace(txt_Objeto_Instead_Kissing.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Besar = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Kissing.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Tocar, on every row whose nombre equals the name box.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Touching_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Touching.LostFocus
        txt_Objeto_Instead_Touching.Text = Replace(txt_Objeto_Instead_Touching.Text, Chr(34), "")
        txt_Objeto_Instead_Touching.Text = Replace(txt_Objeto_Instead_Touching.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Tocar = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Touching.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Agitar. An empty box overwrites any earlier text in that column
    ''' with an empty string.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Waving_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Waving.LostFocus
        txt_Objeto_Instead_Waving.Text = Replace(txt_Objeto_Instead_Waving.Text, Chr(34), "")
        txt_Objeto_Instead_Waving.Text = Replace(txt_Objeto_Instead_Waving.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Agitar = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Waving.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Tirar_de, following the same steps as the handlers above.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Pulling_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Pulling.LostFocus
        txt_Objeto_Instead_Pulling.Text = Replace(txt_Objeto_Instead_Pulling.Text, Chr(34), "")
        txt_Objeto_Instead_Pulling.Text = Replace(txt_Objeto_Instead_Pulling.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        ' The column name keeps its trailing _de, and the SET clause must name it exactly as the
        ' table defines it.
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Tirar_de = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Pulling.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Empujar. The order of the two AddWithValue calls must match the
    ''' order of the two ? marks.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Pushing_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Pushing.LostFocus
        txt_Objeto_Instead_Pushing.Text = Replace(txt_Objeto_Instead_Pushing.Text, Chr(34), "")
        txt_Objeto_Instead_Pushing.Text = Replace(txt_Objeto_Instead_Pushing.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Empujar = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Pushing.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Girar, using the name box read when focus leaves this field.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Turning_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Turning.LostFocus
        txt_Objeto_Instead_Turning.Text = Replace(txt_Objeto_Instead_Turning.Text, Chr(34), "")
        txt_Objeto_Instead_Turning.Text = Replace(txt_Objeto_Instead_Turning.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Girar = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Turning.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Retorcer. The control is named Squeezing, but only this SQL
    ''' string decides which column receives its text.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Squeezing_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Squeezing.LostFocus
        txt_Objeto_Instead_Squeezing.Text = Replace(txt_Objeto_Instead_Squeezing.Text, Chr(34), "")
        txt_Objeto_Instead_Squeezing.Text = Replace(txt_Objeto_Instead_Squeezing.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Retorcer = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Squeezing.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Quemar.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Burning_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Burning.LostFocus
        txt_Objeto_Instead_Burning.Text = Replace(txt_Objeto_Instead_Burning.Text, Chr(34), "")
        txt_Objeto_Instead_Burning.Text = Replace(txt_Objeto_Instead_Burning.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Quemar = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Burning.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Oler. Writing the stripped text back to the box changes the Text
    ''' property, but this happens while focus is already leaving, so no second save follows from
    ''' it.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Smelling_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Smelling.LostFocus
        txt_Objeto_Instead_Smelling.Text = Replace(txt_Objeto_Instead_Smelling.Text, Chr(34), "")
        txt_Objeto_Instead_Smelling.Text = Replace(txt_Objeto_Instead_Smelling.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Oler = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Smelling.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Saborear.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Tasting_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Tasting.LostFocus
        txt_Objeto_Instead_Tasting.Text = Replace(txt_Objeto_Instead_Tasting.Text, Chr(34), "")
        txt_Objeto_Instead_Tasting.Text = Replace(txt_Objeto_Instead_Tasting.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Saborear = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Tasting.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Comprar. Only the text is stored; nothing here reads it back or
    ''' checks it.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Buying_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Buying.LostFocus
        txt_Objeto_Instead_Buying.Text = Replace(txt_Objeto_Instead_Buying.Text, Chr(34), "")
        txt_Objeto_Instead_Buying.Text = Replace(txt_Objeto_Instead_Buying.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Comprar = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Buying.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Stores into Objeto_Instead_Escuchar, the last of the per-field save handlers.
    ''' </summary>
    Private Sub txt_Objeto_Instead_Listening_LostFocus(sender As Object, e As EventArgs) Handles txt_Objeto_Instead_Listening.LostFocus
        txt_Objeto_Instead_Listening.Text = Replace(txt_Objeto_Instead_Listening.Text, Chr(34), "")
        txt_Objeto_Instead_Listening.Text = Replace(txt_Objeto_Instead_Listening.Text, "'", "")
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        cmd = New OleDb.OleDbCommand("UPDATE OBJETOS SET OBJETOS.Objeto_Instead_Escuchar = ? WHERE OBJETOS.nombre = ?", cnn)
        cmd.Parameters.AddWithValue("@valor", txt_Objeto_Instead_Listening.Text)
        cmd.Parameters.AddWithValue("@nombre", txt_Nombre_Objeto.Text)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Fills the object-location list, or the PSI's, from the LOCALIDADES table when it opens.
    ''' </summary>
    Private Sub cbo_LOCALIZACION_OBJETO_DropDown(sender As Object, e As EventArgs) Handles cbo_LOCALIZACION_OBJETO.DropDown, cbo_LOCALIZACION_PSI.DropDown
        ' Casting sender lets one handler serve both combo boxes listed in Handles. CType throws
        ' InvalidCastException if the handler is ever wired to a control that is not a ComboBox.
        Dim Lista As ComboBox = CType(sender, ComboBox)
        Dim rd As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim cnn As OleDb.OleDbConnection
        Dim A As String
        A = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        cnn = New OleDb.OleDbConnection(A)
        cnn.Open()
        ' SELECT * fetches every column, but only NombreLocalidad is read. With no ORDER BY, rows
        ' come in whatever order Jet returns them.
        cmd = New OleDb.OleDbCommand("SELECT * FROM LOCALIDADES", cnn)
        rd = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        ' The list is cleared on every drop-down, so it is rebuilt from the current table and
        ' repeated openings do not duplicate items.
        Lista.Items.Clear()
        ' The two fixed entries always sit at indexes 0 and 1, ahead of the table rows. With an
        ' empty LOCALIDADES table they are the only choices. Example: rows Cueva and Bosque give
        ' fuera de escena, aquí, Cueva, Bosque.
        Lista.Items.Add("fuera de escena")
        Lista.Items.Add("aquí")
        ' Read returns True while a row is available, so the loop stops after the last row and
        ' runs zero times on an empty table.
        Do Until rd.Read = False
            ' A Null NombreLocalidad turns into an empty string through DBNull.ToString, which
            ' adds a blank item to the list.
            Lista.Items.Add(rd("NombreLocalidad").ToString)
        Loop
        ' Because the reader was opened with CloseConnection, closing it here also closes the
        ' connection opened above.
        rd.Close()
    End Sub

End Class
