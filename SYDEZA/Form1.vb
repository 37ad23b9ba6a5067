' Creates new adventure files as Jet databases and manages the form's menu, image and window
' actions. Creating a file asks for a title, then a save path, then builds the database through
' ADOX and adds an INICIO table through an ADODB connection on the same connection string. The
' shared fields NombreFicheroJhi and RutaFicheroJhi carry the title and the chosen path from the
' prompt and dialog into the database step. The editing tabs stay hidden until either the create
' or the open menu action makes them visible. The location picture box owns its current image and
' disposes the old one whenever it is replaced or cleared.
Option Explicit On
Imports ADODB
Imports ADOX
Imports System
Imports System.IO 'Libreria que permite a la aplicacion manipular (leer y escribir) ficheros
Imports System.Collections.Generic 'Libreria que permite listas genericas.
Imports Microsoft.Win32 'Libreria permite usar funciones como GetValue('claves','Valores').
Imports System.Data.OleDb


''' <summary>
''' Formulario Principal
''' </summary>
''' 
Public Class Form1
    'VARIABLES GLOBALES
    Public NombreFicheroJhi As String
    ''' <summary>
    ''' Set only after the save dialog returns OK, and used as the Data Source of the Jet connection
    ''' string.
    ''' </summary>
    Public RutaFicheroJhi As String
    Public CadenaConexion As String
    Public dbConnection As OleDbConnection

    'CREAR FICHERO JHI
    Private Sub NuevoFicheroJhiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuevoFicheroJhiToolStripMenuItem.Click
        Dim dlgGuardar As New SaveFileDialog

        Dim dbConn As ADODB.Connection
        Dim dbCat As ADOX.Catalog
        Dim dbTable As ADOX.Table
        Dim dbCno As String
        Dim dbTableName As String


        NombreFicheroJhi = InputBox("Nombre de la aventura:", "Título del juego")

        ' InputBox returns an empty string both on Cancel and on an empty entry, so either one
        ' ends the action before any dialog appears.
        If NombreFicheroJhi = "" Then
            Exit Sub
        End If

        dlgGuardar.DefaultExt = "Jhi"
        dlgGuardar.AddExtension = True
        dlgGuardar.CheckPathExists = True
        ' Suggesting the title as the file name means that, with AddExtension and DefaultExt,
        ' accepting "Cueva" saves as "Cueva.Jhi".
        dlgGuardar.FileName = NombreFicheroJhi
        dlgGuardar.Filter = "Ficheros Jhi (*.Jhi)|*.Jhi|Todos los archivos (*.*)|*.*"
        dlgGuardar.ShowHelp = True
        dlgGuardar.Title = "Guardar Fichero Jhi"

        dlgGuardar.Title = "Guardar Fichero Jhi"

        If dlgGuardar.ShowDialog() = DialogResult.OK Then
            RutaFicheroJhi = dlgGuardar.FileName

            dbCat = New ADOX.Catalog
            dbTable = New ADOX.Table
            dbConn = New ADODB.Connection

            ' The path is wrapped in double quotes, so a path such as C:\juegos\Mi aventura.Jhi
            ' gives Data Source="C:\juegos\Mi aventura.Jhi";.
            dbCno = "Provider='Microsoft.Jet.OLEDB.4.0';Data Source=""" & _
                RutaFicheroJhi & """;"

            Try
                ' Create writes a new empty database file. Any COMException is swallowed,
                ' including the one raised when the file already exists, so control always reaches
                ' the table step.
                dbCat.Create(dbCno)

            Catch ex As System.Runtime.InteropServices.COMException
                ' Ignoramos si el archivo ya existe
            Catch ex As System.Exception
                MsgBox(ex.Message & vbCrLf & ex.StackTrace)

            End Try

            Try
                dbTableName = "INICIO"

                'Open Connection
                dbConn.Open(dbCno)

                'Join the Catalog to the Connection
                dbCat.ActiveConnection = dbConn

                'Assign the Table Name
                dbTable.Name = dbTableName

                'Add Auto-increment Column
                dbTable.Columns.Append("Id", ADOX.DataTypeEnum.adInteger, 0)
                ' ADOX exposes provider properties such as AutoIncrement only once the column
                ' belongs to a catalog, so this assignment has to come before the next line.
                dbTable.Columns("Id").ParentCatalog = dbCat
                dbTable.Columns("Id").Properties("AutoIncrement").Value = True


                'Add Columns 
                dbTable.Columns.Append("NombreDelJuego", ADOX.DataTypeEnum.adVarWChar, 50)
                dbTable.Columns.Append("Autor", ADOX.DataTypeEnum.adVarWChar, 50)
                dbTable.Columns.Append("Librerias", ADOX.DataTypeEnum.adVarWChar, 50)
                ' Long text columns hold the plot and description, while the adVarWChar columns
                ' are limited to 50 characters.
                dbTable.Columns.Append("TramaDeLaHistoria", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                dbTable.Columns.Append("Genero", ADOX.DataTypeEnum.adVarWChar, 50)
                dbTable.Columns.Append("VersionJuego", ADOX.DataTypeEnum.adVarWChar, 50)
                dbTable.Columns.Append("DescripcionDeLaHistoria", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                dbTable.Columns.Append("Puntuacion", ADOX.DataTypeEnum.adBoolean, 0)
                dbTable.Columns.Append("DescripcionLocalidad", ADOX.DataTypeEnum.adBoolean, 0)
                ' Four characters fit a four-digit year stored as text.
                dbTable.Columns.Append("AñoCreacion", ADOX.DataTypeEnum.adVarWChar, 4)
                dbTable.Columns.Append("MostrarSalidas", ADOX.DataTypeEnum.adBoolean, 0)
                dbTable.Columns.Append("TestLocalidades", ADOX.DataTypeEnum.adInteger, 0)

                'Create Table in the DB
                dbCat.Tables.Append(dbTable)


            Catch ex As System.Runtime.InteropServices.COMException
                ' Ignoramos si la tabla ya existe


            Catch ex As System.Exception
                MsgBox(ex.Message & vbCrLf & ex.StackTrace)

            Finally
                'Clear Memory
                If dbConn.State <> ADODB.ObjectStateEnum.adStateClosed Then dbConn.Close()
                dbConn = Nothing
                dbCat.ActiveConnection = Nothing
                dbCat = Nothing
                dbTable = Nothing
            End Try

            ' The tabs appear after any OK in the save dialog, even when an error message was
            ' shown above.
            TabControl1.Visible = True


        Else : Exit Sub


        End If

    End Sub


    Private Sub VerAyudaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerAyudaToolStripMenuItem.Click
        MsgBox("Ayuda aún no disponible." & vbCr & "Poco a poco, tío" & vbCr & "¡¡¡ No puedo hacerlo todo yo solo !!!" & vbCr & "El programa, posiblemente esté finalizado para finales del 2012, después del fin del mundo anunciado por los Mayas ;)")
    End Sub

    Private Sub RegistrarProductoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrarProductoToolStripMenuItem.Click
        Dim clave As String
        clave = InputBox("Teclea la clave para activar el producto:")
        MsgBox("Registras el producto minuciosamente, y dentro encuentras un arenque rojo que rapidamente guardas en tu inventario, luego, recuerdas que Fenvifen ha dicho en el CAAD que el producto será gratuito", , "Registrando Sydeza")
    End Sub


    Private Sub AcercaDeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeToolStripMenuItem.Click
        AcercaDe.Show()
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Librerias.Show()
    End Sub


    Private Sub AbriFicheroJhiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbriFicheroJhiToolStripMenuItem.Click

        ' This reveals the tabs without asking for a path or reading a file.
        TabControl1.Visible = True

    End Sub

    ''' <summary>
    ''' End stops the process at once, so the form's closing events do not run.
    ''' </summary>
    Private Sub TerminarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TerminarToolStripMenuItem.Click
        End
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_GRAFICO_LOCALIDAD.Click
        Dim ficheroGraficoLocalidad As String

        Dim dlgAbrir As New OpenFileDialog

        If dlgAbrir.ShowDialog() = DialogResult.OK Then
            ficheroGraficoLocalidad = dlgAbrir.FileName

            lbl_RUTA_DEL_GRAFICO.Text = dlgAbrir.SafeFileName
            Try
                ' The old image is kept until the new one is assigned, so the picture box never
                ' shows a disposed image. Disposing it also releases the file that Image.FromFile
                ' kept open. If loading fails, the previous image stays in place and is not
                ' disposed.
                Dim imagenAnterior As Image = PictureBox_GRAFICO_LOCALIDAD.Image
                PictureBox_GRAFICO_LOCALIDAD.Image = Image.FromFile(ficheroGraficoLocalidad)
                If imagenAnterior IsNot Nothing Then imagenAnterior.Dispose()
            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The box is cleared before the old image is disposed, so it never paints a disposed
        ' image. Clicking when the box is empty does nothing.
        Dim imagenAnterior As Image = PictureBox_GRAFICO_LOCALIDAD.Image
        PictureBox_GRAFICO_LOCALIDAD.Image = Nothing
        If imagenAnterior IsNot Nothing Then imagenAnterior.Dispose()
    End Sub
End Class
