Imports ADODB
Imports ADOX
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports System.Windows.Forms

''' <summary>
''' Creates project databases and loads their rooms, objects and PSIs into the editor forms. All
''' state is shared through the public fields below.
''' </summary>
Partial Module Module2

    ''' <summary>
    ''' Path of the project file currently open. Every loader in this module builds its connection
    ''' string from it.
    ''' </summary>
    Public txtBase As String

    ''' <summary>
    ''' Game title as typed when the project was created. It is also the default file name in the
    ''' save dialog.
    ''' </summary>
    Public NombreFicheroJhi As String
    ''' <summary>
    ''' Author name from the second prompt in CreaciónDeLaBaseDeDatos. It may be empty. It is
    ''' written into INICIO.Autor of the new file, cut to 50 characters. Opening an existing file
    ''' does not set it, because CargarLaBaseDeDatos puts the stored author straight on the form.
    ''' </summary>
    Public NombreDelAutor As String
    ''' <summary>
    ''' Full path chosen in the save dialog for a new project. It is copied into txtBase once the
    ''' file is built.
    ''' </summary>
    Public RutaFicheroJhi As String

    ''' <summary>
    ''' Creates a new project file. It asks for the title and author, lets the user choose where to
    ''' save, builds twelve empty tables in a new Jet database, and seeds the default replies and
    ''' their synonyms. It then writes the title and author into INICIO and makes the file the
    ''' current project. An empty title or a cancelled dialog ends it before any file is touched.
    ''' </summary>
    Sub CreaciónDeLaBaseDeDatos()

        ' A fresh dialog is built on each call, so no file name, filter or folder from an earlier
        ' creation carries over.
        Dim savNuevaBaseDeDatos As New SaveFileDialog

        ' InputBox returns an empty string both when the user cancels and when the box is left
        ' blank, so either way no project is created.
        NombreFicheroJhi = InputBox("Nombre de la aventura:", "Título del juego")

        ' An empty title takes this empty branch, and the Sub ends having changed nothing: there
        ' is no author prompt, no form update and no file.
        If NombreFicheroJhi = "" Then

        Else
            ' The author may be left empty; unlike an empty title, that does not stop creation.
            NombreDelAutor = InputBox("Nombre del autor:", "Autor del juego")

            ' These fields are set before the save dialog, so they stay filled even if that dialog
            ' is cancelled.
            Main.txt_Título_De_La_Aventura.Text = NombreFicheroJhi
            ' The author box is filled even when NombreDelAutor is empty, which clears any author
            ' shown for a previous project.
            Main.txt_Autor_De_La_Aventura.Text = (NombreDelAutor)

            If NombreFicheroJhi = "" Then
                Exit Sub
            End If

            ' With AddExtension, a name typed without an extension gets .Jhi added, so "Cueva"
            ' becomes "Cueva.Jhi".
            savNuevaBaseDeDatos.DefaultExt = "Jhi"
            savNuevaBaseDeDatos.AddExtension = True
            ' The file name is pre-filled with the game title.
            savNuevaBaseDeDatos.FileName = NombreFicheroJhi
            ' Two filter entries, each a description|pattern pair. The first is selected when the
            ' dialog opens, so only .Jhi files are listed until the user picks the second entry.
            savNuevaBaseDeDatos.Filter = "Ficheros Jhi (*.Jhi)|*.Jhi|Todos los archivos (*.*)|*.*"
            ' ShowHelp adds a Help button to the dialog. Pressing it does not close the dialog or
            ' change the result tested below.
            savNuevaBaseDeDatos.ShowHelp = True
            savNuevaBaseDeDatos.Title = "Guardar Fichero Jhi"
            savNuevaBaseDeDatos.Title = "Guardar Fichero Jhi"

            ' Only OK goes on to build the file. Any other result falls through to the final Else
            ' of this method.
            If savNuevaBaseDeDatos.ShowDialog() = DialogResult.OK Then
                ' When AddExtension has added .Jhi, FileName already carries it, so RutaFicheroJhi
                ' is the exact path that is cleared, created and later opened.
                RutaFicheroJhi = savNuevaBaseDeDatos.FileName

                ' Catalog.Create does not overwrite an existing file, so any file at the chosen
                ' path is removed first. The save dialog's overwrite prompt is the only
                ' confirmation the user gets before that.
                If File.Exists(RutaFicheroJhi) = True Then
                    ' File.Delete is outside any Try. If the old file is locked or read-only, the
                    ' exception leaves this method before any table is built.
                    File.Delete(RutaFicheroJhi)
                Else
                End If

                ' objCat creates the database and then receives every table definition below
                ' through Tables.Append.
                Dim objCat As New ADOX.Catalog
                ' objTabla is used for INICIO only. Every later table has its own ADOX.Table
                ' variable.
                Dim objTabla As New ADOX.Table
                ' ADODB connection that serves as the catalog's ActiveConnection while tables are
                ' appended. The Finally block closes it.
                Dim objConexion As New ADODB.Connection

                Dim instrucciones As String

                instrucciones = ""

                ' Unlike the later OleDb strings, cadena puts the provider and the path in single
                ' quotes, so a semicolon inside the path is not read as the end of Data Source.
                Dim cadena As String
                ' Jet 4.0 writes an Access database whatever the file extension is, and that
                ' provider only loads in a 32-bit process.
                cadena = "Provider='" & "Microsoft.Jet.OLEDB.4.0" & "';" & "Data Source='" & RutaFicheroJhi & "';"

                ' A COMException from Create is swallowed and the method goes on to open the file.
                ' Any other exception is shown with its stack trace, and the method also goes on.
                Try
                    ' Create writes an empty Jet database at RutaFicheroJhi. The same string
                    ' cadena is opened again below, so both steps work on one file.
                    objCat.Create(cadena)

                Catch ex As System.Runtime.InteropServices.COMException

                Catch ex2 As Exception
                    ' After this message control moves on to the table-building Try, which opens
                    ' the same path.
                    MsgBox(ex2.Message & vbCrLf & ex2.StackTrace)
                End Try
                '********************************************************************************************
                Try
                    ' Only INICIO keeps its name in a variable; the other tables set .Name
                    ' directly. CargarLaBaseDeDatos selects from INICIO by this exact name.
                    Dim NombreDeLaTabla As String = "INICIO"

                    ' Tables are appended through this connection to the file that Create has just
                    ' made.
                    objConexion.Open(cadena)

                    ' This replaces the connection that Create opened, so every Tables.Append
                    ' below goes through objConexion. The Finally block detaches it again.
                    objCat.ActiveConnection = objConexion
                    objTabla.Name = NombreDeLaTabla

                    ' adInteger maps to a Jet Long Integer. With AutoIncrement it becomes an
                    ' AutoNumber that Jet fills on each INSERT, which is why the inserts at the
                    ' end never name Id.
                    objTabla.Columns.Append("Id", ADOX.DataTypeEnum.adInteger)
                    ' A column must belong to the catalog before its provider properties exist.
                    ' Reading Properties("AutoIncrement") on a column not yet tied to objCat
                    ' fails, so ParentCatalog is set first on every Id column.
                    objTabla.Columns("Id").ParentCatalog = objCat
                    ' With Jet an AutoIncrement column starts at 1 and steps by 1, so the first
                    ' row gets Id 1, the second Id 2, and so on. The exit columns in LOCALIDADES
                    ' store these numbers.
                    objTabla.Columns("Id").Properties("AutoIncrement").Value = True
                    ' adVarWChar with size 50 is a Jet Text(50) column. The INICIO insert at the
                    ' end cuts title and author to this width with Left.
                    objTabla.Columns.Append("NombreDelJuego", ADOX.DataTypeEnum.adVarWChar, 50)
                    ' adColNullable lets the column hold Null. Columns appended without it, such
                    ' as the Yes/No flags, must always hold a value.
                    objTabla.Columns("NombreDelJuego").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' Autor receives the second InputBox answer through the INICIO insert.
                    ' CargarLaBaseDeDatos copies it into txt_Autor_De_La_Aventura.
                    objTabla.Columns.Append("Autor", ADOX.DataTypeEnum.adVarWChar, 50)
                    ' Attributes is assigned, not combined with anything, so adColNullable is the
                    ' only attribute this column carries. The same holds for every nullable column
                    ' in this method.
                    objTabla.Columns("Autor").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' Librerias holds at most 50 characters. On opening, its whole text goes in
                    ' one call to Librerias.CargarLibrerias, and a Null arrives there as an empty
                    ' string.
                    objTabla.Columns.Append("Librerias", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTabla.Columns("Librerias").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' adLongVarWChar makes a Memo (long text) column. It is used for every
                    ' free-text description and Instead message.
                    objTabla.Columns.Append("TramaDeLaHistoria", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    ' A new project's INICIO row fills only title and author, so this memo starts
                    ' as Null and loads as a blank field.
                    objTabla.Columns("TramaDeLaHistoria").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' Genero is loaded into the Text of cbo_Genero rather than picked by index, so
                    ' the text itself is what is stored.
                    objTabla.Columns.Append("Genero", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTabla.Columns("Genero").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' VersionJuego is text, so a value such as 1.0b is kept exactly as typed.
                    objTabla.Columns.Append("VersionJuego", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTabla.Columns("VersionJuego").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' Four characters, enough for a year written as digits. It is stored as text,
                    ' not as a number or a date.
                    objTabla.Columns.Append("AñoCreacion", ADOX.DataTypeEnum.adVarWChar, 4)
                    ' A Null year loads as an empty txt_Año_Creación, like the other nullable text
                    ' columns.
                    objTabla.Columns("AñoCreacion").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' This is the second memo of INICIO, shown in txt_Descripción_De_La_Historia.
                    ' It is separate from TramaDeLaHistoria.
                    objTabla.Columns.Append("DescripcionDeLaHistoria", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTabla.Columns("DescripcionDeLaHistoria").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' 255 is the largest size a Jet Text column takes. Gráfico is only displayed,
                    ' as text, in lbl_RUTA_DEL_GRAFICO_INICIO.
                    objTabla.Columns.Append("Gráfico", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTabla.Columns("Gráfico").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' RutaDelGráfico is given to PictureBox_GRAFICO_INICIO.ImageLocation. A path
                    ' longer than 255 characters does not fit in this column.
                    objTabla.Columns.Append("RutaDelGráfico", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTabla.Columns("RutaDelGráfico").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' The Yes/No flags are not nullable. The loaders assign them straight to
                    ' Checked, which needs True or False and cannot take Null.
                    objTabla.Columns.Append("DescLocalAbrev", ADOX.DataTypeEnum.adBoolean)
                    ' DescLocalAbrev and DescLocalCompleta each feed their own radio button,
                    ' rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA and
                    ' rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.
                    objTabla.Columns.Append("DescLocalCompleta", ADOX.DataTypeEnum.adBoolean)
                    ' MarcadorPuntos drives chk_MARCADOR_DE_PUNTOS when a project is opened.
                    objTabla.Columns.Append("MarcadorPuntos", ADOX.DataTypeEnum.adBoolean)
                    ' PrevencionUndo drives chk_PREVENCION_DE_DESHACER. The column and control
                    ' names differ in wording.
                    objTabla.Columns.Append("PrevencionUndo", ADOX.DataTypeEnum.adBoolean)
                    ' Chk_BannerText is the on/off flag for the Txt_BannerText memo appended right
                    ' after it.
                    objTabla.Columns.Append("Chk_BannerText", ADOX.DataTypeEnum.adBoolean)
                    ' Memo text loaded into rtxt_Banner_Text. Its on/off state is stored apart, in
                    ' Chk_BannerText.
                    objTabla.Columns.Append("Txt_BannerText", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTabla.Columns("Txt_BannerText").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    ' DescripcionJugador is loaded into rtxt_DESCRIPCIÓN_DEL_JUGADOR.
                    objTabla.Columns.Append("DescripcionJugador", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTabla.Columns("DescripcionJugador").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    ' Six status-line cells follow, three on the left and three on the right. Each
                    ' is a 50-character text loaded into the matching cbo_Status_Line combo box.
                    objTabla.Columns.Append("StatusLineLeft1", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTabla.Columns("StatusLineLeft1").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    objTabla.Columns.Append("StatusLineLeft2", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTabla.Columns("StatusLineLeft2").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    objTabla.Columns.Append("StatusLineLeft3", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTabla.Columns("StatusLineLeft3").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    ' The right-hand cells mirror the left-hand ones and load into
                    ' cbo_Status_Line_Right_1 to _3.
                    objTabla.Columns.Append("StatusLineRight1", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTabla.Columns("StatusLineRight1").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    objTabla.Columns.Append("StatusLineRight2", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTabla.Columns("StatusLineRight2").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    ' This is the last INICIO column. The Append that follows writes the table
                    ' with everything set above.
                    objTabla.Columns.Append("StatusLineRight3", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTabla.Columns("StatusLineRight3").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    ' Appending writes the table into the file, so all column settings above are
                    ' made before this call and become part of the created table.
                    objCat.Tables.Append(objTabla)

                    '****************************************************************************

                    Dim objTablaLocalidades As New ADOX.Table

                    With objTablaLocalidades
                        ' LOCALIDADES is the table name that every room query in this module uses.
                        .Name = "LOCALIDADES"
                    End With

                    ' Room Ids are the numbers that the twelve exit columns of this same table
                    ' point at.
                    objTablaLocalidades.Columns.Append("Id", ADOX.DataTypeEnum.adInteger)
                    objTablaLocalidades.Columns("Id").ParentCatalog = objCat
                    ' Example: the first room inserted gets Id 1, so a second room whose N column
                    ' holds 1 has its north exit leading to that first room.
                    objTablaLocalidades.Columns("Id").Properties("AutoIncrement").Value = True
                    ' The room loader looks a room up by this name, and lst_LOCALIDADES lists
                    ' these names. If two rows share a name, the lookup reads whichever of them
                    ' Jet returns first.
                    objTablaLocalidades.Columns.Append("NombreLocalidad", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTablaLocalidades.Columns("NombreLocalidad").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' NombreImpreso is a separate 50-character text, loaded into
                    ' txt_LOCALIDADES_NOMBRE_IMPRESO.
                    objTablaLocalidades.Columns.Append("NombreImpreso", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTablaLocalidades.Columns("NombreImpreso").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' The room loader shows chk_OSCURA only for rooms whose Puerta flag is False.
                    objTablaLocalidades.Columns.Append("Oscura", ADOX.DataTypeEnum.adBoolean)
                    ' Puerta switches the room form between the door options and the Oscura box.
                    objTablaLocalidades.Columns.Append("Puerta", ADOX.DataTypeEnum.adBoolean)
                    ' These four door flags are made visible only when Puerta is True, although
                    ' they are loaded for every room.
                    objTablaLocalidades.Columns.Append("No_Aperturable", ADOX.DataTypeEnum.adBoolean)
                    objTablaLocalidades.Columns.Append("Con_Cerrojo", ADOX.DataTypeEnum.adBoolean)
                    objTablaLocalidades.Columns.Append("Abierta", ADOX.DataTypeEnum.adBoolean)
                    objTablaLocalidades.Columns.Append("Puesto_El_Cerrojo", ADOX.DataTypeEnum.adBoolean)
                    ' Description for the first visit. Descripción_Una_Vez_Visitada below holds
                    ' the text used afterwards.
                    objTablaLocalidades.Columns.Append("Descripción_Inicial", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaLocalidades.Columns("Descripción_Inicial").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("Descripción_Una_Vez_Visitada", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaLocalidades.Columns("Descripción_Una_Vez_Visitada").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' Same pair as in INICIO: Gráfico is label text, and RutaDelGráfico is the
                    ' path the room's picture box loads from.
                    objTablaLocalidades.Columns.Append("Gráfico", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaLocalidades.Columns("Gráfico").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("RutaDelGráfico", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaLocalidades.Columns("RutaDelGráfico").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    ' Each exit holds the Id of the destination room in this same table, or Null
                    ' when there is no exit that way. CargarLaBaseDeDatosDesdeListboxLocalidades
                    ' turns the Id back into a room name.
                    objTablaLocalidades.Columns.Append("NW", ADOX.DataTypeEnum.adInteger)
                    ' adColNullable matters here, because Null is how a missing exit is stored.
                    ' The loader tests IsDBNull before looking the Id up.
                    objTablaLocalidades.Columns("NW").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("N", ADOX.DataTypeEnum.adInteger)
                    objTablaLocalidades.Columns("N").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("NE", ADOX.DataTypeEnum.adInteger)
                    objTablaLocalidades.Columns("NE").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("W", ADOX.DataTypeEnum.adInteger)
                    objTablaLocalidades.Columns("W").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("E", ADOX.DataTypeEnum.adInteger)
                    objTablaLocalidades.Columns("E").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("SW", ADOX.DataTypeEnum.adInteger)
                    objTablaLocalidades.Columns("SW").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("S", ADOX.DataTypeEnum.adInteger)
                    objTablaLocalidades.Columns("S").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("SE", ADOX.DataTypeEnum.adInteger)
                    objTablaLocalidades.Columns("SE").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' Subir and Bajar, like Entrar and Salir after them, are stored and resolved
                    ' exactly like the eight compass exits.
                    objTablaLocalidades.Columns.Append("Subir", ADOX.DataTypeEnum.adInteger)
                    objTablaLocalidades.Columns("Subir").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("Bajar", ADOX.DataTypeEnum.adInteger)
                    objTablaLocalidades.Columns("Bajar").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("Entrar", ADOX.DataTypeEnum.adInteger)
                    objTablaLocalidades.Columns("Entrar").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("Salir", ADOX.DataTypeEnum.adInteger)
                    ' That makes twelve exit columns, eight compass points and four others, and
                    ' each has a matching Instead column below.
                    objTablaLocalidades.Columns("Salir").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    ' One optional text per exit, kept alongside the exit Ids. The room loader
                    ' puts each into the matching field of InsteadLocalidades.
                    objTablaLocalidades.Columns.Append("InsteadNW", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    ' These are memo columns, so each Instead text can run past 255 characters.
                    objTablaLocalidades.Columns("InsteadNW").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("InsteadN", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaLocalidades.Columns("InsteadN").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("InsteadNE", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaLocalidades.Columns("InsteadNE").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("InsteadW", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaLocalidades.Columns("InsteadW").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("InsteadE", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaLocalidades.Columns("InsteadE").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("InsteadSW", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaLocalidades.Columns("InsteadSW").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("InsteadS", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaLocalidades.Columns("InsteadS").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("InsteadSE", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaLocalidades.Columns("InsteadSE").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("InsteadEntrar", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaLocalidades.Columns("InsteadEntrar").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("InsteadSalir", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaLocalidades.Columns("InsteadSalir").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("InsteadSubir", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaLocalidades.Columns("InsteadSubir").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaLocalidades.Columns.Append("InsteadBajar", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaLocalidades.Columns("InsteadBajar").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    ' As with INICIO, the table is appended only after all its columns are
                    ' defined.
                    objCat.Tables.Append(objTablaLocalidades)

                    '**************************************************************************************

                    Dim objTablaObjetos As New ADOX.Table

                    With objTablaObjetos
                        .Name = "OBJETOS"
                    End With

                    objTablaObjetos.Columns.Append("Id", ADOX.DataTypeEnum.adInteger)
                    objTablaObjetos.Columns("Id").ParentCatalog = objCat
                    objTablaObjetos.Columns("Id").Properties("AutoIncrement").Value = True
                    ' Nombre has no adColNullable, unlike the other text columns here, and the
                    ' object loader finds the row by this value.
                    objTablaObjetos.Columns.Append("Nombre", ADOX.DataTypeEnum.adVarWChar, 50)
                    ' Articulo holds at most 10 characters and loads into cbo_ARTICULO.
                    objTablaObjetos.Columns.Append("Articulo", ADOX.DataTypeEnum.adVarWChar, 10)
                    objTablaObjetos.Columns("Articulo").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' NombreImpreso loads into txt_Nombre_Impreso_Objeto, apart from the Nombre
                    ' used as the key.
                    objTablaObjetos.Columns.Append("NombreImpreso", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTablaObjetos.Columns("NombreImpreso").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' AparienciaInicial is a 255-character Text column here, while the PSI
                    ' counterpart AparienciaInicialPSI is a memo. Only the PSI one takes longer
                    ' text.
                    objTablaObjetos.Columns.Append("AparienciaInicial", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaObjetos.Columns("AparienciaInicial").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' Memo shown in txt_Objeto_Descripción_Inicial. DescripcionUnaVezExaminado
                    ' below goes to a separate box.
                    objTablaObjetos.Columns.Append("DescripcionInicial", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("DescripcionInicial").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("DescripcionUnaVezExaminado", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("DescripcionUnaVezExaminado").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' The location is stored as text, as entered in cbo_LOCALIZACION_OBJETO, not
                    ' as a room Id.
                    objTablaObjetos.Columns.Append("LocalizacionObjeto", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTablaObjetos.Columns("LocalizacionObjeto").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' Femenino is a Yes/No flag loaded into chk_Objeto_Femenino.
                    objTablaObjetos.Columns.Append("Femenino", ADOX.DataTypeEnum.adBoolean)
                    ' The same label-text and picture-path pair as in the other tables, under the
                    ' names GráficoObjeto and RutaGráficoObjeto.
                    objTablaObjetos.Columns.Append("GráficoObjeto", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaObjetos.Columns("GráficoObjeto").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("RutaGráficoObjeto", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaObjetos.Columns("RutaGráficoObjeto").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' LlevadoAlInicio loads into chk_Objeto_Llevada_Al_Inicio.
                    objTablaObjetos.Columns.Append("LlevadoAlInicio", ADOX.DataTypeEnum.adBoolean)
                    ' Llave and the Puerta text below load into chk_Objeto_Llave and
                    ' cbo_PUERTA_CON_LLAVE.
                    objTablaObjetos.Columns.Append("Llave", ADOX.DataTypeEnum.adBoolean)
                    ' Unlike Puerta in LOCALIDADES, this column is text. It holds the door shown
                    ' in cbo_PUERTA_CON_LLAVE.
                    objTablaObjetos.Columns.Append("Puerta", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaObjetos.Columns("Puerta").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' Contenedor, Aperturable, Cerrado, CerradoConLlave and CapacidadDeCarga each
                    ' load into their own check box.
                    objTablaObjetos.Columns.Append("Contenedor", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("Aperturable", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("Cerrado", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("CerradoConLlave", ADOX.DataTypeEnum.adBoolean)
                    ' CapacidadDeCarga is the Yes/No switch. The number itself is
                    ' NumeroCapacidadDeCarga, just below.
                    objTablaObjetos.Columns.Append("CapacidadDeCarga", ADOX.DataTypeEnum.adBoolean)
                    ' adInteger is a fixed four-byte type, so the size argument 3 does not limit
                    ' the value to three digits.
                    objTablaObjetos.Columns.Append("NumeroCapacidadDeCarga", ADOX.DataTypeEnum.adInteger, 3)
                    objTablaObjetos.Columns("NumeroCapacidadDeCarga").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' Each of the fourteen flags from Transparente to Cogido loads straight into a
                    ' check box named after it.
                    objTablaObjetos.Columns.Append("Transparente", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("Luminoso", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("InterruptorON", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("InterruptorOFF", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("Ubicuo", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("EnTodasPartes", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("Comestible", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("Entrable", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("LlevablePuesto", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("Escenario", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("Empujable", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("FijoEnUnSitio", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("Portable", ADOX.DataTypeEnum.adBoolean)
                    objTablaObjetos.Columns.Append("Cogido", ADOX.DataTypeEnum.adBoolean)

                    ' One Memo column per verb. The object loader copies each into its own text
                    ' box.
                    objTablaObjetos.Columns.Append("Objeto_Instead_Coger", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    ' Twenty-five Instead memo columns follow, one per verb, and each is loaded
                    ' into its own txt_Objeto_Instead box.
                    objTablaObjetos.Columns("Objeto_Instead_Coger").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Dejar", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Dejar").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Comer", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Comer").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Beber", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Beber").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Mirar_Debajo", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Mirar_Debajo").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Buscar", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Buscar").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Encender", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Encender").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Apagar", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Apagar").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Abrir", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Abrir").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Cerrar", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Cerrar").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Llevar_Puesto", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Llevar_Puesto").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Quitarte", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Quitarte").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Romper", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Romper").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Besar", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Besar").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Tocar", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Tocar").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Agitar", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Agitar").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Tirar_de", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Tirar_de").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Empujar", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Empujar").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Girar", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Girar").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Retorcer", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Retorcer").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Quemar", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Quemar").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Oler", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Oler").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Saborear", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Saborear").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Comprar", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Comprar").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaObjetos.Columns.Append("Objeto_Instead_Escuchar", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaObjetos.Columns("Objeto_Instead_Escuchar").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    ' OBJETOS is written with all its columns, including the twenty-five Instead
                    ' memos.
                    objCat.Tables.Append(objTablaObjetos)

                    '***************************************************************************************

                    Dim objTablaSinonimosObjetos As New ADOX.Table

                    With objTablaSinonimosObjetos
                        ' The object loader fills Sinónimos.lsb_SINONIMOS_Objetos from this table.
                        .Name = "SINONIMOS_OBJETOS"
                    End With

                    objTablaSinonimosObjetos.Columns.Append("Id", ADOX.DataTypeEnum.adInteger)
                    objTablaSinonimosObjetos.Columns("Id").ParentCatalog = objCat
                    objTablaSinonimosObjetos.Columns("Id").Properties("AutoIncrement").Value = True
                    ' Synonyms point at the object by its name text, not by its Id. A renamed
                    ' object keeps its synonyms only if this column is changed to the new name as
                    ' well.
                    objTablaSinonimosObjetos.Columns.Append("Objeto", ADOX.DataTypeEnum.adVarWChar, 50)
                    ' Objeto is 50 characters, the same width as OBJETOS.Nombre, so any object
                    ' name fits.
                    objTablaSinonimosObjetos.Columns("Objeto").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' Each synonym is its own row, so an object with three synonyms has three rows
                    ' with the same Objeto.
                    objTablaSinonimosObjetos.Columns.Append("Sinonimo", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTablaSinonimosObjetos.Columns("Sinonimo").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    objCat.Tables.Append(objTablaSinonimosObjetos)

                    '********************************************************************************************

                    Dim objTablaPSIS As New ADOX.Table

                    With objTablaPSIS
                        ' PSIS is the parent of the PSI child tables below, all of which refer to
                        ' it by name.
                        .Name = "PSIS"
                    End With

                    objTablaPSIS.Columns.Append("Id", ADOX.DataTypeEnum.adInteger)
                    objTablaPSIS.Columns("Id").ParentCatalog = objCat
                    objTablaPSIS.Columns("Id").Properties("AutoIncrement").Value = True
                    ' NombrePSI is the value that every PSI query here filters on, both in PSIS
                    ' and in the PSI column of the child tables.
                    objTablaPSIS.Columns.Append("NombrePSI", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTablaPSIS.Columns("NombrePSI").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' TipoPSI is free text. Only the three values tested in the PSI loader's
                    ' Select Case select a radio button.
                    objTablaPSIS.Columns.Append("TipoPSI", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTablaPSIS.Columns("TipoPSI").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' LocalizacionPSI is text loaded into cbo_LOCALIZACION_PSI, like
                    ' LocalizacionObjeto for objects.
                    objTablaPSIS.Columns.Append("LocalizacionPSI", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTablaPSIS.Columns("LocalizacionPSI").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' This is 255 characters, against 50 for NombreImpreso in LOCALIDADES and
                    ' OBJETOS.
                    objTablaPSIS.Columns.Append("NombreImpresoPSI", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaPSIS.Columns("NombreImpresoPSI").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' A memo here, unlike the 255-character AparienciaInicial of OBJETOS.
                    objTablaPSIS.Columns.Append("AparienciaInicialPSI", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaPSIS.Columns("AparienciaInicialPSI").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaPSIS.Columns.Append("DescripcionInicialPSI", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaPSIS.Columns("DescripcionInicialPSI").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaPSIS.Columns.Append("DescripcionPSIunavezexaminado", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaPSIS.Columns("DescripcionPSIunavezexaminado").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaPSIS.Columns.Append("GraficoPSI", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaPSIS.Columns("GraficoPSI").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' When a PSI is shown, this path goes to four picture boxes.
                    objTablaPSIS.Columns.Append("RutaGraficoPSI", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaPSIS.Columns("RutaGraficoPSI").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    objCat.Tables.Append(objTablaPSIS)

                    '******************************************************************************************

                    Dim objTablaSinonimosPSI As New ADOX.Table

                    With objTablaSinonimosPSI
                        .Name = "SINONIMOS_PSI"
                    End With

                    objTablaSinonimosPSI.Columns.Append("Id", ADOX.DataTypeEnum.adInteger)
                    objTablaSinonimosPSI.Columns("Id").ParentCatalog = objCat
                    objTablaSinonimosPSI.Columns("Id").Properties("AutoIncrement").Value = True
                    ' Linked by name, as in SINONIMOS_OBJETOS. The PSI loader filters on the name
                    ' read from PSIS.
                    objTablaSinonimosPSI.Columns.Append("PSI", ADOX.DataTypeEnum.adVarWChar, 50)
                    ' This is 50 characters, the width of PSIS.NombrePSI.
                    objTablaSinonimosPSI.Columns("PSI").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaSinonimosPSI.Columns.Append("Sinonimo", ADOX.DataTypeEnum.adVarWChar, 50)
                    objTablaSinonimosPSI.Columns("Sinonimo").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    objCat.Tables.Append(objTablaSinonimosPSI)

                    '*****************************************************************************************

                    Dim objTablaPSIS_TOPICOS_TABULADOS As New ADOX.Table

                    With objTablaPSIS_TOPICOS_TABULADOS
                        ' The PSI loader fills lsb_PSIS_TOPICO and lsb_PSIS_RESPUESTA from this
                        ' table.
                        .Name = "PSIS_TOPICOS_TABULADOS"
                    End With

                    objTablaPSIS_TOPICOS_TABULADOS.Columns.Append("Id", ADOX.DataTypeEnum.adInteger)
                    objTablaPSIS_TOPICOS_TABULADOS.Columns("Id").ParentCatalog = objCat
                    objTablaPSIS_TOPICOS_TABULADOS.Columns("Id").Properties("AutoIncrement").Value = True
                    ' Each topic with its answer is one row per PSI, linked by the PSI name.
                    objTablaPSIS_TOPICOS_TABULADOS.Columns.Append("PSI", ADOX.DataTypeEnum.adVarWChar, 50)
                    ' PSI is 50 characters wide here, while the other PSI child tables below use
                    ' 255.
                    objTablaPSIS_TOPICOS_TABULADOS.Columns("PSI").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' Topico is text up to 255 characters and Respuesta a memo. The loader puts
                    ' them side by side in two lists.
                    objTablaPSIS_TOPICOS_TABULADOS.Columns.Append("Topico", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaPSIS_TOPICOS_TABULADOS.Columns("Topico").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaPSIS_TOPICOS_TABULADOS.Columns.Append("Respuesta", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaPSIS_TOPICOS_TABULADOS.Columns("Respuesta").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    objCat.Tables.Append(objTablaPSIS_TOPICOS_TABULADOS)

                    '**********************************************************************************************

                    Dim objTablaPSIS_SINONIMOS_TOPICOS As New ADOX.Table

                    With objTablaPSIS_SINONIMOS_TOPICOS
                        ' Each row links a synonym to a pair of PSI and topic, so the same synonym
                        ' text can stand for different topics in different PSIs.
                        .Name = "PSIS_SINONIMOS_TOPICOS"
                    End With

                    objTablaPSIS_SINONIMOS_TOPICOS.Columns.Append("Id", ADOX.DataTypeEnum.adInteger)
                    objTablaPSIS_SINONIMOS_TOPICOS.Columns("Id").ParentCatalog = objCat
                    objTablaPSIS_SINONIMOS_TOPICOS.Columns("Id").Properties("AutoIncrement").Value = True
                    objTablaPSIS_SINONIMOS_TOPICOS.Columns.Append("PSI", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaPSIS_SINONIMOS_TOPICOS.Columns("PSI").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaPSIS_SINONIMOS_TOPICOS.Columns.Append("Topico", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaPSIS_SINONIMOS_TOPICOS.Columns("Topico").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaPSIS_SINONIMOS_TOPICOS.Columns.Append("Sinonimo", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaPSIS_SINONIMOS_TOPICOS.Columns("Sinonimo").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    objCat.Tables.Append(objTablaPSIS_SINONIMOS_TOPICOS)

                    '************************************************************************************************

                    Dim objTablaPSIS_PRE_RESPUESTAS_ALEATORIAS As New ADOX.Table

                    With objTablaPSIS_PRE_RESPUESTAS_ALEATORIAS
                        ' The PSI loader fills lsb_PRE_RESPUESTAS_ALEATORIAS from this table.
                        .Name = "PSIS_PRE_RESPUESTAS_ALEATORIAS"
                    End With

                    objTablaPSIS_PRE_RESPUESTAS_ALEATORIAS.Columns.Append("Id", ADOX.DataTypeEnum.adInteger)
                    objTablaPSIS_PRE_RESPUESTAS_ALEATORIAS.Columns("Id").ParentCatalog = objCat
                    objTablaPSIS_PRE_RESPUESTAS_ALEATORIAS.Columns("Id").Properties("AutoIncrement").Value = True
                    ' Each row is one pre-response line for the named PSI, and a PSI can have any
                    ' number of them.
                    objTablaPSIS_PRE_RESPUESTAS_ALEATORIAS.Columns.Append("PSI", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaPSIS_PRE_RESPUESTAS_ALEATORIAS.Columns("PSI").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' PreRespuestaAleatoria is limited to 255 characters, while RespuestaAleatoria
                    ' in the next table is a memo.
                    objTablaPSIS_PRE_RESPUESTAS_ALEATORIAS.Columns.Append("PreRespuestaAleatoria", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaPSIS_PRE_RESPUESTAS_ALEATORIAS.Columns("PreRespuestaAleatoria").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    objCat.Tables.Append(objTablaPSIS_PRE_RESPUESTAS_ALEATORIAS)

                    '************************************************************************************************

                    Dim objTablaPSIS_RESPUESTAS_ALEATORIAS As New ADOX.Table

                    With objTablaPSIS_RESPUESTAS_ALEATORIAS
                        ' The PSI loader fills lsb_RESPUESTAS_ALEATORIAS from this table.
                        .Name = "PSIS_RESPUESTAS_ALEATORIAS"
                    End With

                    objTablaPSIS_RESPUESTAS_ALEATORIAS.Columns.Append("Id", ADOX.DataTypeEnum.adInteger)
                    objTablaPSIS_RESPUESTAS_ALEATORIAS.Columns("Id").ParentCatalog = objCat
                    objTablaPSIS_RESPUESTAS_ALEATORIAS.Columns("Id").Properties("AutoIncrement").Value = True
                    objTablaPSIS_RESPUESTAS_ALEATORIAS.Columns.Append("PSI", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaPSIS_RESPUESTAS_ALEATORIAS.Columns("PSI").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaPSIS_RESPUESTAS_ALEATORIAS.Columns.Append("RespuestaAleatoria", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaPSIS_RESPUESTAS_ALEATORIAS.Columns("RespuestaAleatoria").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    objCat.Tables.Append(objTablaPSIS_RESPUESTAS_ALEATORIAS)

                    '********************************************************************************************************
                    'PSIS_RESPUESTAS_PREDEFINIDAS

                    Dim objTablaPSIS_RESPUESTAS_PREDEFINIDAS As New ADOX.Table

                    With objTablaPSIS_RESPUESTAS_PREDEFINIDAS
                        ' This is the only table filled at creation, with the 32 default replies
                        ' inserted further down.
                        .Name = "PSIS_RESPUESTAS_PREDEFINIDAS"
                    End With

                    objTablaPSIS_RESPUESTAS_PREDEFINIDAS.Columns.Append("Id", ADOX.DataTypeEnum.adInteger)
                    objTablaPSIS_RESPUESTAS_PREDEFINIDAS.Columns("Id").ParentCatalog = objCat
                    objTablaPSIS_RESPUESTAS_PREDEFINIDAS.Columns("Id").Properties("AutoIncrement").Value = True
                    ' These rows are not tied to a PSI. Categoria groups the topics, and the rows
                    ' seeded after creation fill this table.
                    objTablaPSIS_RESPUESTAS_PREDEFINIDAS.Columns.Append("Categoria", ADOX.DataTypeEnum.adVarWChar, 255)
                    ' The seeded categories are Saludos, Nombre, Despedida, Ayuda, Afectos and
                    ' Insultos.
                    objTablaPSIS_RESPUESTAS_PREDEFINIDAS.Columns("Categoria").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaPSIS_RESPUESTAS_PREDEFINIDAS.Columns.Append("Topico", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaPSIS_RESPUESTAS_PREDEFINIDAS.Columns("Topico").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    objTablaPSIS_RESPUESTAS_PREDEFINIDAS.Columns.Append("Respuesta", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaPSIS_RESPUESTAS_PREDEFINIDAS.Columns("Respuesta").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    objCat.Tables.Append(objTablaPSIS_RESPUESTAS_PREDEFINIDAS)


                    Dim objTablaPSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS As New ADOX.Table

                    With objTablaPSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS
                        ' The seeded synonym rows, 45 of them, go into this table.
                        .Name = "PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS"
                    End With

                    objTablaPSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS.Columns.Append("Id", ADOX.DataTypeEnum.adInteger)
                    objTablaPSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS.Columns("Id").ParentCatalog = objCat
                    objTablaPSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS.Columns("Id").Properties("AutoIncrement").Value = True
                    ' Topico holds the same text as a Topico in PSIS_RESPUESTAS_PREDEFINIDAS, and
                    ' each row pairs one of those topic texts with another phrase for it.
                    objTablaPSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS.Columns.Append("Topico", ADOX.DataTypeEnum.adVarWChar, 255)
                    objTablaPSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS.Columns("Topico").Attributes = ADOX.ColumnAttributesEnum.adColNullable
                    ' Sinonimo is a memo here, unlike the 50- or 255-character Sinonimo columns of
                    ' the other synonym tables.
                    objTablaPSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS.Columns.Append("Sinonimo", ADOX.DataTypeEnum.adLongVarWChar, 65535)
                    objTablaPSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS.Columns("Sinonimo").Attributes = ADOX.ColumnAttributesEnum.adColNullable

                    objCat.Tables.Append(objTablaPSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS)

                    '           *****************************************************************************


                Catch ex As System.Runtime.InteropServices.COMException
                    ' Table building stops at the first COM error. Tables appended before it are
                    ' already in the file, which stays on disk, and the Finally block runs before
                    ' Exit Sub takes effect.
                    MsgBox(ex.Message)
                    Exit Sub
                Catch ex2 As Exception
                    ' Any other exception is reported and the method goes on, so the form is
                    ' switched on and the seed inserts still run against the file.
                    MsgBox(ex2.Message & vbCrLf & ex2.StackTrace)
                Finally
                    ' The State test skips Close on a connection that never opened, for example
                    ' when Open itself threw.
                    If objConexion.State = ADODB.ObjectStateEnum.adStateOpen Then objConexion.Close()
                    objConexion = Nothing
                    ' The catalog is detached from objConexion before the reference to it is
                    ' dropped.
                    objCat.ActiveConnection = Nothing
                    objCat = Nothing
                    objTabla = Nothing
                End Try
                '***************************************************************************************

                Main.NuevoFicheroJhiToolStripMenuItem.Visible = False

                ' TabControl1 is shown here and by CargarLaBaseDeDatos, so either path leaves the
                ' editor visible.
                Main.TabControl1.Visible = True
                ' A new database has no rooms, objects or PSIs yet, so their edit controls start
                ' hidden. This is the same state CargarLaBaseDeDatos gives to empty lists.
                OcultarControlesObjetos()
                OcultarControlesLocalidades()
                OcultarControlesPSIs()


                '*********************************************************************************************
                txtBase = RutaFicheroJhi

                ' From here on the OleDb classes are used instead of ADODB. Unlike cadena, this
                ' string has no quotes around the path.
                Dim cda As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & RutaFicheroJhi
                ' This connection is separate from objConexion, which the Finally block has
                ' already closed.
                Dim cn As New OleDb.OleDbConnection(cda)
                ' One connection serves all the seed inserts and is closed once they are done.
                cn.Open()

                ' These are the seeded default replies. Each topico text must match the topico of
                ' the synonym rows below character for character, accents included, so 'Adiós'
                ' there refers to 'Adiós' here.
                Dim InsertaRespuestaPredefinida1 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Saludos','Buenos días','Sí. Hoy parece un buen día')", cn)
                ' The values are written straight into the SQL text between single quotes. Any
                ' text added here must double a single quote inside it, or the literal ends early.
                Dim InsertaRespuestaPredefinida2 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Saludos','Buenas tardes','Sí. Parece que hace buena tarde')", cn)
                ' Declared as number 4 but run third, so in a fresh table it gets Id 3.
                Dim InsertaRespuestaPredefinida4 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Saludos','Buenas noches','Sí. Parece que hace buena noche')", cn)
                ' 'Hola' has four synonym rows seeded below, more than any other greeting.
                Dim InsertaRespuestaPredefinida44 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Saludos','Hola','Hola amigo. ¿Qué hay?')", cn)


                ' Nombre is both category and topic. Its four synonym rows cover asking the name
                ' with and without accents.
                Dim InsertaRespuestaPredefinida45 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Nombre','Nombre','Me llamo como me pusieron mis padres')", cn)


                ' The topic is 'Adiós' with its accent. The unaccented 'Adios' exists only as a
                ' synonym row.
                Dim InsertaRespuestaPredefinida46 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Despedida','Adiós','Pues adiós')", cn)

                ' There are two rows in category Ayuda: this one, Id 7 in a fresh table, and
                ' 'Gracias', Id 8.
                Dim InsertaRespuestaPredefinida47 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Ayuda','Ayuda','Lo siento, no tengo suelto')", cn)
                Dim InsertaRespuestaPredefinida48 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Ayuda','Gracias','No hay de qué')", cn)

                ' The Afectos pair gets Ids 9 and 10 in a fresh table.
                Dim InsertaRespuestaPredefinida49 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Afectos','Te quiero','Pues yo a tí, no')", cn)
                Dim InsertaRespuestaPredefinida50 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Afectos','Te odio','Pues yo a tí, también')", cn)


                ' Masculine and feminine forms are separate rows because each topic is a whole
                ' phrase, so adding one form does not cover the other.
                Dim InsertaRespuestaPredefinida5 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Boludo','Nunca he sabido que significa boludo')", cn)
                ' The feminine row runs right after its masculine form, so in a fresh table it
                ' gets Id 12.
                Dim InsertaRespuestaPredefinida6 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Boluda','Nunca he sabido que significa boluda')", cn)

                Dim InsertaRespuestaPredefinida7 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Pelotudo','Si eso significa que las tengo muy grandes. Sí, soy un pelotudo')", cn)
                Dim InsertaRespuestaPredefinida8 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Pelotuda','Si eso significa que las tengo muy grandes. Sí, soy un pelotuda')", cn)

                Dim InsertaRespuestaPredefinida9 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Cabrón','¿Lo dices por mi cornamenta? ¿A que es más grande que las del Minotauro?')", cn)
                ' The reply text is the same as for 'Cabrón'; only the topic differs.
                Dim InsertaRespuestaPredefinida10 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Cabrona','¿Lo dices por mi cornamenta? ¿A que es más grande que las del Minotauro?')", cn)

                Dim InsertaRespuestaPredefinida11 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Joder','Eso.. eso.. Venga vamos, que me encanta')", cn)
                Dim InsertaRespuestaPredefinida12 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Ostia','Aclaremos: ¿La sagrada o la otra?')", cn)

                Dim InsertaRespuestaPredefinida13 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Leche','¿A qué no eres capaz de decir diez marcas de leche con el dedo metido en la nariz?')", cn)
                ' A multi-word topic. Its synonym rows add 'Vete a' in front or drop the leading
                ' article.
                Dim InsertaRespuestaPredefinida14 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','A tomar por culo','¿Puedo elegir a George Clooney para que sea el afortunado?')", cn)

                Dim InsertaRespuestaPredefinida15 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Hijo puta','Bueno, no todas las madres han podido ganarse la vida de otra manera')", cn)
                ' The masculine and feminine forms get different replies here.
                Dim InsertaRespuestaPredefinida16 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Hija puta','Y creo que seguiré los pasos de mi mamá')", cn)

                Dim InsertaRespuestaPredefinida17 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Maricón','¿En qué lo has notado? ¿En mi faldita rosa?')", cn)
                Dim InsertaRespuestaPredefinida18 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Cerdo','A todo cerdo le llega su San Benito... ¿o era su San Fermín?')", cn)

                Dim InsertaRespuestaPredefinida19 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Desgraciado','Mucho. Sí')", cn)
                ' The same two-word reply as the masculine row.
                Dim InsertaRespuestaPredefinida20 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Desgraciada','Mucho. Sí')", cn)

                Dim InsertaRespuestaPredefinida21 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Imbécil','Solo cuando estás delante')", cn)
                Dim InsertaRespuestaPredefinida22 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Estúpido','Es que me provocas ese estado anímico')", cn)

                Dim InsertaRespuestaPredefinida23 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Tonto','Según la mamá de Fooorress Guuummp... tonto es el que hace tonterías')", cn)
                Dim InsertaRespuestaPredefinida24 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Subnormal','Bueno, un poco por debajo de la media... tampoco es para tanto')", cn)

                Dim InsertaRespuestaPredefinida25 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Cornudo','¿Lo dices por estos pequeños cuernecillos tipo Bambi?')", cn)
                ' This is the last reply row. In a fresh table the 22 Insultos rows take Ids 11 to
                ' 32.
                Dim InsertaRespuestaPredefinida26 As New OleDbCommand("INSERT INTO PSIS_RESPUESTAS_PREDEFINIDAS(Categoria,topico,respuesta)Values('Insultos','Cornuda','¿Lo dices por estos pequeños cuernecillos tipo Bambi?')", cn)

                ' ExecuteReader runs each INSERT, and the Ids follow this execution order, not the
                ' declaration order above. In a fresh table 'Buenos días' gets Id 1, 'Hola'
                ' (InsertaRespuestaPredefinida44) gets Id 4, and the first 'Insultos' row
                ' (InsertaRespuestaPredefinida5) gets Id 11.
                Dim readerr As OleDbDataReader = InsertaRespuestaPredefinida1.ExecuteReader(CommandBehavior.CloseConnection)
                ' CloseConnection would close cn when this reader is closed. None of these readers
                ' is closed here, so cn stays open for each following INSERT.
                Dim reader1 As OleDbDataReader = InsertaRespuestaPredefinida2.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2 As OleDbDataReader = InsertaRespuestaPredefinida4.ExecuteReader(CommandBehavior.CloseConnection)
                ' 'Hola' runs fourth, so it takes Id 4 even though its command is named
                ' InsertaRespuestaPredefinida44.
                Dim reader1s As OleDbDataReader = InsertaRespuestaPredefinida44.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader1w As OleDbDataReader = InsertaRespuestaPredefinida45.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader1z As OleDbDataReader = InsertaRespuestaPredefinida46.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader1x As OleDbDataReader = InsertaRespuestaPredefinida47.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader1c As OleDbDataReader = InsertaRespuestaPredefinida48.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader1v As OleDbDataReader = InsertaRespuestaPredefinida49.ExecuteReader(CommandBehavior.CloseConnection)
                ' In a fresh table the six rows run since 'Hola' take Ids 5 to 10: Nombre, Adiós,
                ' Ayuda, Gracias, Te quiero and Te odio.
                Dim reader1b As OleDbDataReader = InsertaRespuestaPredefinida50.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader3 As OleDbDataReader = InsertaRespuestaPredefinida5.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader4 As OleDbDataReader = InsertaRespuestaPredefinida6.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader5 As OleDbDataReader = InsertaRespuestaPredefinida7.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader6 As OleDbDataReader = InsertaRespuestaPredefinida8.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader7 As OleDbDataReader = InsertaRespuestaPredefinida9.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader8 As OleDbDataReader = InsertaRespuestaPredefinida10.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader9 As OleDbDataReader = InsertaRespuestaPredefinida11.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader10 As OleDbDataReader = InsertaRespuestaPredefinida12.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader11 As OleDbDataReader = InsertaRespuestaPredefinida13.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader12 As OleDbDataReader = InsertaRespuestaPredefinida14.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader13 As OleDbDataReader = InsertaRespuestaPredefinida15.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader14 As OleDbDataReader = InsertaRespuestaPredefinida16.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader15 As OleDbDataReader = InsertaRespuestaPredefinida17.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader16 As OleDbDataReader = InsertaRespuestaPredefinida18.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader17 As OleDbDataReader = InsertaRespuestaPredefinida19.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader18 As OleDbDataReader = InsertaRespuestaPredefinida20.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader19 As OleDbDataReader = InsertaRespuestaPredefinida21.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader20 As OleDbDataReader = InsertaRespuestaPredefinida22.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader21 As OleDbDataReader = InsertaRespuestaPredefinida23.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader22 As OleDbDataReader = InsertaRespuestaPredefinida24.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader23 As OleDbDataReader = InsertaRespuestaPredefinida25.ExecuteReader(CommandBehavior.CloseConnection)
                ' After this call the reply table holds 32 rows.
                Dim reader24 As OleDbDataReader = InsertaRespuestaPredefinida26.ExecuteReader(CommandBehavior.CloseConnection)

                '***************************************************************************************************
                Dim InsertaSinonimoRespuestaPredefinida1 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Buenos días','Buenos dias')", cn)
                ' Each synonym row names its topic by text, not by the topic's Id.
                Dim InsertaSinonimoRespuestaPredefinida2 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Hola','Qué tal')", cn)
                ' The accent-less spelling is stored as its own row, next to 'Qué tal'.
                Dim InsertaSinonimoRespuestaPredefinida22 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Hola','Que tal')", cn)
                Dim InsertaSinonimoRespuestaPredefinida222 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Hola','Qué hay')", cn)
                Dim InsertaSinonimoRespuestaPredefinida2222 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Hola','Que hay')", cn)

                ' The four Nombre synonyms are two questions, each with and without accents.
                Dim InsertaSinonimoRespuestaPredefinida3 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Nombre','Cuál es tu nombre')", cn)
                Dim InsertaSinonimoRespuestaPredefinida33 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Nombre','Cual es tu nombre')", cn)
                Dim InsertaSinonimoRespuestaPredefinida333 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Nombre','Cómo te llamas')", cn)
                Dim InsertaSinonimoRespuestaPredefinida3333 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Nombre','Como te llamas')", cn)

                Dim InsertaSinonimoRespuestaPredefinida4 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Adiós','Adios')", cn)
                Dim InsertaSinonimoRespuestaPredefinida44 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Adiós','Hasta la vista')", cn)
                Dim InsertaSinonimoRespuestaPredefinida444 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Adiós','Hasta luego')", cn)
                Dim InsertaSinonimoRespuestaPredefinida4444 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Adiós','Hasta siempre')", cn)
                Dim InsertaSinonimoRespuestaPredefinida44444 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Adiós','Nos vemos')", cn)
                ' Synonyms in other languages are stored as plain text, like any other synonym.
                Dim InsertaSinonimoRespuestaPredefinida444444 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Adiós','Ciao')", cn)
                Dim InsertaSinonimoRespuestaPredefinida4444444 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Adiós','Arrivederci')", cn)
                Dim InsertaSinonimoRespuestaPredefinida44444444 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Adiós','Au revoir')", cn)

                ' The Ayuda group has ten synonyms. Eight of them run in the middle of the
                ' sequence below and two at the very end.
                Dim InsertaSinonimoRespuestaPredefinida5 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Ayuda','Ayúdame')", cn)
                Dim InsertaSinonimoRespuestaPredefinida55 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Ayuda','Ayudame')", cn)
                Dim InsertaSinonimoRespuestaPredefinida555 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Ayuda','Help')", cn)
                Dim InsertaSinonimoRespuestaPredefinida5555 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Ayuda','Ayúdame por favor')", cn)
                Dim InsertaSinonimoRespuestaPredefinida55555 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Ayuda','Ayuda por favor')", cn)
                Dim InsertaSinonimoRespuestaPredefinida555555 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Ayuda','Por favor ayudame')", cn)
                Dim InsertaSinonimoRespuestaPredefinida5555555 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Ayuda','Por favor ayúdame')", cn)
                Dim InsertaSinonimoRespuestaPredefinida55555555 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Ayuda','Por favor ayuda')", cn)
                Dim InsertaSinonimoRespuestaPredefinida555555555 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Ayuda','Pista')", cn)
                Dim InsertaSinonimoRespuestaPredefinida5555555555 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Ayuda','Pistas')", cn)

                ' 'Te quiero' has a single synonym, 'Te amo'.
                Dim InsertaSinonimoRespuestaPredefinida6 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Te quiero','Te amo')", cn)
                ' This synonym keeps its final full stop, so the stored text includes it.
                Dim InsertaSinonimoRespuestaPredefinida7 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Te odio','Ojalá te mueras.')", cn)
                Dim InsertaSinonimoRespuestaPredefinida77 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Te odio','Ojala te mueras.')", cn)


                ' 'Cabrón' gets only its unaccented spelling as a synonym. The feminine 'Cabrona'
                ' has no synonym rows.
                Dim InsertaSinonimoRespuestaPredefinida25 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Cabrón','Cabron')", cn)
                Dim InsertaSinonimoRespuestaPredefinida26 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Ostia','Ostias')", cn)
                Dim InsertaSinonimoRespuestaPredefinida27 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Leche','Leches')", cn)
                Dim InsertaSinonimoRespuestaPredefinida28 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('A tomar por culo','Vete a tomar por culo')", cn)
                Dim InsertaSinonimoRespuestaPredefinida29 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('A tomar por culo','Tomar por culo')", cn)
                Dim InsertaSinonimoRespuestaPredefinida30 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Hijo puta','Hijo de puta')", cn)
                Dim InsertaSinonimoRespuestaPredefinida31 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Hija puta','Hija de puta')", cn)

                Dim InsertaSinonimoRespuestaPredefinida32 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Maricón','Maricon')", cn)
                ' 'Maricona' is stored as a synonym of the masculine topic, while most feminine
                ' forms above have their own reply row.
                Dim InsertaSinonimoRespuestaPredefinida33b As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Maricón','Maricona')", cn)
                Dim InsertaSinonimoRespuestaPredefinida34 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Maricón','Gay')", cn)
                Dim InsertaSinonimoRespuestaPredefinida35 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Maricón','Afeminado')", cn)
                Dim InsertaSinonimoRespuestaPredefinida36 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Maricón','Mariposón')", cn)
                Dim InsertaSinonimoRespuestaPredefinida37 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Maricón','Mariposon')", cn)

                ' 'Imbécil' and 'Estúpido' each get only their unaccented spelling.
                Dim InsertaSinonimoRespuestaPredefinida38 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Imbécil','Imbecil')", cn)

                Dim InsertaSinonimoRespuestaPredefinida39 As New OleDbCommand("INSERT INTO PSIS_SINONIMOS_RESPUESTAS_PREDEFINIDAS(topico,sinonimo)Values('Estúpido','Estupido')", cn)


                ' As with the replies, the Ids follow this execution order. 'Pista' and 'Pistas'
                ' run last, so in a fresh table they get Ids 44 and 45, after the 43 rows run
                ' before them.
                Dim reader2000 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida1.ExecuteReader(CommandBehavior.CloseConnection)
                ' In a fresh table 'Buenos días' → 'Buenos dias' takes synonym Id 1, and Hola's
                ' four synonyms, starting here, take Ids 2 to 5.
                Dim reader2001 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida2.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2002 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida22.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2003 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida222.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2004 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida2222.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader2005 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida3.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2006 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida33.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2007 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida333.ExecuteReader(CommandBehavior.CloseConnection)
                ' Nombre's four synonyms take Ids 6 to 9.
                Dim reader2008 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida3333.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader2009 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida4.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2010 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida44.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2011 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida444.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2012 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida4444.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2013 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida44444.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader20131 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida444444.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader20132 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida4444444.ExecuteReader(CommandBehavior.CloseConnection)
                ' The eight Adiós synonyms take Ids 10 to 17.
                Dim reader20133 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida44444444.ExecuteReader(CommandBehavior.CloseConnection)


                Dim reader2014 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida5.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2015 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida55.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2016 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida555.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2017 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida5555.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2018 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida55555.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2019 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida555555.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2020 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida5555555.ExecuteReader(CommandBehavior.CloseConnection)
                ' The eight Ayuda rows run here take Ids 18 to 25. The two remaining ones run at
                ' the end.
                Dim reader20201 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida55555555.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader2021 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida6.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2022 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida7.ExecuteReader(CommandBehavior.CloseConnection)
                ' The Te quiero and Te odio synonyms take Ids 26 to 28.
                Dim reader2023 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida77.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader2024 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida25.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2025 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida26.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2026 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida27.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2027 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida28.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2028 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida29.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader2029 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida30.ExecuteReader(CommandBehavior.CloseConnection)
                ' The seven rows run here take Ids 29 to 35.
                Dim reader20310 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida31.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader20311 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida32.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader20312 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida33b.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader20313 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida34.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader20314 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida35.ExecuteReader(CommandBehavior.CloseConnection)
                Dim reader20315 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida36.ExecuteReader(CommandBehavior.CloseConnection)
                ' The six Maricón synonyms take Ids 36 to 41.
                Dim reader20316 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida37.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader20317 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida38.ExecuteReader(CommandBehavior.CloseConnection)
                ' Imbécil and Estúpido take Ids 42 and 43.
                Dim reader20318 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida39.ExecuteReader(CommandBehavior.CloseConnection)

                Dim reader20202 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida555555555.ExecuteReader(CommandBehavior.CloseConnection)
                ' This is the last synonym insert. The table now holds 45 rows, ten of them under
                ' 'Ayuda'.
                Dim reader20203 As OleDbDataReader = InsertaSinonimoRespuestaPredefinida5555555555.ExecuteReader(CommandBehavior.CloseConnection)

                ' Disposing the commands does not close cn, which stays open until cn.Close below.
                InsertaRespuestaPredefinida1.Dispose()
                ' Each INSERT already ran when its ExecuteReader was called, so disposing the
                ' commands here does not undo or repeat any of them.
                InsertaRespuestaPredefinida2.Dispose()
                InsertaRespuestaPredefinida4.Dispose()
                InsertaRespuestaPredefinida44.Dispose()
                InsertaRespuestaPredefinida45.Dispose()
                InsertaRespuestaPredefinida46.Dispose()
                InsertaRespuestaPredefinida47.Dispose()
                InsertaRespuestaPredefinida48.Dispose()
                InsertaRespuestaPredefinida49.Dispose()
                InsertaRespuestaPredefinida50.Dispose()

                InsertaRespuestaPredefinida5.Dispose()
                InsertaRespuestaPredefinida6.Dispose()
                InsertaRespuestaPredefinida7.Dispose()
                InsertaRespuestaPredefinida8.Dispose()
                InsertaRespuestaPredefinida9.Dispose()
                InsertaRespuestaPredefinida10.Dispose()
                InsertaRespuestaPredefinida11.Dispose()
                InsertaRespuestaPredefinida12.Dispose()
                InsertaRespuestaPredefinida13.Dispose()
                InsertaRespuestaPredefinida14.Dispose()
                InsertaRespuestaPredefinida15.Dispose()
                InsertaRespuestaPredefinida16.Dispose()

                InsertaRespuestaPredefinida17.Dispose()
                InsertaRespuestaPredefinida18.Dispose()
                InsertaRespuestaPredefinida19.Dispose()
                InsertaRespuestaPredefinida20.Dispose()
                InsertaRespuestaPredefinida21.Dispose()
                InsertaRespuestaPredefinida22.Dispose()
                InsertaRespuestaPredefinida23.Dispose()
                InsertaRespuestaPredefinida24.Dispose()
                InsertaRespuestaPredefinida25.Dispose()
                InsertaRespuestaPredefinida26.Dispose()

                ' The synonym commands are disposed group by group, with 7 and 77 left to the end.
                InsertaSinonimoRespuestaPredefinida1.Dispose()
                InsertaSinonimoRespuestaPredefinida2.Dispose()
                InsertaSinonimoRespuestaPredefinida22.Dispose()
                InsertaSinonimoRespuestaPredefinida222.Dispose()
                InsertaSinonimoRespuestaPredefinida2222.Dispose()

                InsertaSinonimoRespuestaPredefinida3.Dispose()
                InsertaSinonimoRespuestaPredefinida33.Dispose()
                InsertaSinonimoRespuestaPredefinida333.Dispose()
                InsertaSinonimoRespuestaPredefinida3333.Dispose()

                InsertaSinonimoRespuestaPredefinida4.Dispose()
                InsertaSinonimoRespuestaPredefinida44.Dispose()
                InsertaSinonimoRespuestaPredefinida444.Dispose()
                InsertaSinonimoRespuestaPredefinida4444.Dispose()
                InsertaSinonimoRespuestaPredefinida44444.Dispose()
                InsertaSinonimoRespuestaPredefinida444444.Dispose()
                InsertaSinonimoRespuestaPredefinida4444444.Dispose()
                InsertaSinonimoRespuestaPredefinida44444444.Dispose()

                InsertaSinonimoRespuestaPredefinida5.Dispose()
                InsertaSinonimoRespuestaPredefinida55.Dispose()
                InsertaSinonimoRespuestaPredefinida555.Dispose()
                InsertaSinonimoRespuestaPredefinida5555.Dispose()
                InsertaSinonimoRespuestaPredefinida55555.Dispose()
                InsertaSinonimoRespuestaPredefinida555555.Dispose()
                InsertaSinonimoRespuestaPredefinida5555555.Dispose()
                InsertaSinonimoRespuestaPredefinida55555555.Dispose()
                InsertaSinonimoRespuestaPredefinida6.Dispose()

                InsertaSinonimoRespuestaPredefinida25.Dispose()
                InsertaSinonimoRespuestaPredefinida26.Dispose()
                InsertaSinonimoRespuestaPredefinida27.Dispose()
                InsertaSinonimoRespuestaPredefinida28.Dispose()
                InsertaSinonimoRespuestaPredefinida29.Dispose()
                InsertaSinonimoRespuestaPredefinida30.Dispose()
                InsertaSinonimoRespuestaPredefinida31.Dispose()

                InsertaSinonimoRespuestaPredefinida32.Dispose()
                InsertaSinonimoRespuestaPredefinida33b.Dispose()
                InsertaSinonimoRespuestaPredefinida34.Dispose()
                InsertaSinonimoRespuestaPredefinida35.Dispose()
                InsertaSinonimoRespuestaPredefinida36.Dispose()
                InsertaSinonimoRespuestaPredefinida37.Dispose()

                InsertaSinonimoRespuestaPredefinida38.Dispose()
                InsertaSinonimoRespuestaPredefinida39.Dispose()

                InsertaSinonimoRespuestaPredefinida555555555.Dispose()
                InsertaSinonimoRespuestaPredefinida5555555555.Dispose()
                InsertaSinonimoRespuestaPredefinida7.Dispose()
                InsertaSinonimoRespuestaPredefinida77.Dispose()

                '*******************************************************************************************************************

                Dim InsertaLaLineaDeEstado1 As New OleDbCommand("INSERT INTO INICIO(NombreDelJuego,Autor)Values(?,?)", cn)
                ' This is the single INICIO row, and CargarLaBaseDeDatos reads only the first row
                ' of that table. NombreDelJuego and Autor are 50-character columns, so a longer
                ' title or author is cut to fit.
                InsertaLaLineaDeEstado1.Parameters.AddWithValue("@NombreDelJuego", Left(NombreFicheroJhi, 50))
                ' OleDb binds ? placeholders by position, not by name, so the first value added
                ' fills NombreDelJuego and this one fills Autor. Swapping the two calls would swap
                ' the values. Example: a 60-character author is stored as its first 50 characters.
                InsertaLaLineaDeEstado1.Parameters.AddWithValue("@Autor", Left(NombreDelAutor, 50))
                ' In a fresh INICIO table this row gets Id 1.
                Dim reader1000 As OleDbDataReader = InsertaLaLineaDeEstado1.ExecuteReader(CommandBehavior.CloseConnection)
                InsertaLaLineaDeEstado1.Dispose()
                InsertaRespuestaPredefinida1.Dispose()
                ' Closing cn also ends the readers still open on it from the inserts above.
                cn.Close()

                '*******************************************************************************************************************

                Call CargarTreeViewRespuestasPredefinidas()

            Else
                ' Cancelling the save dialog creates nothing, but the title and author already put
                ' on the form at the top stay there.
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens an existing .Jhi file and makes it the current project. It fills the game settings
    ''' from INICIO and the three lists from LOCALIDADES, OBJETOS and PSIS, then shows or hides each
    ''' editor section by whether its list has entries. Cancelling the dialog changes nothing.
    ''' </summary>
    Sub CargarLaBaseDeDatos()

        ' A fresh dialog is built on each call, like the save dialog in CreaciónDeLaBaseDeDatos.
        Dim openBaseDeDatos As New OpenFileDialog

        ' DefaultExt only supplies an extension for a typed name. The filter below decides what is
        ' listed.
        openBaseDeDatos.DefaultExt = ".Jhi"
        openBaseDeDatos.Filter =
        "Archivos Jhi (*.Jhi)|*.Jhi|" &
        "Todos los archivos (*.*)|*.*"
        ' Browsing starts in the application's folder.
        openBaseDeDatos.InitialDirectory = Application.StartupPath
        ' Dialog title. It has no effect on which file is picked.
        openBaseDeDatos.Title = "Abrir Fichero Jhi"


        '********************************************************************************************
        If openBaseDeDatos.ShowDialog() = DialogResult.OK Then
            ' txtBase is replaced before the existence check, so after the error message below it
            ' holds the missing path rather than the previous project's.
            txtBase = openBaseDeDatos.FileName

        Else
            Exit Sub
        End If

        ' A path that no longer exists stops here with a message, before any connection is opened.
        If Not File.Exists(txtBase) Then
            ' The message is shown and nothing else changes: the lists and fields still show the
            ' previous project.
            MsgBox("Se ha producido un error al abrir el fichero")
            Exit Sub
        End If

        ' As in the other loaders, txtBase goes into the connection string without quotes.
        Dim cs As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cn As New OleDb.OleDbConnection(cs)
        ' Open is not in a Try. A file that Jet cannot open raises an exception out of this
        ' method.
        cn.Open()
        '*****************************************************************************************************************

        Dim commandObjetos As New OleDbCommand("SELECT * FROM INICIO", cn)
        ' With CloseConnection, closing this reader also closes cn. It is the first reader closed
        ' at the end, so the later Close calls find cn already closed.
        Dim readerObjetos As OleDbDataReader = commandObjetos.ExecuteReader(CommandBehavior.CloseConnection)
        ' Only the first INICIO row is read, and the table is expected to hold exactly the one row
        ' written at creation. If the table is empty there is no current row, and the field reads
        ' below fail.
        readerObjetos.Read()

        ' ToString on a Null column returns an empty string, so every nullable text column loads
        ' as a blank field.
        Main.txt_Título_De_La_Aventura.Text = readerObjetos("NombreDelJuego").ToString
        Main.txt_Autor_De_La_Aventura.Text = readerObjetos("Autor").ToString
        ' The memo arrives whole in txt_Trama_de_la_historia.
        Main.txt_Trama_de_la_historia.Text = readerObjetos("TramaDeLaHistoria").ToString
        ' Genero goes to the combo's Text, matching how it is stored.
        Main.cbo_Genero.Text = readerObjetos("Genero").ToString
        Main.txt_Version.Text = readerObjetos("VersionJuego").ToString

        Main.txt_Año_Creación.Text = readerObjetos("AñoCreacion").ToString
        Main.txt_Descripción_De_La_Historia.Text = readerObjetos("DescripcionDeLaHistoria").ToString

        ' Gráfico is shown as label text, and RutaDelGráfico is the path the picture box loads
        ' from.
        Main.lbl_RUTA_DEL_GRAFICO_INICIO.Text = readerObjetos("Gráfico").ToString
        ' Setting ImageLocation makes the picture box load from that path.
        Main.PictureBox_GRAFICO_INICIO.ImageLocation = readerObjetos("RutaDelGráfico").ToString

        ' An empty path means no picture. Image is cleared so a picture from a previously opened
        ' project does not stay on screen.
        If readerObjetos("RutaDelGráfico").ToString = "" Then
            Main.PictureBox_GRAFICO_INICIO.Image = Nothing
        End If

        ' These Yes/No columns are converted straight to Boolean, and a Null there could not be
        ' converted.
        Main.rbtn_DESCRIPCION_LOCALIDAD_ABREVIADA.Checked = readerObjetos("DescLocalAbrev")
        Main.rbtn_DESCRIPCION_LOCALIDAD_COMPLETA.Checked = readerObjetos("DescLocalCompleta")
        ' MarcadorPuntos and PrevencionUndo each set their check box directly.
        Main.chk_MARCADOR_DE_PUNTOS.Checked = readerObjetos("MarcadorPuntos")
        Main.chk_PREVENCION_DE_DESHACER.Checked = readerObjetos("PrevencionUndo")

        Main.chk_Banner_text.Checked = readerObjetos("Chk_BannerText")
        ' The banner text loads even when Chk_BannerText is False.
        Main.rtxt_Banner_Text.Text = readerObjetos("Txt_BannerText").ToString

        Main.rtxt_DESCRIPCIÓN_DEL_JUGADOR.Text = readerObjetos("DescripcionJugador").ToString

        ' The six status-line cells are restored in the same left and right order as the INICIO
        ' columns.
        Main.cbo_Status_Line_Left_1.Text = readerObjetos("StatusLineLeft1").ToString
        Main.cbo_Status_Line_Left_2.Text = readerObjetos("StatusLineLeft2").ToString
        Main.cbo_Status_Line_Left_3.Text = readerObjetos("StatusLineLeft3").ToString

        Main.cbo_Status_Line_Right_1.Text = readerObjetos("StatusLineRight1").ToString
        Main.cbo_Status_Line_Right_2.Text = readerObjetos("StatusLineRight2").ToString
        Main.cbo_Status_Line_Right_3.Text = readerObjetos("StatusLineRight3").ToString

        ' The game's extensions, one per line, go to the Librerias form, which the opening lists.
        Librerias.CargarLibrerias(readerObjetos("Librerias").ToString)

        '*****************************************************************************************************************

        Dim commandLocalidades As New OleDbCommand("SELECT * FROM LOCALIDADES", cn)
        ' This is a second reader on cn while the INICIO reader is still open. All four readers
        ' are closed together after the PSI list is filled.
        Dim readerLocalidades As OleDbDataReader = commandLocalidades.ExecuteReader(CommandBehavior.CloseConnection)

        ' Clearing first keeps entries from a previously opened project out of the list.
        Main.lst_LOCALIDADES.Items.Clear()

        ' There is no ORDER BY, so the list shows rows in whatever order Jet returns them. The
        ' room loader takes the Id from the row; the object and PSI loaders display list position
        ' plus one, which equals the real Id only while the order is 1, 2, 3... with no gaps.
        While readerLocalidades.Read
            ' A Null room name adds an empty entry rather than being skipped.
            Main.lst_LOCALIDADES.Items.Add(readerLocalidades("NombreLocalidad").ToString)
        End While

        ' HasRows still tells whether any row existed after the loop. Setting SelectedIndex to 0
        ' on an empty list would throw, so the first entry is selected only when there is one.
        If Not readerLocalidades.HasRows Then
        Else
            ' After Clear the list has no selection, so this moves the selection to the first
            ' room.
            Main.lst_LOCALIDADES.SelectedIndex = 0
        End If

        '*****************************************************************************************************************

        Dim commandObjetos1 As New OleDbCommand("SELECT * FROM OBJETOS", cn)
        ' The objects query uses commandObjetos1, because commandObjetos already names the INICIO
        ' query.
        Dim readerObjetos1 As OleDbDataReader = commandObjetos1.ExecuteReader(CommandBehavior.CloseConnection)

        Main.lstbox_OBJETOS.Items.Clear()
        While readerObjetos1.Read
            ' Nombre is the object name, the same text the object loader searches by.
            Main.lstbox_OBJETOS.Items.Add(readerObjetos1("Nombre").ToString)
        End While

        If Not readerObjetos1.HasRows Then
        Else
            ' As for rooms, the first object is selected only when there is at least one.
            Main.lstbox_OBJETOS.SelectedIndex = 0
        End If

        ' Setting Parent puts the two Instead tab pages back into TabControl2. This is done only
        ' when there is at least one object to edit.
        If Main.lstbox_OBJETOS.Items.Count > 0 Then
            ' With an empty list nothing here touches the two pages, so they keep whatever parent
            ' they had.
            Main.Objetos_Acciones_Instead_I.Parent = Main.TabControl2
            Main.Objetos_Acciones_Instead_II.Parent = Main.TabControl2
        End If
        '*****************************************************************************************************************

        Dim commandPSIS As New OleDbCommand("SELECT * FROM PSIS", cn)
        Dim readerPSIS As OleDbDataReader = commandPSIS.ExecuteReader(CommandBehavior.CloseConnection)

        Main.lst_PSIS.Items.Clear()
        While readerPSIS.Read
            ' NombrePSI is the text that the PSI loader later searches by.
            Main.lst_PSIS.Items.Add(readerPSIS("NombrePSI").ToString)
        End While

        If Not readerPSIS.HasRows Then
        Else
            ' As for rooms and objects, the first PSI is selected only when the list has one.
            Main.lst_PSIS.SelectedIndex = 0
        End If
        ' readerObjetos here is the INICIO reader. It stayed open while the three lists were read.
        readerObjetos.Close()
        readerLocalidades.Close()
        readerObjetos1.Close()
        readerPSIS.Close()
        ' cn is already closed by the first reader's CloseConnection, and Close on a closed
        ' OleDbConnection does nothing.
        cn.Close()
        '*****************************************************************************************************************
        Main.TabControl1.Visible = True

        ' Each section is shown only when its list has entries; with none, its edit controls would
        ' have no record to act on.
        If Main.lst_LOCALIDADES.Items.Count > 0 Then
            ' The three sections are decided independently, so a project with rooms but no objects
            ' shows only the room controls.
            MostrarControlesLocalidades()
        Else
            OcultarControlesLocalidades()
        End If

        If Main.lstbox_OBJETOS.Items.Count > 0 Then
            MostrarControlesObjetos()
        Else
            OcultarControlesObjetos()
        End If

        If Main.lst_PSIS.Items.Count > 0 Then
            MostrarControlesPSIs()
        Else
            OcultarControlesPSIs()
        End If

        ' Once a project is open the New-file menu entry is hidden, as after creating one.
        Main.NuevoFicheroJhiToolStripMenuItem.Visible = False

        Main.TabControl1.Visible = True

        ' This runs after cn is closed and the sections are shown or hidden, the same last step as
        ' in CreaciónDeLaBaseDeDatos.
        Call CargarTreeViewRespuestasPredefinidas()

    End Sub

    ''' <summary>
    ''' Shows the room selected in lst_LOCALIDADES: its fields, its door flags, the name of the room
    ''' behind each of the twelve exits, and its Instead texts on InsteadLocalidades. A room must be
    ''' selected, because SelectedItem is read without a check.
    ''' </summary>
    Sub CargarLaBaseDeDatosDesdeListboxLocalidades()

        ' Each exit Id stays 0 unless its column holds a value, and it is used only inside its own
        ' If block.
        Dim D_NW As Integer
        Dim D_N As Integer
        Dim D_NE As Integer

        Dim D_W As Integer
        Dim D_E As Integer

        Dim D_SW As Integer
        Dim D_S As Integer
        Dim D_SE As Integer

        Dim D_SUBIR As Integer
        Dim D_BAJAR As Integer

        Dim D_ENTRAR As Integer
        Dim D_SALIR As Integer

        ' The flag is set before any control is filled and cleared only after the last Instead
        ' box, so the whole load runs with it True.
        Main.CargandoLocalidad = True

        ' SelectedItem.ToString is the text shown in the list, which CargarLaBaseDeDatos filled
        ' from NombreLocalidad.
        Dim nombredelalocalidad = Main.lst_LOCALIDADES.SelectedItem.ToString
        ' The box is filled before the query and overwritten from the row further down. The
        ' Instead queries at the end use the value it holds then.
        Main.txt_LOCALIDAD_NOMBRE.Text = nombredelalocalidad

        Dim cs As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cn As New OleDbConnection(cs)
        cn.Open()

        '*****************************************************************************************************

        Dim commandLocalidades As New OleDbCommand("SELECT * FROM LOCALIDADES WHERE NOMBRELOCALIDAD = ?", cn)
        ' The ? placeholder takes this single parameter by position; the name @NombreLocalidad is
        ' not matched against the SQL.
        commandLocalidades.Parameters.AddWithValue("@NombreLocalidad", nombredelalocalidad)
        Dim readerLocalidades As OleDbDataReader = commandLocalidades.ExecuteReader(CommandBehavior.CloseConnection)

        ' The name came from this same table, so a row is expected. If that row was deleted
        ' meanwhile, the field reads below fail.
        readerLocalidades.Read()

        ' The Id of the row found by name, not the list position, so the saves that go through
        ' txt_ID reach this room in whatever order the list is shown.
        Main.txt_ID.Text = readerLocalidades("Id").ToString

        ' Example: list entry 'Cueva' finds the row whose NombreLocalidad is 'Cueva', and this box
        ' gets the same text back from the row.
        Main.txt_LOCALIDAD_NOMBRE.Text = readerLocalidades("NombreLocalidad").ToString
        Main.txt_LOCALIDADES_NOMBRE_IMPRESO.Text = readerLocalidades("NombreImpreso").ToString
        ' Yes/No values arrive as Boolean and go straight into Checked.
        Main.chk_OSCURA.Checked = readerLocalidades("Oscura")
        ' Column lookups on the reader fall back to a case-insensitive match, so "puerta" finds
        ' the Puerta column.
        Main.chk_PUERTA.Checked = readerLocalidades("puerta")
        ' The four door flags are loaded even for non-door rooms, where they stay hidden.
        Main.chk_PUERTA_NO_APERTURABLE.Checked = readerLocalidades("No_Aperturable")
        Main.chk_PUERTA_CON_CERROJO.Checked = readerLocalidades("Con_Cerrojo")
        Main.chk_PUERTA_ABIERTA.Checked = readerLocalidades("Abierta")
        Main.chk_PUERTA_PUESTO_EL_CERROJO.Checked = readerLocalidades("Puesto_El_Cerrojo")
        Main.lbl_RUTA_DEL_GRAFICO_LOCALIDAD.Text = readerLocalidades("Gráfico").ToString
        ' This is the room's own picture path, loaded the same way as the INICIO picture.
        Main.PictureBox_GRAFICO_LOCALIDAD.ImageLocation = readerLocalidades("RutaDelGráfico").ToString

        If readerLocalidades("RutaDelGráfico").ToString = "" Then
            ' An empty path clears the picture so the previous room's image does not stay.
            Main.PictureBox_GRAFICO_LOCALIDAD.Image = Nothing
        End If

        ' Both descriptions load whole, with Null as an empty box.
        Main.txt_LOCALIDAD_DESCRIPCION_INICIAL.Text = readerLocalidades("Descripción_Inicial").ToString
        Main.txt_LOCALIDAD_DESCRIPCION_UNA_VEZ_VISITADA.Text = readerLocalidades("Descripción_Una_Vez_Visitada").ToString

        ' A door location shows the door options and hides Oscura, and a normal location does the
        ' opposite. The two checks together cover both states.
        If Main.chk_PUERTA.Checked = True Then
            ' Only door rooms show the four door check boxes.
            Main.chk_OSCURA.Visible = False
            Main.chk_PUERTA_NO_APERTURABLE.Visible = True
            Main.chk_PUERTA_ABIERTA.Visible = True
            Main.chk_PUERTA_CON_CERROJO.Visible = True
            Main.chk_PUERTA_PUESTO_EL_CERROJO.Visible = True
        End If

        If Main.chk_PUERTA.Checked = False Then
            ' A non-door room shows Oscura and hides every door option.
            Main.chk_OSCURA.Visible = True
            Main.chk_PUERTA_NO_APERTURABLE.Visible = False
            Main.chk_PUERTA_ABIERTA.Visible = False
            Main.chk_PUERTA_CON_CERROJO.Visible = False
            Main.chk_PUERTA_PUESTO_EL_CERROJO.Visible = False
        End If

        '*****************************************************************************************************
        'D_NW
        If Not IsDBNull(readerLocalidades("NW")) Then
            ' Example: NW = 3 shows the NombreLocalidad of the row whose Id is 3.
            D_NW = readerLocalidades("NW")
            ' Each exit runs its own lookup on cn, so showing a room with all twelve exits set
            ' costs twelve extra queries besides the main one.
            Dim commandLocalidades_D_NW = New OleDbCommand("SELECT * FROM LOCALIDADES WHERE ID = ?", cn)
            commandLocalidades_D_NW.Parameters.AddWithValue("@ID", D_NW)
            ' The reader is left open. CloseConnection only acts when a reader is closed, so cn
            ' stays usable for the next exit.
            Dim readerLocalidades_D_NW As OleDbDataReader = commandLocalidades_D_NW.ExecuteReader(CommandBehavior.CloseConnection)
            ' If no row has that Id, Read returns False and reading NombreLocalidad below throws.
            readerLocalidades_D_NW.Read()

            Main.cbo_NW.Text = readerLocalidades_D_NW("NombreLocalidad").ToString

            ' Only the command is disposed. Its reader stays open on cn until the cn.Close at the
            ' end.
            commandLocalidades_D_NW.Dispose()
        Else
            ' Clearing here keeps the previous room's destination out of the box when this room
            ' has no exit that way.
            Main.cbo_NW.Text = ""
        End If

        'D_N
        If Not IsDBNull(readerLocalidades("N")) Then
            ' Example: N = 5 and the row with Id 5 is named 'Bosque', so cbo_N shows 'Bosque'.
            D_N = readerLocalidades("N")
            Dim commandLocalidades_D_N = New OleDbCommand("SELECT * FROM LOCALIDADES WHERE ID = ?", cn)
            commandLocalidades_D_N.Parameters.AddWithValue("@ID", D_N)
            Dim readerLocalidades_D_N As OleDbDataReader = commandLocalidades_D_N.ExecuteReader(CommandBehavior.CloseConnection)
            readerLocalidades_D_N.Read()

            Main.cbo_N.Text = readerLocalidades_D_N("NombreLocalidad").ToString

            commandLocalidades_D_N.Dispose()
        Else
            ' No north exit leaves cbo_N empty.
            Main.cbo_N.Text = ""
        End If

        'D_NE
        If Not IsDBNull(readerLocalidades("NE")) Then
            ' An exit may hold the room's own Id. The lookup then returns this room's name.
            D_NE = readerLocalidades("NE")
            Dim commandLocalidades_D_NE = New OleDbCommand("SELECT * FROM LOCALIDADES WHERE ID = ?", cn)
            commandLocalidades_D_NE.Parameters.AddWithValue("@ID", D_NE)
            Dim readerLocalidades_D_NE As OleDbDataReader = commandLocalidades_D_NE.ExecuteReader(CommandBehavior.CloseConnection)
            readerLocalidades_D_NE.Read()

            Main.cbo_NE.Text = readerLocalidades_D_NE("NombreLocalidad").ToString

            commandLocalidades_D_NE.Dispose()
        Else
            Main.cbo_NE.Text = ""
        End If

        'D_W
        If Not IsDBNull(readerLocalidades("W")) Then
            ' West exit, resolved the same way. Here the reader is read and the command disposed
            ' with no blank lines between the steps.
            D_W = readerLocalidades("W")
            Dim commandLocalidades_D_W = New OleDbCommand("SELECT * FROM LOCALIDADES WHERE ID = ?", cn)
            commandLocalidades_D_W.Parameters.AddWithValue("@ID", D_W)
            Dim readerLocalidades_D_W As OleDbDataReader = commandLocalidades_D_W.ExecuteReader(CommandBehavior.CloseConnection)
            readerLocalidades_D_W.Read()
            Main.cbo_W.Text = readerLocalidades_D_W("NombreLocalidad").ToString
            commandLocalidades_D_W.Dispose()
        Else
            Main.cbo_W.Text = ""
        End If

        'D_E
        If Not IsDBNull(readerLocalidades("E")) Then
            ' The conversion to Integer works because the exit columns are Long Integer, the same
            ' 32-bit size.
            D_E = readerLocalidades("E")
            Dim commandLocalidades_D_E = New OleDbCommand("SELECT * FROM LOCALIDADES WHERE ID = ?", cn)
            commandLocalidades_D_E.Parameters.AddWithValue("@ID", D_E)
            Dim readerLocalidades_D_E As OleDbDataReader = commandLocalidades_D_E.ExecuteReader(CommandBehavior.CloseConnection)
            readerLocalidades_D_E.Read()
            Main.cbo_E.Text = readerLocalidades_D_E("NombreLocalidad").ToString
            commandLocalidades_D_E.Dispose()
        Else
            Main.cbo_E.Text = ""
        End If

        'D_SW
        If Not IsDBNull(readerLocalidades("SW")) Then
            ' Each diagonal exit is looked up by its own Id, just like the compass ones.
            D_SW = readerLocalidades("SW")
            Dim commandLocalidades_D_SW = New OleDbCommand("SELECT * FROM LOCALIDADES WHERE ID = ?", cn)
            commandLocalidades_D_SW.Parameters.AddWithValue("@ID", D_SW)
            Dim readerLocalidades_D_SW As OleDbDataReader = commandLocalidades_D_SW.ExecuteReader(CommandBehavior.CloseConnection)
            readerLocalidades_D_SW.Read()

            Main.cbo_SW.Text = readerLocalidades_D_SW("NombreLocalidad").ToString

            commandLocalidades_D_SW.Dispose()
        Else
            Main.cbo_SW.Text = ""
        End If

        'D_S
        If Not IsDBNull(readerLocalidades("S")) Then
            ' Example: S = 2 shows the name of the room with Id 2 in cbo_S.
            D_S = readerLocalidades("S")
            Dim commandLocalidades_D_S = New OleDbCommand("SELECT * FROM LOCALIDADES WHERE ID = ?", cn)
            commandLocalidades_D_S.Parameters.AddWithValue("@ID", D_S)
            Dim readerLocalidades_D_S As OleDbDataReader = commandLocalidades_D_S.ExecuteReader(CommandBehavior.CloseConnection)
            readerLocalidades_D_S.Read()

            Main.cbo_S.Text = readerLocalidades_D_S("NombreLocalidad").ToString

            commandLocalidades_D_S.Dispose()
        Else
            Main.cbo_S.Text = ""
        End If

        'D_SE
        If Not IsDBNull(readerLocalidades("SE")) Then
            D_SE = readerLocalidades("SE")
            Dim commandLocalidades_D_SE = New OleDbCommand("SELECT * FROM LOCALIDADES WHERE ID = ?", cn)
            commandLocalidades_D_SE.Parameters.AddWithValue("@ID", D_SE)
            Dim readerLocalidades_D_SE As OleDbDataReader = commandLocalidades_D_SE.ExecuteReader(CommandBehavior.CloseConnection)
            readerLocalidades_D_SE.Read()

            Main.cbo_SE.Text = readerLocalidades_D_SE("NombreLocalidad").ToString

            commandLocalidades_D_SE.Dispose()
        Else
            Main.cbo_SE.Text = ""
        End If

        'D_SUBIR
        If Not IsDBNull(readerLocalidades("SUBIR")) Then
            ' "SUBIR" finds the Subir column through the reader's case-insensitive lookup.
            D_SUBIR = readerLocalidades("SUBIR")
            Dim commandLocalidades_D_SUBIR = New OleDbCommand("SELECT * FROM LOCALIDADES WHERE ID = ?", cn)
            commandLocalidades_D_SUBIR.Parameters.AddWithValue("@ID", D_SUBIR)
            Dim readerLocalidades_D_SUBI As OleDbDataReader = commandLocalidades_D_SUBIR.ExecuteReader(CommandBehavior.CloseConnection)
            readerLocalidades_D_SUBI.Read()

            Main.cbo_SUBIR.Text = readerLocalidades_D_SUBI("NombreLocalidad").ToString

            commandLocalidades_D_SUBIR.Dispose()
        Else
            Main.cbo_SUBIR.Text = ""
        End If

        'D_BAJAR
        If Not IsDBNull(readerLocalidades("BAJAR")) Then
            ' BAJAR resolves to a room name the same way as Subir.
            D_BAJAR = readerLocalidades("BAJAR")
            Dim commandLocalidades_D_BAJAR = New OleDbCommand("SELECT * FROM LOCALIDADES WHERE ID = ?", cn)
            commandLocalidades_D_BAJAR.Parameters.AddWithValue("@ID", D_BAJAR)
            Dim readerLocalidades_D_BAJAR As OleDbDataReader = commandLocalidades_D_BAJAR.ExecuteReader(CommandBehavior.CloseConnection)
            readerLocalidades_D_BAJAR.Read()

            Main.cbo_BAJAR.Text = readerLocalidades_D_BAJAR("NombreLocalidad").ToString

            commandLocalidades_D_BAJAR.Dispose()
        Else
            Main.cbo_BAJAR.Text = ""
        End If

        'D_ENTRAR
        If Not IsDBNull(readerLocalidades("ENTRAR")) Then
            ' Entrar and Salir are resolved like the compass exits, through the same Id lookup.
            D_ENTRAR = readerLocalidades("ENTRAR")
            Dim commandLocalidades_D_ENTRAR = New OleDbCommand("SELECT * FROM LOCALIDADES WHERE ID = ?", cn)
            commandLocalidades_D_ENTRAR.Parameters.AddWithValue("@ID", D_ENTRAR)
            Dim readerLocalidades_D_ENTRAR As OleDbDataReader = commandLocalidades_D_ENTRAR.ExecuteReader(CommandBehavior.CloseConnection)
            readerLocalidades_D_ENTRAR.Read()
            Main.cbo_ENTRAR.Text = readerLocalidades_D_ENTRAR("NombreLocalidad").ToString

            commandLocalidades_D_ENTRAR.Dispose()
        Else
            Main.cbo_ENTRAR.Text = ""
        End If

        'D_SALIR
        If Not IsDBNull(readerLocalidades("SALIR")) Then
            D_SALIR = readerLocalidades("SALIR")
            Dim commandLocalidades_D_SALIR = New OleDbCommand("SELECT * FROM LOCALIDADES WHERE ID = ?", cn)
            commandLocalidades_D_SALIR.Parameters.AddWithValue("@ID", D_SALIR)
            Dim readerLocalidades_D_SALIR As OleDbDataReader = commandLocalidades_D_SALIR.ExecuteReader(CommandBehavior.CloseConnection)
            readerLocalidades_D_SALIR.Read()
            Main.cbo_SALIR.Text = readerLocalidades_D_SALIR("NombreLocalidad").ToString

            commandLocalidades_D_SALIR.Dispose()
        Else
            ' This is the last exit. From here on only the Instead texts remain to load.
            Main.cbo_SALIR.Text = ""
        End If

        '*****************************************************************************************************
        Dim commandLocalidades_NW As New OleDbCommand("SELECT * FROM LOCALIDADES WHERE nombrelocalidad = ?", cn)
        ' The text box now holds the name read from the row, so this finds the same room as the
        ' first query.
        commandLocalidades_NW.Parameters.AddWithValue("@NombreLocalidad", Main.txt_LOCALIDAD_NOMBRE.Text)
        Dim readerLocalidades_NW As OleDbDataReader = commandLocalidades_NW.ExecuteReader(CommandBehavior.CloseConnection)

        ' Read comes before the HasRows test. HasRows reports whether the query found any row,
        ' whatever Read returned.
        readerLocalidades_NW.Read()

        ' With no matching row, the Instead field keeps whatever it showed before.
        If readerLocalidades_NW.HasRows Then
            ' A Null InsteadNW loads as an empty box.
            InsteadLocalidades.txt_INSTEAD_LOCALIDAD_NW.Text = readerLocalidades_NW("InsteadNW").ToString
        End If

        commandLocalidades_NW.Dispose()
        '*****************************************************************************************************
        Dim commandLocalidades_N As New OleDbCommand("SELECT * FROM LOCALIDADES WHERE nombrelocalidad = ?", cn)
        commandLocalidades_N.Parameters.AddWithValue("@NombreLocalidad", Main.txt_LOCALIDAD_NOMBRE.Text)
        Dim readerLocalidades_N As OleDbDataReader = commandLocalidades_N.ExecuteReader(CommandBehavior.CloseConnection)

        readerLocalidades_N.Read()

        If readerLocalidades_N.HasRows Then
            ' The north text goes to txt_INSTEAD_LOCALIDAD_N on InsteadLocalidades.
            InsteadLocalidades.txt_INSTEAD_LOCALIDAD_N.Text = readerLocalidades_NW("InsteadN").ToString
        End If

        commandLocalidades_N.Dispose()
        '*****************************************************************************************************
        Dim commandLocalidades_NE As New OleDbCommand("SELECT * FROM LOCALIDADES WHERE nombrelocalidad = ?", cn)
        commandLocalidades_NE.Parameters.AddWithValue("@NombreLocalidad", Main.txt_LOCALIDAD_NOMBRE.Text)
        Dim readerLocalidades_NE As OleDbDataReader = commandLocalidades_NE.ExecuteReader(CommandBehavior.CloseConnection)

        readerLocalidades_NE.Read()

        If readerLocalidades_NE.HasRows Then
            InsteadLocalidades.txt_INSTEAD_LOCALIDAD_NE.Text = readerLocalidades_NW("InsteadNE").ToString
        End If

        commandLocalidades_NE.Dispose()
        '*****************************************************************************************************
        Dim commandLocalidades_W As New OleDbCommand("SELECT * FROM LOCALIDADES WHERE nombrelocalidad = ?", cn)
        commandLocalidades_W.Parameters.AddWithValue("@NombreLocalidad", Main.txt_LOCALIDAD_NOMBRE.Text)
        Dim readerLocalidades_W As OleDbDataReader = commandLocalidades_W.ExecuteReader(CommandBehavior.CloseConnection)

        readerLocalidades_W.Read()

        If readerLocalidades_W.HasRows Then
            ' Each direction's text goes to its own box on InsteadLocalidades, named after the
            ' direction.
            InsteadLocalidades.txt_INSTEAD_LOCALIDAD_W.Text = readerLocalidades_W("InsteadW").ToString
        End If

        commandLocalidades_W.Dispose()
        '*****************************************************************************************************
        Dim commandLocalidades_E As New OleDbCommand("SELECT * FROM LOCALIDADES WHERE nombrelocalidad = ?", cn)
        commandLocalidades_E.Parameters.AddWithValue("@NombreLocalidad", Main.txt_LOCALIDAD_NOMBRE.Text)
        Dim readerLocalidades_E As OleDbDataReader = commandLocalidades_E.ExecuteReader(CommandBehavior.CloseConnection)

        readerLocalidades_E.Read()

        If readerLocalidades_E.HasRows Then
            ' The east text fills txt_INSTEAD_LOCALIDAD_E in the same way.
            InsteadLocalidades.txt_INSTEAD_LOCALIDAD_E.Text = readerLocalidades_NW("InsteadE").ToString
        End If

        commandLocalidades_E.Dispose()
        '*****************************************************************************************************
        Dim commandLocalidades_SW As New OleDbCommand("SELECT * FROM LOCALIDADES WHERE nombrelocalidad = ?", cn)
        commandLocalidades_SW.Parameters.AddWithValue("@NombreLocalidad", Main.txt_LOCALIDAD_NOMBRE.Text)
        Dim readerLocalidades_SW As OleDbDataReader = commandLocalidades_SW.ExecuteReader(CommandBehavior.CloseConnection)

        readerLocalidades_SW.Read()

        If readerLocalidades_SW.HasRows Then
            InsteadLocalidades.txt_INSTEAD_LOCALIDAD_SW.Text = readerLocalidades_NW("InsteadSW").ToString
        End If

        commandLocalidades_SW.Dispose()
        '*****************************************************************************************************
        Dim commandLocalidades_S As New OleDbCommand("SELECT * FROM LOCALIDADES WHERE nombrelocalidad = ?", cn)
        commandLocalidades_S.Parameters.AddWithValue("@NombreLocalidad", Main.txt_LOCALIDAD_NOMBRE.Text)
        Dim readerLocalidades_S As OleDbDataReader = commandLocalidades_S.ExecuteReader(CommandBehavior.CloseConnection)

        readerLocalidades_S.Read()

        If readerLocalidades_S.HasRows Then
            InsteadLocalidades.txt_INSTEAD_LOCALIDAD_S.Text = readerLocalidades_NW("InsteadS").ToString
        End If

        commandLocalidades_S.Dispose()
        '*****************************************************************************************************
        Dim commandLocalidades_SE As New OleDbCommand("SELECT * FROM LOCALIDADES WHERE nombrelocalidad = ?", cn)
        commandLocalidades_SE.Parameters.AddWithValue("@NombreLocalidad", Main.txt_LOCALIDAD_NOMBRE.Text)
        Dim readerLocalidades_SE As OleDbDataReader = commandLocalidades_SE.ExecuteReader(CommandBehavior.CloseConnection)

        readerLocalidades_SE.Read()

        If readerLocalidades_SE.HasRows Then
            InsteadLocalidades.txt_INSTEAD_LOCALIDAD_SE.Text = readerLocalidades_NW("InsteadSE").ToString
        End If

        commandLocalidades_SE.Dispose()
        '*****************************************************************************************************
        Dim commandLocalidades_ENTRAR As New OleDbCommand("SELECT * FROM LOCALIDADES WHERE nombrelocalidad = ?", cn)
        commandLocalidades_ENTRAR.Parameters.AddWithValue("@NombreLocalidad", Main.txt_LOCALIDAD_NOMBRE.Text)
        Dim readerLocalidades_ENTRAR As OleDbDataReader = commandLocalidades_ENTRAR.ExecuteReader(CommandBehavior.CloseConnection)
        ' From here the order is Entrar, Salir, Subir, Bajar, unlike the column order Subir,
        ' Bajar, Entrar, Salir. Each box still reads its own column.
        readerLocalidades_ENTRAR.Read()
        If readerLocalidades_ENTRAR.HasRows Then
            InsteadLocalidades.txt_INSTEAD_LOCALIDAD_ENTRAR.Text = readerLocalidades_NW("InsteadEntrar").ToString
        End If
        commandLocalidades_ENTRAR.Dispose()
        '*****************************************************************************************************
        Dim commandLocalidades_SALIR As New OleDbCommand("SELECT * FROM LOCALIDADES WHERE nombrelocalidad = ?", cn)
        commandLocalidades_SALIR.Parameters.AddWithValue("@NombreLocalidad", Main.txt_LOCALIDAD_NOMBRE.Text)
        Dim readerLocalidades_SALIR As OleDbDataReader = commandLocalidades_SALIR.ExecuteReader(CommandBehavior.CloseConnection)
        readerLocalidades_SALIR.Read()
        If readerLocalidades_SALIR.HasRows Then
            InsteadLocalidades.txt_INSTEAD_LOCALIDAD_SALIR.Text = readerLocalidades_NW("InsteadSalir").ToString
        End If
        commandLocalidades_SALIR.Dispose()
        '*****************************************************************************************************
        Dim commandLocalidades_SUBIR As New OleDbCommand("SELECT * FROM LOCALIDADES WHERE nombrelocalidad = ?", cn)
        commandLocalidades_SUBIR.Parameters.AddWithValue("@NombreLocalidad", Main.txt_LOCALIDAD_NOMBRE.Text)
        Dim readerLocalidades_SUBIR As OleDbDataReader = commandLocalidades_SUBIR.ExecuteReader(CommandBehavior.CloseConnection)
        readerLocalidades_SUBIR.Read()
        If readerLocalidades_SUBIR.HasRows Then
            InsteadLocalidades.txt_INSTEAD_LOCALIDAD_SUBIR.Text = readerLocalidades_NW("InsteadSubir").ToString
        End If
        commandLocalidades_SUBIR.Dispose()
        '*****************************************************************************************************
        Dim commandLocalidades_BAJAR As New OleDbCommand("SELECT * FROM LOCALIDADES WHERE nombrelocalidad = ?", cn)
        commandLocalidades_BAJAR.Parameters.AddWithValue("@NombreLocalidad", Main.txt_LOCALIDAD_NOMBRE.Text)
        Dim readerLocalidades_BAJAR As OleDbDataReader = commandLocalidades_BAJAR.ExecuteReader(CommandBehavior.CloseConnection)
        readerLocalidades_BAJAR.Read()
        If readerLocalidades_BAJAR.HasRows Then
            ' This is the last Instead box. After it cn is closed and CargandoLocalidad goes back
            ' to False.
            InsteadLocalidades.txt_INSTEAD_LOCALIDAD_BAJAR.Text = readerLocalidades_NW("InsteadBajar").ToString
        End If
        commandLocalidades_BAJAR.Dispose()
        '*****************************************************************************************************
        cn.Close()
        '****************************************************************************************************
        Main.CargandoLocalidad = False

    End Sub

    ''' <summary>
    ''' Shows the object selected in lstbox_OBJETOS with its flags and Instead texts, and fills the
    ''' synonym list on the Sinónimos form. An object must be selected, because SelectedItem is read
    ''' without a check.
    ''' </summary>
    Sub CargarLaBaseDeDatosDesdeListboxObjetos()

        ' As for rooms, this is list position plus one. It equals the Id only while the list is in
        ' Id order without gaps.
        Main.txt_ID_OBJETO.Text = Main.lstbox_OBJETOS.SelectedIndex + 1

        ' With no selection, SelectedItem is Nothing and ToString throws before any connection
        ' opens. By then txt_ID_OBJETO already shows 0, from -1 plus one.
        Dim nombredelobjeto = Main.lstbox_OBJETOS.SelectedItem.ToString
        Main.txt_Nombre_Objeto.Text = nombredelobjeto

        Dim cs As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cn As New OleDbConnection(cs)
        ' Each call opens its own connection from txtBase, so the object is always read from the
        ' project currently open.
        cn.Open()

        '**********************************************************************************************************

        Dim commandObjetos As New OleDbCommand("SELECT * FROM OBJETOS WHERE NOMBRE = ?", cn)
        ' Nombre has no adColNullable, so every object row has a name to match.
        commandObjetos.Parameters.AddWithValue("@Nombre", nombredelobjeto)
        Dim readerObjetos As OleDbDataReader = commandObjetos.ExecuteReader(CommandBehavior.CloseConnection)

        ' If no row has this name, Read returns False and the first field read below throws.
        readerObjetos.Read()

        Main.txt_Nombre_Objeto.Text = readerObjetos("Nombre").ToString
        ' Articulo is at most 10 characters.
        Main.cbo_ARTICULO.Text = readerObjetos("Articulo").ToString

        Main.txt_Nombre_Impreso_Objeto.Text = readerObjetos("NombreImpreso").ToString
        Main.txt_Objeto_Apariencia_Inicial.Text = readerObjetos("AparienciaInicial").ToString
        Main.txt_Objeto_Descripción_Inicial.Text = readerObjetos("DescripcionInicial").ToString
        Main.txt_Objeto_Apariencia_Una_Vez_Examinado.Text = readerObjetos("DescripcionUnaVezExaminado").ToString
        ' The location comes back as the same text it was saved with.
        Main.cbo_LOCALIZACION_OBJETO.Text = readerObjetos("LocalizacionObjeto").ToString
        Main.chk_Objeto_Femenino.Checked = readerObjetos("Femenino")
        Main.lbl_RUTA_DEL_GRAFICO_OBJETOS.Text = readerObjetos("GráficoObjeto").ToString
        Main.PictureBox_GRAFICO_OBJETOS.ImageLocation = readerObjetos("RutaGráficoObjeto").ToString

        If readerObjetos("RutaGráficoObjeto").ToString = "" Then
            ' An empty path clears the object picture so the previous object's image does not
            ' stay.
            Main.PictureBox_GRAFICO_OBJETOS.Image = Nothing
        End If

        ' Synonyms are matched on the name just read from the row, which is the same text stored
        ' in SINONIMOS_OBJETOS.Objeto.
        Dim commandSinonimosObjetos As New OleDbCommand("SELECT * FROM SINONIMOS_OBJETOS WHERE SINONIMOS_OBJETOS.objeto= ?", cn)
        ' The filter uses txt_Nombre_Objeto.Text, which was just set from the row, so it equals
        ' Nombre.
        commandSinonimosObjetos.Parameters.AddWithValue("@Objeto", Main.txt_Nombre_Objeto.Text)

        ' This reader opens while readerObjetos is still on the object's row. The flags after the
        ' loop are read from that row.
        Dim readerSinonimosObjetos As OleDbDataReader = commandSinonimosObjetos.ExecuteReader(CommandBehavior.CloseConnection)

        ' The list is cleared first so synonyms of the previously shown object do not remain.
        Sinónimos.lsb_SINONIMOS_Objetos.Items.Clear()

        While readerSinonimosObjetos.Read
            ' Each synonym row adds one list entry, so an object with no rows leaves the list
            ' empty.
            Sinónimos.lsb_SINONIMOS_Objetos.Items.Add(readerSinonimosObjetos("sinonimo").ToString)
        End While

        ' These flags are read after the synonym list is filled, from the same object row.
        Main.chk_Objeto_Llevada_Al_Inicio.Checked = readerObjetos("LlevadoAlInicio")
        Main.chk_Objeto_Llave.Checked = readerObjetos("Llave")
        ' Puerta here is text, so it goes to Text rather than Checked.
        Main.cbo_PUERTA_CON_LLAVE.Text = readerObjetos("Puerta").ToString
        Main.chk_Objeto_Contenedor.Checked = readerObjetos("Contenedor")
        Main.chk_Objeto_Aperturable.Checked = readerObjetos("Aperturable")
        Main.chk_Objeto_Cerrado.Checked = readerObjetos("Cerrado")
        Main.chk_Objeto_Cerrado_Con_llave.Checked = readerObjetos("CerradoConLlave")
        ' The capacity switch and the number below are separate: the switch goes to a check box,
        ' the number to a text box.
        Main.chk_Objeto_Capacidad_De_Carga.Checked = readerObjetos("CapacidadDeCarga")
        ' A Null capacity shows as an empty box rather than 0.
        Main.txt_Objeto_Capacidad_De_Carga.Text = readerObjetos("NumeroCapacidadDeCarga").ToString
        Main.chk_Objeto_Transparente.Checked = readerObjetos("Transparente")
        Main.chk_Objeto_Luminoso.Checked = readerObjetos("Luminoso")
        Main.chk_Objeto_Interruptor_ON.Checked = readerObjetos("InterruptorON")
        Main.chk_Objeto_Interruptor_OFF.Checked = readerObjetos("InterruptorOFF")

        Main.chk_Objeto_Ubicuo.Checked = readerObjetos("Ubicuo")
        Main.chk_Objeto_En_Todas_Partes.Checked = readerObjetos("EnTodasPartes")
        Main.chk_Objeto_Comestible.Checked = readerObjetos("Comestible")
        Main.chk_Objeto_Entrable.Checked = readerObjetos("Entrable")
        Main.chk_Objeto_Llevable_Puesto.Checked = readerObjetos("LlevablePuesto")
        Main.chk_Objeto_Escenario.Checked = readerObjetos("Escenario")
        Main.chk_Objeto_Empujable.Checked = readerObjetos("Empujable")
        Main.chk_Objeto_Fijo_En_El_Sitio.Checked = readerObjetos("FijoEnUnSitio")
        Main.chk_Objeto_Portable.Checked = readerObjetos("Portable")
        Main.chk_Objeto_Cogido.Checked = readerObjetos("Cogido")
        ' The English control names do not follow the Spanish columns word for word: Coger fills
        ' Taking and Dejar fills Droping.
        Main.txt_Objeto_Instead_Taking.Text = readerObjetos("Objeto_Instead_Coger").ToString
        Main.txt_Objeto_Instead_Droping.Text = readerObjetos("Objeto_Instead_Dejar").ToString
        Main.txt_Objeto_Instead_Eating.Text = readerObjetos("Objeto_Instead_Comer").ToString
        Main.txt_Objeto_Instead_Drinking.Text = readerObjetos("Objeto_Instead_Beber").ToString
        Main.txt_Objeto_Instead_Looking_Under.Text = readerObjetos("Objeto_Instead_Mirar_Debajo").ToString
        Main.txt_Objeto_Instead_Searching.Text = readerObjetos("Objeto_Instead_Buscar").ToString
        ' Encender and Apagar fill the Switching_On and Switching_Off boxes.
        Main.txt_Objeto_Instead_Switching_On.Text = readerObjetos("Objeto_Instead_Encender").ToString
        Main.txt_Objeto_Instead_Switching_Off.Text = readerObjetos("Objeto_Instead_Apagar").ToString
        Main.txt_Objeto_Instead_Opening.Text = readerObjetos("Objeto_Instead_Abrir").ToString
        Main.txt_Objeto_Instead_Closing.Text = readerObjetos("Objeto_Instead_Cerrar").ToString
        Main.txt_Objeto_Instead_Wearing.Text = readerObjetos("Objeto_Instead_Llevar_Puesto").ToString
        Main.txt_Objeto_Instead_Taking_Off.Text = readerObjetos("Objeto_Instead_Quitarte").ToString
        ' Column and control names differ in wording: Romper fills the Attacking box, Retorcer the
        ' Squeezing box and Quitarte the Taking_Off box.
        Main.txt_Objeto_Instead_Attacking.Text = readerObjetos("Objeto_Instead_Romper").ToString
        Main.txt_Objeto_Instead_Kissing.Text = readerObjetos("Objeto_Instead_Besar").ToString
        Main.txt_Objeto_Instead_Touching.Text = readerObjetos("Objeto_Instead_Tocar").ToString
        Main.txt_Objeto_Instead_Waving.Text = readerObjetos("Objeto_Instead_Agitar").ToString
        ' Tirar_de fills the Pulling box.
        Main.txt_Objeto_Instead_Pulling.Text = readerObjetos("Objeto_Instead_Tirar_de").ToString
        Main.txt_Objeto_Instead_Pushing.Text = readerObjetos("Objeto_Instead_Empujar").ToString
        Main.txt_Objeto_Instead_Turning.Text = readerObjetos("Objeto_Instead_Girar").ToString
        Main.txt_Objeto_Instead_Squeezing.Text = readerObjetos("Objeto_Instead_Retorcer").ToString
        Main.txt_Objeto_Instead_Burning.Text = readerObjetos("Objeto_Instead_Quemar").ToString
        Main.txt_Objeto_Instead_Smelling.Text = readerObjetos("Objeto_Instead_Oler").ToString
        Main.txt_Objeto_Instead_Tasting.Text = readerObjetos("Objeto_Instead_Saborear").ToString
        Main.txt_Objeto_Instead_Buying.Text = readerObjetos("Objeto_Instead_Comprar").ToString
        Main.txt_Objeto_Instead_Listening.Text = readerObjetos("Objeto_Instead_Escuchar").ToString

        ' Closing cn also ends readerObjetos and readerSinonimosObjetos, so nothing is read from
        ' either after this point.
        cn.Close()

        cn.Open()

        Dim commandObjetos_2 As New OleDbCommand("SELECT * FROM OBJETOS", cn)
        Dim readerObjetos_2 As OleDbDataReader = commandObjetos_2.ExecuteReader(CommandBehavior.CloseConnection)

        ' Closing cn also ends readerObjetos_2.
        cn.Close()

    End Sub

    ''' <summary>
    ''' Shows the PSI selected in lst_PSIS with its type, texts and picture. It also fills its
    ''' synonyms, its topics with their answers, its pre-responses and its random responses. A PSI
    ''' must be selected, because SelectedItem is read without a check.
    ''' </summary>
    Sub CargarLaBaseDeDatosDesdeListboxPSIS()

        ' This is list position plus one, as for rooms and objects, not the Id stored in PSIS.
        Main.txt_ID_PSI.Text = Main.lst_PSIS.SelectedIndex + 1

        ' With no selection, SelectedItem is Nothing and this throws. txt_ID_PSI has already been
        ' set to 0 in that case.
        Dim nombredelpsi = Main.lst_PSIS.SelectedItem.ToString
        Main.txt_Nombre_PSI.Text = nombredelpsi

        ' The synonyms form also gets the PSI name, and it is filled before anything is read from
        ' the database.
        SinonimosPSIs.txt_SINONIMOS_PSIS.Text = nombredelpsi

        Dim cs As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & txtBase
        Dim cn As New OleDbConnection(cs)
        ' Each call opens its own connection from txtBase, so the PSI is read from the project
        ' currently open.
        cn.Open()

        '***************************************************************************************************
        Dim commandPSIS As New OleDbCommand("SELECT * FROM PSIS WHERE nombrepsi = ?", cn)
        ' The single ? takes this value by position.
        commandPSIS.Parameters.AddWithValue("@NombrePSI", nombredelpsi)
        Dim readerPSIS As OleDbDataReader = commandPSIS.ExecuteReader(CommandBehavior.CloseConnection)

        ' If the name has no row, Read returns False and the NombrePSI read below throws.
        readerPSIS.Read()

        ' The box is refilled from the row, so the child queries below filter on the stored name.
        Main.txt_Nombre_PSI.Text = readerPSIS("NombrePSI").ToString

        ' TipoPSI must be exactly "Hombre", "Mujer" or "Animal". Any other value, including an
        ' empty one, checks no button, so the choice left from the previously shown PSI stays.
        Dim tipodepsi = readerPSIS("TipoPSI").ToString

        Select Case tipodepsi
            Case ("Hombre")
                Main.rbt_Hombre.Checked = True
            Case ("Mujer")
                Main.rbt_Mujer.Checked = True
            Case ("Animal")
                Main.rbt_Animal.Checked = True
        End Select

        ' "LocalizacionPsi" finds the LocalizacionPSI column through the reader's case-insensitive
        ' lookup.
        Main.cbo_LOCALIZACION_PSI.Text = readerPSIS("LocalizacionPsi").ToString

        Main.txt_PSI_NOMBRE_IMPRESO.Text = readerPSIS("NombreImpresoPSI").ToString
        Main.txt_PSI_APARIENCIA_INICIAL.Text = readerPSIS("AparienciaInicialPSI").ToString
        Main.txt_PSI_DESCRIPCION_INICIAL.Text = readerPSIS("DescripcionInicialPSI").ToString
        ' The examined description is a memo and loads whole, with Null as an empty box.
        Main.txt_PSI_DESCRIPCION_UNA_VEZ_EXAMINADO.Text = readerPSIS("DescripcionPSIunavezexaminado").ToString
        Main.lbl_RUTA_DEL_GRAFICO_PSIs.Text = readerPSIS("GraficoPSI").ToString
        ' The same picture path feeds four picture boxes on two forms.
        Main.PictureBox_GRAFICO_PSIS.ImageLocation = readerPSIS("RutaGraficoPSI").ToString
        ' The random-responses picture shows the same image as the main PSI picture.
        Main.PictureBoxPSIS_RESPUESTAS_ALEATORIAS.ImageLocation = readerPSIS("RutaGraficoPSI").ToString
        Main.pbox_PSI_TOPICOS_Y_RESPUESTAS.ImageLocation = readerPSIS("RutaGraficoPSI").ToString

        ' AñadirTopicosYRespuestas is a separate form, and its picture box gets the path too.
        AñadirTopicosYRespuestas.pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.ImageLocation = readerPSIS("RutaGraficoPSI").ToString

        '*****************************************************************************************************
        Dim commandSinonimosPSI As New OleDbCommand("SELECT * FROM SINONIMOS_PSI WHERE SINONIMOS_PSI.psi= ?", cn)
        ' Every list below is filtered by the PSI name read from the row, matching the PSI column
        ' of each child table.
        commandSinonimosPSI.Parameters.AddWithValue("@PSI", Main.txt_Nombre_PSI.Text)

        ' This reader opens while readerPSIS stays on the PSI row, which is read again at the end
        ' of the method.
        Dim readerSinonimosPSI As OleDbDataReader = commandSinonimosPSI.ExecuteReader(CommandBehavior.CloseConnection)

        SinonimosPSIs.lsb_SINONIMOS_PSIS.Items.Clear()

        While readerSinonimosPSI.Read
            ' One list entry per synonym row, so a PSI with no synonyms leaves the list empty.
            SinonimosPSIs.lsb_SINONIMOS_PSIS.Items.Add(readerSinonimosPSI("sinonimo").ToString)
        End While
        '*****************************************************************************************************
        Dim commandTopicosPSI As New OleDbCommand("SELECT * FROM PSIS_TOPICOS_TABULADOS WHERE PSIS_TOPICOS_TABULADOS.psi= ?", cn)
        commandTopicosPSI.Parameters.AddWithValue("@PSI", Main.txt_Nombre_PSI.Text)

        Dim readerTopicosPSI As OleDbDataReader = commandTopicosPSI.ExecuteReader(CommandBehavior.CloseConnection)

        ' Topics and answers go into two lists with one Add each per row, so index i in
        ' lsb_PSIS_TOPICO belongs to index i in lsb_PSIS_RESPUESTA. Both lists must be cleared and
        ' filled together to keep that pairing.
        Main.lsb_PSIS_TOPICO.Items.Clear()
        Main.lsb_PSIS_RESPUESTA.Items.Clear()

        While readerTopicosPSI.Read
            Main.lsb_PSIS_TOPICO.Items.Add(readerTopicosPSI("topico").ToString)
            ' Example: three topic rows give three entries in each list, and the answer at index 2
            ' belongs to the topic at index 2.
            Main.lsb_PSIS_RESPUESTA.Items.Add(readerTopicosPSI("respuesta").ToString)
        End While
        '*****************************************************************************************************

        Dim commandRespuestasAleatoriasPSI As New OleDbCommand("SELECT * FROM PSIS_PRE_RESPUESTAS_ALEATORIAS WHERE PSIS_PRE_RESPUESTAS_ALEATORIAS.psi= ?", cn)
        commandRespuestasAleatoriasPSI.Parameters.AddWithValue("@PSI", Main.txt_Nombre_PSI.Text)

        Dim readerRespuestasAleatoriasPSI As OleDbDataReader = commandRespuestasAleatoriasPSI.ExecuteReader(CommandBehavior.CloseConnection)

        ' The list is cleared first so entries from the previously shown PSI do not remain.
        Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items.Clear()

        While readerRespuestasAleatoriasPSI.Read
            ' PreRespuestaAleatoria is at most 255 characters, so each entry is a short line.
            Main.lsb_PRE_RESPUESTAS_ALEATORIAS.Items.Add(readerRespuestasAleatoriasPSI("PreRespuestaAleatoria").ToString)
        End While
        '*****************************************************************************************************

        Dim commandRespuestasAleatoriasRealesPSI As New OleDbCommand("SELECT * FROM PSIS_RESPUESTAS_ALEATORIAS WHERE PSIS_RESPUESTAS_ALEATORIAS.psi= ?", cn)
        commandRespuestasAleatoriasRealesPSI.Parameters.AddWithValue("@PSI", Main.txt_Nombre_PSI.Text)

        Dim readerRespuestasAleatoriasrealesPSI As OleDbDataReader = commandRespuestasAleatoriasRealesPSI.ExecuteReader(CommandBehavior.CloseConnection)

        Main.lsb_RESPUESTAS_ALEATORIAS.Items.Clear()

        While readerRespuestasAleatoriasrealesPSI.Read
            ' RespuestaAleatoria is a memo, so entries may be long text.
            Main.lsb_RESPUESTAS_ALEATORIAS.Items.Add(readerRespuestasAleatoriasrealesPSI("RespuestaAleatoria").ToString)
        End While
        '*****************************************************************************************************

        If readerPSIS("RutaGraficoPSI").ToString = "" Then
            ' readerPSIS is still on the PSI row, so the path can be read again here, after the
            ' child lists are filled.
            Main.PictureBox_GRAFICO_PSIS.Image = Nothing
            Main.PictureBoxPSIS_RESPUESTAS_ALEATORIAS.Image = Nothing
            Main.pbox_PSI_TOPICOS_Y_RESPUESTAS.Image = Nothing
            AñadirTopicosYRespuestas.pbox_PSI_AÑADIR_TOPICOS_Y_RESPUESTAS.Image = Nothing
        End If

        '*****************************************************************************************************
        commandPSIS.Dispose()
        ' Closing cn also ends readerPSIS and the four child readers.
        cn.Close()
        '*****************************************************************************************************

    End Sub

End Module
