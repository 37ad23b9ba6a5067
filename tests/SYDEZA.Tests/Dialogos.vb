Imports System.Reflection

''' <summary>
''' Answers the program's modal dialogs as a user would: each InputBox or file dialog takes the
''' next answer queued by the test (Nothing cancels it), each message box is read and accepted.
''' A queued Action(Of Form) handles the next other modal form of the program.
''' </summary>
Public Module Dialogos
    Public ReadOnly Respuestas As New Queue(Of Object)
    Public ReadOnly Mensajes As New List(Of String)
    Private reloj As Timer

    Public Sub Responder(ParamArray respuestas() As Object)
        For Each r In respuestas
            Dialogos.Respuestas.Enqueue(r)
        Next
        If reloj Is Nothing Then
            reloj = New Timer With {.Interval = 50}
            AddHandler reloj.Tick, AddressOf Atender
            reloj.Start()
        End If
    End Sub

    ''' <summary>The main window, created as the program creates it, shown, with a new game file open.</summary>
    Public Function Ventana() As SYDEZA.Main
        Dim m = SYDEZA.My.MyProject.Forms.Main
        If Not m.Visible Then m.Show()
        Return m
    End Function

    ''' <summary>
    ''' Fichero > Nuevo fichero Jhi with a title, an author and a new path, then Abrir on it, which
    ''' empties the lists of an earlier test's game; returns the path.
    ''' </summary>
    Public Function NuevoJuego(Optional titulo As String = "Cueva", Optional autor As String = "Ana") As String
        Dim ruta = IO.Path.Combine(IO.Path.GetTempPath(), "sydeza-" & Guid.NewGuid().ToString("N") & ".Jhi")
        Responder(titulo, autor, ruta)
        Disparar(Ventana().NuevoFicheroJhiToolStripMenuItem, "Click")
        Abrir(ruta)
        Return ruta
    End Function

    ''' <summary>Fichero > Abrir fichero Jhi on the given path.</summary>
    Public Sub Abrir(ruta As String)
        Responder(ruta)
        Disparar(Ventana().AbriFicheroJhiToolStripMenuItem, "Click")
    End Sub

    ''' <summary>Runs SQL on a game file, to set up or read what a test needs.</summary>
    Public Function Consultar(ruta As String, sql As String) As Object
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & ruta), cmd = cn.CreateCommand()
            cn.Open()
            cmd.CommandText = sql
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Raises a control's event (LostFocus, Click, ...) as the user's action would.</summary>
    Public Sub Disparar(control As Object, evento As String)
        control.GetType().GetMethod("On" & evento, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, {GetType(EventArgs)}, Nothing).Invoke(control, {EventArgs.Empty})
    End Sub

    Public Function Controles(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Controles(x)))
    End Function

    Public Function Boton(f As Form, ParamArray textos() As String) As Button
        Return Controles(f).OfType(Of Button).FirstOrDefault(Function(b) textos.Contains(b.Text.Replace("&", "")))
    End Function

    Private Sub Atender(sender As Object, e As EventArgs)
        ' The newest modal form goes first: it is the one that blocks the others.
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).Reverse().ToList()
            Dim tipo = f.GetType().FullName
            If tipo.EndsWith("MessageBoxForm") Then
                Mensajes.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                Controles(f).OfType(Of Button).First().PerformClick()
            ElseIf Respuestas.Count = 0 Then
                Continue For
            ElseIf TypeOf Respuestas.Peek() Is Action(Of Form) Then
                CType(Respuestas.Dequeue(), Action(Of Form))(f)
            ElseIf tipo.EndsWith("DialogForm") Then
                Dim ruta = CStr(Respuestas.Dequeue())
                If ruta Is Nothing Then
                    Boton(f, "Cancel").PerformClick()
                Else
                    Controles(f).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = ruta
                    ' Pressed after this tick, so that a message the dialog shows is answered by the next.
                    f.BeginInvoke(New MethodInvoker(AddressOf Boton(f, "Save", "Open").PerformClick))
                End If
            ElseIf tipo = "System.Windows.Forms.Form" Then
                Dim texto = CStr(Respuestas.Dequeue())
                If texto Is Nothing Then
                    Boton(f, "Cancel").PerformClick()
                Else
                    Controles(f).OfType(Of TextBox).First().Text = texto
                    Boton(f, "OK").PerformClick()
                End If
            End If
        Next
    End Sub
End Module
