''' <summary>
''' A script editor form for building a game's event scripts. On load it fills a tree with Spanish
''' action names grouped into four categories. Picking a leaf shows the one input control that
''' action needs and writes a caption into lbl_MENSAJE. Button1 then reads that caption back as a
''' key and appends the matching English statement to lsb_SCRIPT. The captions set in
''' tvwSCRIPT_AfterSelect must therefore match the Case strings in Button1_Click character for
''' character, or the add button silently does nothing. ComboBox1 separately mirrors the chosen
''' trigger phrase and shows an English translation.
''' </summary>
Public Class Script

    Private Sub Script_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clearing first keeps repeated loads from duplicating nodes. The index-based Nodes(0) to
        ' Nodes(3) calls below rely on the categories being added in exactly this order.
        tvwSCRIPT.Nodes.Clear()
        tvwSCRIPT.Nodes.Add("Imprimir")
        ' Nodes(0) is the "Imprimir" category just added, so these three leaves belong to it;
        ' inserting a new category above would shift every later index.
        tvwSCRIPT.Nodes(0).Nodes.Add("Di")
        tvwSCRIPT.Nodes(0).Nodes.Add("Limpia la pantalla")
        tvwSCRIPT.Nodes(0).Nodes.Add("Pulsa una tecla")
        tvwSCRIPT.Nodes.Add("Control del juego")
        tvwSCRIPT.Nodes(1).Nodes.Add("Mueve al jugador a otra localidad")
        tvwSCRIPT.Nodes(1).Nodes.Add("Termina el juego")
        tvwSCRIPT.Nodes(1).Nodes.Add("Termina el juego ganando")
        tvwSCRIPT.Nodes(1).Nodes.Add("Termina el juego perdiendo")
        tvwSCRIPT.Nodes.Add("Objetos")
        tvwSCRIPT.Nodes(2).Nodes.Add("Da un objeto al jugador")
        tvwSCRIPT.Nodes(2).Nodes.Add("Quita un objeto al jugador")
        tvwSCRIPT.Nodes(2).Nodes.Add("Mueve un objeto")
        tvwSCRIPT.Nodes(2).Nodes.Add("Haz el objeto inaccesible")
        tvwSCRIPT.Nodes(2).Nodes.Add("Haz el objeto accesible")
        tvwSCRIPT.Nodes.Add("Sonidos")
        tvwSCRIPT.Nodes(3).Nodes.Add("Toca un Ogg")
        tvwSCRIPT.Nodes(3).Nodes.Add("Toca un AIFF")

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs) Handles ComboBox1.TextChanged
        ' The Spanish label always echoes the combo text. The English label changes only for the
        ' two phrases handled below; any other text leaves lbl_INGLES showing its previous value.
        lbl_ESPAÑOL.Text = ComboBox1.Text
        Select Case ComboBox1.Text
            Case "Cuando el juego empieza"
                lbl_INGLES.Text = "When play begins"
            Case "Cuando el juego termina"
                lbl_INGLES.Text = "When play ends"
        End Select

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged

    End Sub

    Private Sub ComboBox3_SystemColorsChanged(sender As Object, e As EventArgs) Handles ComboBox3.SystemColorsChanged
        lbl_ESPAÑOL.Text = ComboBox1.Text

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Only the leaf captions are matched, so selecting a category node such as "Objetos" leaves
    ''' the controls as the last leaf set them.
    ''' </summary>
    Private Sub tvwSCRIPT_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles tvwSCRIPT.AfterSelect

        ' Each case shows lbl_MENSAJE and at most one input control (rich text, locations, objects
        ' or sounds), hiding the other three. The caption written is often reworded from the node
        ' text, for example "Da un objeto al jugador" becomes "Da el objeto al jugador", and
        ' Button1_Click matches that caption, not the node text.
        Select Case tvwSCRIPT.SelectedNode.Text
            Case "Di"
                ' "Di" is the only action that takes free text, so only here is the rich text box
                ' shown.
                rtxt_di.Visible = True
                lbl_MENSAJE.Visible = True
                lbl_MENSAJE.Text = "Mensaje:"
                cbo_LOCALIDADES.Visible = False
                cbo_OBJETOS.Visible = False
                cbo_SOUND.Visible = False
            Case "Limpia la pantalla"
                rtxt_di.Visible = False
                lbl_MENSAJE.Visible = True
                lbl_MENSAJE.Text = "Limpia la pantalla"
                cbo_LOCALIDADES.Visible = False
                cbo_OBJETOS.Visible = False
                cbo_SOUND.Visible = False
            Case "Pulsa una tecla"
                rtxt_di.Visible = False
                lbl_MENSAJE.Visible = True
                lbl_MENSAJE.Text = "Pulsa una tecla"
                cbo_LOCALIDADES.Visible = False
                cbo_OBJETOS.Visible = False
                cbo_SOUND.Visible = False
            Case "Mueve al jugador a otra localidad"
                rtxt_di.Visible = False
                lbl_MENSAJE.Visible = True
                lbl_MENSAJE.Text = "Mueve el jugador a: "
                ' The destination is taken from the locations combo when the statement is added.
                cbo_LOCALIDADES.Visible = True
                cbo_OBJETOS.Visible = False
                cbo_SOUND.Visible = False
            Case "Termina el juego"
                rtxt_di.Visible = False
                lbl_MENSAJE.Visible = True
                lbl_MENSAJE.Text = "Terminar el juego"
                cbo_LOCALIDADES.Visible = False
                cbo_OBJETOS.Visible = False
                cbo_SOUND.Visible = False
            Case "Termina el juego ganando"
                rtxt_di.Visible = False
                lbl_MENSAJE.Visible = True
                lbl_MENSAJE.Text = "Terminar el juego ganando"
                cbo_LOCALIDADES.Visible = False
                cbo_OBJETOS.Visible = False
                cbo_SOUND.Visible = False
            Case "Termina el juego perdiendo"
                rtxt_di.Visible = False
                lbl_MENSAJE.Visible = True
                lbl_MENSAJE.Text = "Terminar el juego perdiendo"
                cbo_LOCALIDADES.Visible = False
                cbo_OBJETOS.Visible = False
                cbo_SOUND.Visible = False
            Case "Da un objeto al jugador"
                rtxt_di.Visible = False
                lbl_MENSAJE.Visible = True
                lbl_MENSAJE.Text = "Da el objeto al jugador"
                cbo_LOCALIDADES.Visible = False
                ' All five object actions share cbo_OBJETOS as their single parameter.
                cbo_OBJETOS.Visible = True
                cbo_SOUND.Visible = False
            Case "Quita un objeto al jugador"
                rtxt_di.Visible = False
                lbl_MENSAJE.Visible = True
                lbl_MENSAJE.Text = "Quita el objeto al jugador"
                cbo_LOCALIDADES.Visible = False
                cbo_OBJETOS.Visible = True
                cbo_SOUND.Visible = False
            Case "Mueve un objeto"
                rtxt_di.Visible = False
                lbl_MENSAJE.Visible = True
                lbl_MENSAJE.Text = "Mueve un objeto"
                cbo_LOCALIDADES.Visible = False
                cbo_OBJETOS.Visible = True
                cbo_SOUND.Visible = False
            Case "Haz el objeto inaccesible"
                rtxt_di.Visible = False
                lbl_MENSAJE.Visible = True
                lbl_MENSAJE.Text = "Hacer el objeto inaccesible"
                cbo_LOCALIDADES.Visible = False
                cbo_OBJETOS.Visible = True
                cbo_SOUND.Visible = False
            Case "Haz el objeto accesible"
                rtxt_di.Visible = False
                lbl_MENSAJE.Visible = True
                lbl_MENSAJE.Text = "Hacer el objeto accesible"
                cbo_LOCALIDADES.Visible = False
                cbo_OBJETOS.Visible = True
                cbo_SOUND.Visible = False
            Case "Toca un Ogg"
                rtxt_di.Visible = False
                lbl_MENSAJE.Visible = True
                lbl_MENSAJE.Text = "Tocar un Ogg"
                cbo_LOCALIDADES.Visible = False
                cbo_OBJETOS.Visible = False
                ' Both sound actions read the sound name from cbo_SOUND.
                cbo_SOUND.Visible = True
            Case "Toca un AIFF"
                rtxt_di.Visible = False
                lbl_MENSAJE.Visible = True
                lbl_MENSAJE.Text = "Tocar un AIFF"
                cbo_LOCALIDADES.Visible = False
                cbo_OBJETOS.Visible = False
                cbo_SOUND.Visible = True
        End Select


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Dispatches on the caption left by the last tree selection. Before any leaf is picked,
        ' the label holds whatever text it started with, matches no case and nothing is added.
        Select Case lbl_MENSAJE.Text
            Case "Mensaje:"
                ' Chr(34) wraps the message in double quotes; a message of Hola becomes Say
                ' "Hola". With no emptiness check here, an empty box still adds Say followed by
                ' two quote marks.
                lsb_SCRIPT.Items.Add("Say " & Chr(34) & rtxt_di.Text & Chr(34))
            Case "Limpia la pantalla"
                lsb_SCRIPT.Items.Add("Clear the screen")
            Case "Pulsa una tecla"
                lsb_SCRIPT.Items.Add("Wait for any key")
            Case "Mueve el jugador a: "
                ' An empty combo adds nothing; choosing Cocina would add "Now the player is in
                ' Cocina".
                If cbo_LOCALIDADES.Text <> "" Then
                    lsb_SCRIPT.Items.Add("Now the player is in " & cbo_LOCALIDADES.Text)
                End If
            Case "Terminar el juego"
                lsb_SCRIPT.Items.Add("End the game")
            Case "Terminar el juego ganando"
                lsb_SCRIPT.Items.Add("End the game in victory")
            Case "Terminar el juego perdiendo"
                lsb_SCRIPT.Items.Add("End the game in death")
            Case "Da el objeto al jugador"
                If cbo_OBJETOS.Text <> "" Then
                    ' With Llave chosen this adds "Now Llave is carried by the player"; an empty
                    ' combo adds nothing.
                    lsb_SCRIPT.Items.Add("Now " & cbo_OBJETOS.Text & " is carried by the player")
                End If
            Case "Quita el objeto al jugador"
                If cbo_OBJETOS.Text <> "" Then
                    ' The statement places the object "here" rather than naming a location.
                    lsb_SCRIPT.Items.Add("Now " & cbo_OBJETOS.Text & " is here")
                End If
            Case "Mueve un objeto"
                If cbo_OBJETOS.Text <> "" Then
                    ' The object is named but no destination is included in the text.
                    lsb_SCRIPT.Items.Add("Move " & cbo_OBJETOS.Text & " to the location")
                End If
            Case "Hacer el objeto inaccesible"
                If cbo_OBJETOS.Text <> "" Then
                    ' With Llave chosen this adds "Remove Llave from play".
                    lsb_SCRIPT.Items.Add("Remove " & cbo_OBJETOS.Text & " from play")
                End If
            Case "Hacer el objeto accesible"
                If cbo_OBJETOS.Text <> "" Then
                    ' Same "Now ... is" form as the give action, ending with "in the location"
                    ' instead.
                    lsb_SCRIPT.Items.Add("Now " & cbo_OBJETOS.Text & " is in the location")
                End If
            Case "Tocar un Ogg"
                If cbo_SOUND.Text <> "" Then
                    ' The Ogg and AIFF actions produce identical text; the format is not recorded
                    ' in the statement.
                    lsb_SCRIPT.Items.Add("Play the sound of " & cbo_SOUND.Text)
                End If
            Case "Tocar un AIFF"
                If cbo_SOUND.Text <> "" Then
                    lsb_SCRIPT.Items.Add("Play the sound of " & cbo_SOUND.Text)
                End If
                ' Sits inside the AIFF case, so it runs only for that action, even when the guard
                ' above added nothing. It selects the last list item; on an empty list Count - 1
                ' is -1, which clears the selection.
                lsb_SCRIPT.SelectedIndex = lsb_SCRIPT.Items.Count - 1
        End Select
    End Sub
End Class
