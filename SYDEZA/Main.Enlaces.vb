' Routes the main form's toolbar buttons and menu items to shared sorting and listing routines, so
' a button and its matching menu entry run the same code. Other menu items open fixed web
' addresses by starting a new Process. One button shows the Script form as a modal dialog. The
' routines called here share no state in this file and need no particular call order.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    '----------------------------------------------------- TOOLSTRIP
    'TABLAS DE HIPERVÍNCULOS

    Private Sub ToolStripButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click
        ' The toolbar button is the only entry point in this file for sorting objects; the sorting
        ' and listing routines below can each be reached from both a button and a menu item.
        OrdenarObjetosPorCreacion()
    End Sub

    ''' <summary>
    ''' This button and the menu item that follows call the same routine, so changing that routine
    ''' changes both entry points at once.
    ''' </summary>
    Private Sub ToolStripButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton16.Click
        OrdenarPSIsPorCreacion()
    End Sub

    Private Sub OrdenarPSIsPorCreaciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdenarPSIsPorCreaciónToolStripMenuItem.Click
        OrdenarPSIsPorCreacion()
    End Sub

    Private Sub ToolStripButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton17.Click
        ' Both the toolbar and the menu reach the listing routine through these two one-line
        ' handlers, so any checks added before the call must go in each handler.
        ListarTodasLasLocalidades()
    End Sub

    Private Sub ListarTodasLasLocalidadesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListarTodasLasLocalidadesToolStripMenuItem.Click
        ListarTodasLasLocalidades()
    End Sub

    Private Sub ToolStripButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton18.Click
        ListarTodosLosObjetos()
    End Sub

    Private Sub ListarTodosLosObjetosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListarTodosLosObjetosToolStripMenuItem.Click
        ListarTodosLosObjetos()
    End Sub

    Private Sub ToolStripButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton19.Click
        ListarTodosLosPSIs()
    End Sub

    Private Sub ListarTodosLosPSIsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListarTodosLosPSIsToolStripMenuItem.Click
        ListarTodosLosPSIs()
    End Sub
    'SCRIPT
    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles btn_SCRIPT.Click
        ' ShowDialog is modal, so this handler returns only after the Script form closes, and the
        ' main form cannot be used meanwhile.
        Script.ShowDialog()

    End Sub

    '____________________AYUDA
    Private Sub EnlaceALaWebDeSYDEZAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnlaceALaWebDeSYDEZAToolStripMenuItem.Click

    End Sub

    ' CONEXIONES WEB
    Private Sub PáginaDeInicioToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PáginaDeInicioToolStripMenuItem.Click
        ' Each click creates a fresh Process. Only the file name is set, so every other StartInfo
        ' setting keeps its default and Process.Start alone decides how the address is opened.
        Dim proc As New System.Diagnostics.Process
        With proc
            .StartInfo.FileName = "http://project.example/"
            ' If nothing can open the address, Start throws an exception, and no handler in this
            ' method catches it.
            .Start()
        End With
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the home page item, differing only in the address it opens.
    ''' </summary>
    Private Sub UltimaVersiónDeSydezaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UltimaVersiónDeSydezaToolStripMenuItem.Click
        Dim proc As New System.Diagnostics.Process
        With proc
            .StartInfo.FileName = "http://project.example/releases"
            .Start()
        End With
    End Sub

    Private Sub SugerenciaDeMejorasToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SugerenciaDeMejorasToolStripMenuItem.Click
        Dim proc As New System.Diagnostics.Process
        With proc
            .StartInfo.FileName = "http://project.example/workitem/list/basic"
            .Start()
        End With
    End Sub

    Private Sub EnlaceASydezaEnElCAADToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EnlaceASydezaEnElCAADToolStripMenuItem.Click
        Dim proc As New System.Diagnostics.Process
        With proc
            .StartInfo.FileName = "http://foro.caad.es/viewtopic.php?f=12&t=4612"
            .Start()
        End With
    End Sub

    '--------------------------------------------------------------------------------------------

    Private Sub GroupBox_AJUSTES_INICIALES_Enter(sender As System.Object, e As System.EventArgs) Handles GroupBox_AJUSTES_INICIALES.Enter

    End Sub

    ''' <summary>
    ''' The body is empty, so the event is wired through Handles but has no effect when it is
    ''' raised.
    ''' </summary>
    Private Sub GroupBox_AJUSTES_INICIALES_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles GroupBox_AJUSTES_INICIALES.KeyPress

    End Sub

    Private Sub TabINICIO_Click(sender As System.Object, e As System.EventArgs) Handles TabINICIO.Click

    End Sub
End Class
