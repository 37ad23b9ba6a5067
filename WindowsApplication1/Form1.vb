''' <summary>
''' Prompts for an adventure name when the new-file menu item is clicked, keeps it in
''' NombreFicheroJhi, then offers a save dialog prefilled with that name.
''' </summary>
Public Class Form1
    Public NombreFicheroJhi As String
    Private Sub NuevoFicheroJhiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuevoFicheroJhiToolStripMenuItem.Click
        Dim nuevofichero As New SaveFileDialog

        NombreFicheroJhi = InputBox("Nombre de la aventura:", "Título del juego", AcceptButton)
        MsgBox("El nombre de la aventura es: " & NombreFicheroJhi)
        nuevofichero.DefaultExt = "Jhi"
        nuevofichero.AddExtension = True
        nuevofichero.CheckFileExists = False
        nuevofichero.CheckPathExists = True
        ' With AddExtension on, a name lacking an extension gets .Jhi appended.
        nuevofichero.FileName = NombreFicheroJhi

        nuevofichero.ShowDialog()

    End Sub
End Class
