''' <summary>
''' Checks that the main window's menu bar shows exactly the Fichero and Ayuda menus, in that order,
''' and that both are visible.
''' </summary>
<TestFixture>
Public Class ProgramaTests
    <Test>
    Public Sub LaVentanaPrincipalMuestraSusMenus()
        Dim m = Dialogos.Ventana()
        Assert.That(m.MenuMain.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text), [Is].EqualTo({"&Fichero", "&Ayuda"}))
        Assert.That(m.MenuMain.Items.Cast(Of ToolStripItem).All(Function(i) i.Visible))
    End Sub
End Class
