''' <summary>
''' Dialog for editing a response text in a rich text box and writing it back into the current cell
''' of one of four grids on Main. The grid is chosen by the string in
''' Main.DataGridQueLlamaARespuestas, which the caller must set before the user accepts. On accept,
''' each line feed becomes the literal marker "[Line Break]" and double quotes become single quotes.
''' The result goes into that grid's current cell and the form closes. Cancel closes without
''' writing, and two groups of menu items forward undo, cut, copy, paste and select all to the text
''' box.
''' </summary>
Public Class Respuestas


    ''' <summary>
    ''' Flattens the text into one line for storage; for example "Hola", a line feed, then "adios"
    ''' becomes "Hola[Line Break]adios".
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ACEPTAR.Click
        Dim TEXTOENTERO2 As String = ""
        Dim TEXTOENTERO As String = rtb_TEXTO_RESPUESTA.Text

        ' Mid is 1-based, so the loop runs from 1 to Len; empty text skips the loop and an empty
        ' string is written.
        For n As Integer = 1 To Len(TEXTOENTERO)  ' para cada una de las letras haz ..

            If Mid(TEXTOENTERO, n, 1) <> vbLf Then  ' si la letra no es un salto de linea (vbLf) entonces ..
                TEXTOENTERO2 &= Mid(TEXTOENTERO, n, 1)




            Else
                TEXTOENTERO2 &= "[Line Break]"


            End If

        Next






        ' A value matching no case writes nothing, yet the form still closes; the named grid must
        ' have a current cell, since CurrentCell is Nothing otherwise and setting Value fails.
        Select Case Main.DataGridQueLlamaARespuestas


            Case "datagrid_PRERESPUESTAS_ALEATORIAS_PSIs"

                ' Quotes are replaced after the line-break pass; RefreshEdit makes an open cell
                ' editor show the new value instead of its old text.
                Main.datagrid_PRERESPUESTAS_ALEATORIAS_PSIs.CurrentCell.Value = Replace(TEXTOENTERO2, ControlChars.Quote, "'") ' vuelvo a meter el texto
                Main.datagrid_PRERESPUESTAS_ALEATORIAS_PSIs.RefreshEdit()

            Case "DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS"
                Main.DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS.CurrentCell.Value = Replace(TEXTOENTERO2, ControlChars.Quote, "'") ' vuelvo a meter el texto
                Main.DataGrid_PSIS_RESPUESTAS_PREDEFINIDAS.RefreshEdit()

            Case "datagrid_RESPUESTAS_ALEATORIAS_PSIs"
                Main.datagrid_RESPUESTAS_ALEATORIAS_PSIs.CurrentCell.Value = Replace(TEXTOENTERO2, ControlChars.Quote, "'") ' vuelvo a meter el texto
                Main.datagrid_RESPUESTAS_ALEATORIAS_PSIs.RefreshEdit()

            Case "datagrid_RESPUESTAS_PSIs"
                Main.datagrid_RESPUESTAS_PSIs.CurrentCell.Value = Replace(TEXTOENTERO2, ControlChars.Quote, "'") ' vuelvo a meter el texto
                Main.datagrid_RESPUESTAS_PSIs.RefreshEdit()

        End Select


        Me.Close()


    End Sub

    ''' <summary>
    ''' Closing here discards the edited text; the grid cell keeps its previous value.
    ''' </summary>
    Private Sub btn_CANCELAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CANCELAR.Click
        Me.Close()
    End Sub

    Private Sub rtb_TEXTO_RESPUESTA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtb_TEXTO_RESPUESTA.TextChanged

    End Sub

    Private Sub MenuStripRESPUESTAS_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStripRESPUESTAS.ItemClicked

    End Sub

    Private Sub EditarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditarToolStripMenuItem.Click

    End Sub

    Private Sub DeshacerToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeshacerToolStripMenuItem4.Click
        rtb_TEXTO_RESPUESTA.Undo()
    End Sub

    Private Sub CortarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CortarToolStripMenuItem.Click
        rtb_TEXTO_RESPUESTA.Cut()
    End Sub

    Private Sub CopiarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem.Click
        rtb_TEXTO_RESPUESTA.Copy()
    End Sub

    Private Sub PegarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PegarToolStripMenuItem.Click
        rtb_TEXTO_RESPUESTA.Paste()
    End Sub

    Private Sub SeleccionarTodoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleccionarTodoToolStripMenuItem.Click
        rtb_TEXTO_RESPUESTA.SelectAll()
    End Sub

    ''' <summary>
    ''' This second group of menu items repeats the same five text-box actions as the first group,
    ''' so a change to one group should be made to both.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        rtb_TEXTO_RESPUESTA.Undo()
    End Sub

    Private Sub CortarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CortarToolStripMenuItem1.Click
        rtb_TEXTO_RESPUESTA.Cut()
    End Sub

    Private Sub CopiarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripMenuItem1.Click
        rtb_TEXTO_RESPUESTA.Copy()
    End Sub

    Private Sub PegarToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PegarToolStripMenuItem1.Click
        rtb_TEXTO_RESPUESTA.Paste()
    End Sub

    Private Sub SeleccionarTodoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleccionarTodoToolStripMenuItem1.Click
        rtb_TEXTO_RESPUESTA.SelectAll()
    End Sub
End Class
