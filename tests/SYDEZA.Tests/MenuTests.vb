Imports SYDEZA

<TestFixture>
Public Class MenuTests

    <Test>
    Public Sub NuevoFicheroJhiCreaElJuegoYMuestraLasPestañas()
        Dim m = Dialogos.Ventana()
        ' Hiding the tab control first lets the test see that creating a game shows it.
        m.TabControl1.Visible = False
        Dim ruta = Dialogos.NuevoJuego("Cueva", "Ana")
        Assert.That(m.TabControl1.Visible)
        ' Module2.txtBase holds the path of the open game file once the game is created.
        Assert.That(Module2.txtBase, [Is].EqualTo(ruta))
        Assert.That(Dialogos.Consultar(ruta, "SELECT NombreDelJuego || '/' || Autor FROM INICIO"), [Is].EqualTo("Cueva/Ana"))
        ' The new file holds twelve tables, not counting sqlite_sequence, which SQLite creates
        ' itself for AUTOINCREMENT tables.
        Assert.That(Dialogos.Consultar(ruta, "SELECT COUNT(*) FROM sqlite_master WHERE type = 'table' AND name <> 'sqlite_sequence'"), [Is].EqualTo(12))
    End Sub

    <Test>
    Public Sub NuevoFicheroJhiRechazaUnTituloVacio()
        Dim m = Dialogos.Ventana()
        Dim anterior = Module2.txtBase
        ' Two answers are queued: an empty title, then one that must not be used. If the code went
        ' on to ask for an author after the empty title, the second answer would be consumed.
        Dialogos.Responder("", "no se pide")
        Dialogos.Disparar(m.NuevoFicheroJhiToolStripMenuItem, "Click")
        ' Getting the second answer back from the queue proves the empty title stopped the command
        ' before any further prompt.
        Assert.That(Dialogos.Respuestas.Dequeue(), [Is].EqualTo("no se pide"))
        Assert.That(Module2.txtBase, [Is].EqualTo(anterior))
    End Sub

    <Test>
    Public Sub AbrirFicheroJhiCargaLasListasDelJuego()
        Dim m = Dialogos.Ventana()
        Dim ruta = Dialogos.NuevoJuego("Faro", "Luis")
        ' The rows are inserted straight into the file, so the lists after Abrir can only come
        ' from it; each list keeps insertion order.
        Dialogos.Consultar(ruta, "INSERT INTO LOCALIDADES (NombreLocalidad) VALUES ('Playa'), ('Faro')")
        Dialogos.Consultar(ruta, "INSERT INTO OBJETOS (Nombre) VALUES ('Llave')")
        Dialogos.Consultar(ruta, "INSERT INTO PSIS (NombrePSI) VALUES ('Farero')")
        m.txt_Título_De_La_Aventura.Text = ""
        Dialogos.Abrir(ruta)
        Assert.That(m.txt_Título_De_La_Aventura.Text, [Is].EqualTo("Faro"))
        Assert.That(m.lst_LOCALIDADES.Items, [Is].EqualTo({"Playa", "Faro"}))
        Assert.That(m.lstbox_OBJETOS.Items, [Is].EqualTo({"Llave"}))
        Assert.That(m.lst_PSIS.Items, [Is].EqualTo({"Farero"}))
    End Sub

    <Test>
    Public Sub LoQueGuardaUnManejadorSeLeeAlReabrir()
        Dim m = Dialogos.Ventana()
        Dim ruta = Dialogos.NuevoJuego()
        m.chk_Banner_text.Checked = True
        m.cbo_Status_Line_Left_1.Text = "Puntos"
        Dialogos.Disparar(m.cbo_Status_Line_Left_1, "LostFocus")
        ' Unchecking may store 0 in the column. The direct UPDATE sets it back to 1, so a checked
        ' box after Abrir can only come from reading Chk_BannerText.
        m.chk_Banner_text.Checked = False
        Dialogos.Consultar(ruta, "UPDATE INICIO SET Chk_BannerText = 1")
        m.cbo_Status_Line_Left_1.Text = ""
        Dialogos.Abrir(ruta)
        Assert.That(m.chk_Banner_text.Checked)
        Assert.That(m.cbo_Status_Line_Left_1.Text, [Is].EqualTo("Puntos"))
    End Sub

    <Test>
    Public Sub AyudaMuestraSusMensajesYVentanas()
        Dim m = Dialogos.Ventana()
        Dialogos.Mensajes.Clear()
        m.VerAyudaToolStripMenuItem.PerformClick()
        Assert.That(Dialogos.Mensajes.Last(), [Does].StartWith("Ayuda aún no disponible."))
        ' The registration item asks for a key; the queued clave answers it, and the reply is
        ' expected to say the product will be free.
        Dialogos.Responder("clave")
        m.RegistrarProductoToolStripMenuItem.PerformClick()
        Assert.That(Dialogos.Mensajes.Last(), [Does].Contain("el producto será gratuito"))
        m.AcercaDeToolStripMenuItem.PerformClick()
        ' The about form is expected to be visible once the click returns, so the test closes it
        ' itself.
        Assert.That(SYDEZA.My.MyProject.Forms.AcercaDe.Visible)
        SYDEZA.My.MyProject.Forms.AcercaDe.Close()
        Dim abierta As Form = Nothing
        ' The handler captures whichever form the item opens so its type can be checked.
        Dialogos.Responder(CType(Sub(f As Form)
                                     abierta = f
                                     f.Close()
                                 End Sub, Action(Of Form)))
        m.ComandosDeTesteoToolStripMenuItem.PerformClick()
        Assert.That(abierta, [Is].InstanceOf(Of AyudaTesteo))
    End Sub

    <Test>
    Public Sub TerminarCierraElPrograma()
        ' The real program is started under mono as its own process, because closing it ends that
        ' process; xdotool then drives its window.
        Dim exe = GetType(Main).Assembly.Location
        Using p = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Dim ventana = ""
            ' Polls every half second, up to 60 times (about 30 seconds), for a window named
            ' exactly SYDEZA.
            For i = 1 To 60
                Threading.Thread.Sleep(500)
                ventana = Xdotool("search --name ^SYDEZA$").Trim()
                If ventana <> "" Then Exit For
            Next
            ' getwindowgeometry --shell prints lines such as X=... and Y=...; when the search
            ' lists several windows, the first one is used.
            Dim geometria = Xdotool("getwindowgeometry --shell " & ventana.Split(CChar(vbLf))(0))
            Dim x = CInt(geometria.Split(CChar(vbLf)).First(Function(l) l.StartsWith("X=")).Substring(2))
            Dim y = CInt(geometria.Split(CChar(vbLf)).First(Function(l) l.StartsWith("Y=")).Substring(2))
            Threading.Thread.Sleep(1000)
            ' Clicks 25 px right of and 12 px below the window's top-left corner, where the first
            ' menu is expected. Up and Return are then expected to reach and choose Terminar.
            Xdotool("mousemove " & (x + 25) & " " & (y + 12) & " click 1")
            Threading.Thread.Sleep(500)
            Xdotool("key Up Return")
            ' Waits up to ten seconds for the process to exit. A process still running is killed
            ' so it does not outlive the test.
            Dim terminado = p.WaitForExit(10000)
            If Not terminado Then p.Kill()
            Assert.That(terminado)
        End Using
    End Sub

    Private Function Xdotool(argumentos As String) As String
        ' Runs xdotool with the given arguments and returns its whole standard output. The output
        ' is read before WaitForExit so a full pipe cannot stall the wait.
        Using p = Process.Start(New ProcessStartInfo("xdotool", argumentos) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim salida = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return salida
        End Using
    End Function
End Class
