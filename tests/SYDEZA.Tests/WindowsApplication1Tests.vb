''' <summary>
''' Drives the form's new-adventure menu item with scripted dialog answers and checks that the
''' entered title is reported, proposed as the Jhi file name and stored on the form.
''' </summary>
<TestFixture>
Public Class WindowsApplication1Tests
    <Test>
    Public Sub NuevoFicheroJhiMuestraElTituloYLoProponeComoNombreDeFichero()
        Dim f As New WindowsApplication1.Form1
        f.Show()
        Dim propuesto As String = Nothing
        Dim extension As String = Nothing
        Dialogos.Responder("Cueva", CType(Sub(d As Form)
                                              ' Only the editable DropDown combo box is read;
                                              ' First throws if the dialog has none, failing the
                                              ' test.
                                              propuesto = Dialogos.Controles(d).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text
                                              Dialogos.Boton(d, "Cancel").PerformClick()
                                          End Sub, Action(Of Form)))
        f.NuevoFicheroJhiToolStripMenuItem.PerformClick()
        Assert.That(Dialogos.Mensajes.Last(), [Is].EqualTo("El nombre de la aventura es: Cueva"))
        Assert.That(propuesto, [Is].EqualTo("Cueva"))
        Assert.That(f.NombreFicheroJhi, [Is].EqualTo("Cueva"))

        ' A name of a file not made yet is taken at once; the queued Cancel is left unused.
        Dialogos.Mensajes.Clear()
        ' The GUID keeps the temp path unique, so the name cannot match an existing file.
        Dialogos.Responder("Faro", IO.Path.Combine(IO.Path.GetTempPath(), "sydeza-" & Guid.NewGuid().ToString("N") & ".Jhi"),
                           CType(Sub(d As Form) Dialogos.Boton(d, "Cancel").PerformClick(), Action(Of Form)))
        f.NuevoFicheroJhiToolStripMenuItem.PerformClick()
        f.Close()
        ' Clearing the leftover response stops it from answering a dialog in a later test.
        Assert.That(Dialogos.Respuestas.Count, [Is].EqualTo(1))
        Dialogos.Respuestas.Clear()
        Assert.That(Dialogos.Mensajes, [Is].EqualTo({"El nombre de la aventura es: Faro"}))
    End Sub
End Class
