Partial Public Class Main

    '----------------------------------------------------- MENÚ FICHERO
    Private Sub NuevoFicheroJhiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NuevoFicheroJhiToolStripMenuItem.Click
        ' Only delegates to CreaciónDeLaBaseDeDatos. The data handlers elsewhere in the form open
        ' whatever file txtBase names.
        Call CreaciónDeLaBaseDeDatos()
    End Sub

    Private Sub AbriFicheroJhiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AbriFicheroJhiToolStripMenuItem.Click
        ' Only delegates to CargarLaBaseDeDatos.
        Call CargarLaBaseDeDatos()
    End Sub

    ''' <summary>
    ''' End stops the process at once, so FormClosing handlers and Dispose do not run.
    ''' </summary>
    Private Sub TerminarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TerminarToolStripMenuItem.Click
        End
    End Sub

    '----------------------------------------------------- MENÚ AYUDA
    Private Sub VerAyudaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VerAyudaToolStripMenuItem.Click
        ' Each vbCr starts a new line inside the message box.
        MsgBox("Ayuda aún no disponible." & vbCr & "Poco a poco, tío" & vbCr & "¡¡¡ No puedo hacerlo todo yo solo !!!" & vbCr & "El programa, posiblemente esté finalizado para finales del 2012, después del fin del mundo anunciado por los Mayas ;)")
    End Sub

    Private Sub RegistrarProductoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RegistrarProductoToolStripMenuItem.Click
        Dim clave As String
        clave = InputBox("Teclea la clave para activar el producto:")
        ' The third argument sets the box's title. The second is left empty, which keeps the
        ' default single OK button.
        MsgBox("Registras el producto minuciosamente, y dentro encuentras un arenque rojo que rapidamente guardas en tu inventario, luego, recuerdas que Fenvifen ha dicho en el CAAD que el producto será gratuito", , "Registrando Sydeza")
    End Sub

    Private Sub AcercaDeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AcercaDeToolStripMenuItem.Click
        ' Show opens the form through its default instance without blocking, so the main form
        ' stays usable while it is open.
        AcercaDe.Show()
    End Sub

End Class
