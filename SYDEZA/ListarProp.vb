''' <summary>
''' Lets the user view and edit the text in Rtxt_Propiedades_Objetos and move it to or from the
''' clipboard. Each edit action (select all, cut, copy, paste, undo, and select-and-copy) is wired
''' to two menu items, and both handlers call the same control methods, so a change to one must be
''' mirrored in its twin. Showing the form puts focus on the text control, one button just closes
''' the form, and another copies all the text and then closes it. The handlers share no state beyond
''' the text control and the clipboard.
''' </summary>
Public Class ListarProp
    ''' <summary>
    ''' Closes without touching the clipboard, unlike the btn3EN1 handler below.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CERRAR.Click
        Me.Close()
    End Sub

    Private Sub CortarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EditarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditarToolStripMenuItem.Click

    End Sub

    Private Sub SeleccionarTodoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleccionarTodoToolStripMenuItem.Click
        Me.Rtxt_Propiedades_Objetos.SelectAll()
    End Sub
    ''' <summary>
    ''' Twin of the handler above for a second menu item, and it must behave the same.
    ''' </summary>
    Private Sub SeleccionarTodoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleccionarTodoToolStripMenuItem1.Click
        Me.Rtxt_Propiedades_Objetos.SelectAll()
    End Sub

    Private Sub CortarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CortarToolStripMenuItem1.Click
        Me.Rtxt_Propiedades_Objetos.Cut()
    End Sub

    Private Sub CortarToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CortarToolStripMenuItem.Click
        Me.Rtxt_Propiedades_Objetos.Cut()
    End Sub

    Private Sub CopiarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem.Click
        Me.Rtxt_Propiedades_Objetos.Copy()
    End Sub

    Private Sub CopiarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem1.Click
        Me.Rtxt_Propiedades_Objetos.Copy()
    End Sub

    Private Sub PegarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PegarToolStripMenuItem1.Click
        Me.Rtxt_Propiedades_Objetos.Paste()
    End Sub

    Private Sub PegarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PegarToolStripMenuItem.Click
        Me.Rtxt_Propiedades_Objetos.Paste()
    End Sub

    ''' <summary>
    ''' Undo takes back the control's own last edit, including a cut or paste done through these
    ''' menus.
    ''' </summary>
    Private Sub DeshacerToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeshacerToolStripMenuItem4.Click
        Me.Rtxt_Propiedades_Objetos.Undo()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Me.Rtxt_Propiedades_Objetos.Undo()
    End Sub

    Private Sub SelecciontarYCopiarTodoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelecciontarYCopiarTodoToolStripMenuItem.Click
        ' SelectAll must run before Copy, otherwise only the user's current selection reaches the
        ' clipboard.
        Me.Rtxt_Propiedades_Objetos.SelectAll()
        Me.Rtxt_Propiedades_Objetos.Copy()
    End Sub

    Private Sub SeleccionarYCopiarTodoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleccionarYCopiarTodoToolStripMenuItem.Click
        Me.Rtxt_Propiedades_Objetos.SelectAll()
        Me.Rtxt_Propiedades_Objetos.Copy()
    End Sub

    Private Sub ListarProp_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub ListarProp_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Shown fires only on first display, so focus is set once and the keyboard shortcuts act
        ' on the text right away.
        Me.Rtxt_Propiedades_Objetos.Focus()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3EN1.Click
        ' The text is copied before Close so the clipboard gets it while the form is still open.
        Me.Rtxt_Propiedades_Objetos.SelectAll()
        Me.Rtxt_Propiedades_Objetos.Copy()
        Me.Close()
    End Sub
End Class 'LISTARPROP
