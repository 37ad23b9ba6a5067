' Stand-in for System.Data.OleDb with the Jet 4.0 provider, which Mono does not implement.
' It keeps only the members SYDEZA calls and hands the work on to SQLite through
' Mono.Data.Sqlite: the .Jhi file named by "Data Source" is an SQLite file at that path.
' Where Jet and SQLite differ, the SQL is adapted here; the program's SQL stays as written.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Boolean] = 11
        [Integer] = 3
        VarWChar = 202
        LongVarWChar = 203
    End Enum

    Public Class OleDbConnection
        Implements IDisposable

        Public Property ConnectionString As String
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        ''' <summary>Path of the database named by "Data Source", quoted or not.</summary>
        Friend Shared Function RutaDe(cadena As String) As String
            Dim m = Regex.Match(cadena, "Data Source\s*=\s*(?:'([^']*)'|""([^""]*)""|([^;]*))", RegexOptions.IgnoreCase)
            Return (m.Groups(1).Value & m.Groups(2).Value & m.Groups(3).Value).Trim()
        End Function

        ''' <summary>
        ''' If the connection is already open, this opens a second SQLite connection and does not
        ''' close the first, whereas System.Data.OleDb throws InvalidOperationException.
        ''' </summary>
        Public Sub Open()
            Dim ruta = RutaDe(ConnectionString)
            If Not IO.File.Exists(ruta) Then Throw New OleDbException("No se encuentra el fichero '" & ruta & "'.")
            Sqlite = New SqliteConnection("Data Source=" & ruta & ";Version=3")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
            Sqlite = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbException
        Inherits Exception
        Public Sub New(mensaje As String, Optional interna As Exception = Nothing)
            MyBase.New(mensaje, interna)
        End Sub
    End Class

    Public Class OleDbTransaction
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
        Public Property SourceColumn As String
        Public Property SourceVersion As DataRowVersion = DataRowVersion.Current

        Public Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        ''' <summary>
        ''' In this stub, type, size, direction, precision, scale and sourceColumnNullMapping are
        ''' ignored. The public OleDbParameter keeps them.
        ''' </summary>
        Public Sub New(name As String, type As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte,
                       sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            ParameterName = name
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)

        ''' <summary>The name is only a label: Jet binds each ? marker by position.</summary>
        Public Function AddWithValue(name As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter(name, value)
            Add(p)
            Return p
        End Function

        Public Overloads Function Add(p As OleDbParameter) As OleDbParameter
            MyBase.Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        ''' <summary>
        ''' CommandType and Transaction are stored but never read by Preparar, so a stored procedure
        ''' or transaction is not applied as OleDb would apply it.
        ''' </summary>
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(commandText As String, Optional connection As OleDbConnection = Nothing)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ''' <summary>
        ''' Jet accepts "UPDATE T SET T.col = ...", which SQLite rejects: the table's name is
        ''' dropped from the columns of an UPDATE.
        ''' </summary>
        Friend Shared Function Adaptar(sql As String) As String
            Dim m = Regex.Match(sql, "^\s*UPDATE\s+(\w+)", RegexOptions.IgnoreCase)
            If m.Success Then sql = Regex.Replace(sql, "\b" & m.Groups(1).Value & "\s*\.\s*", "", RegexOptions.IgnoreCase)
            Return sql
        End Function

        Friend Function Preparar(Optional origen As Boolean = False) As SqliteCommand
            Dim cmd As New SqliteCommand(Adaptar(CommandText))
            If Connection IsNot Nothing Then cmd.Connection = Connection.Sqlite
            For Each p In Parameters
                Dim sp As New SqliteParameter()
                sp.Value = If(p.Value, DBNull.Value)
                If origen Then
                    sp.SourceColumn = p.SourceColumn
                    sp.SourceVersion = p.SourceVersion
                End If
                cmd.Parameters.Add(sp)
            Next
            Return cmd
        End Function

        Private Sub ComprobarConexion()
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("La conexión no está abierta.")
            End If
        End Sub

        Private Function Ejecutar(Of T)(accion As Func(Of SqliteCommand, T)) As T
            ComprobarConexion()
            Try
                Using cmd = Preparar()
                    Return accion(cmd)
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        ''' <summary>
        ''' The rows are read at once, so that several readers may stay open on one connection
        ''' while other commands write through it.
        ''' </summary>
        Public Function ExecuteReader(Optional behavior As CommandBehavior = CommandBehavior.Default) As OleDbDataReader
            Dim tabla = Ejecutar(Function(cmd)
                                     Dim t As New DataTable()
                                     Using r = cmd.ExecuteReader()
                                         For i = 0 To r.FieldCount - 1
                                             t.Columns.Add(r.GetName(i), GetType(Object))
                                         Next
                                         While r.Read()
                                             Dim valores(r.FieldCount - 1) As Object
                                             r.GetValues(valores)
                                             t.Rows.Add(valores)
                                         End While
                                     End Using
                                     Return t
                                 End Function)
            Return New OleDbDataReader(tabla, If((behavior And CommandBehavior.CloseConnection) <> 0, Connection, Nothing))
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Ejecutar(Function(cmd) cmd.ExecuteNonQuery())
        End Function

        Public Function ExecuteScalar() As Object
            Return Ejecutar(Function(cmd) cmd.ExecuteScalar())
        End Function

        ''' <summary>
        ''' Dispose does nothing here. OleDbCommand's Dispose, like this one, does not close the
        ''' connection either.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly tabla As DataTable
        Private ReadOnly conexionACerrar As OleDbConnection
        Private fila As Integer = -1

        Friend Sub New(tabla As DataTable, conexionACerrar As OleDbConnection)
            Me.tabla = tabla
            Me.conexionACerrar = conexionACerrar
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return tabla.Rows.Count > 0
            End Get
        End Property

        Public Function Read() As Boolean
            fila += 1
            Return fila < tabla.Rows.Count
        End Function

        ''' <summary>Jet finds a column without regard to case; past the last row this throws.</summary>
        Default Public ReadOnly Property Item(columna As String) As Object
            Get
                Dim c = tabla.Columns(columna)
                If c Is Nothing Then Throw New IndexOutOfRangeException(columna)
                Return tabla.Rows(fila)(c)
            End Get
        End Property

        Default Public ReadOnly Property Item(i As Integer) As Object
            Get
                Return tabla.Rows(fila)(i)
            End Get
        End Property

        Public Function GetValue(i As Integer) As Object
            Return Item(i)
        End Function

        Public Function GetString(i As Integer) As String
            Return CStr(Item(i))
        End Function

        ''' <summary>
        ''' Close only closes the connection (when CloseConnection was given); the reader itself
        ''' stays readable. An OleDbDataReader, once closed, throws InvalidOperationException on
        ''' Read.
        ''' </summary>
        Public Sub Close()
            If conexionACerrar IsNot Nothing Then conexionACerrar.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    ''' <summary>Fills and updates tables through an SQLite adapter built from its four commands.</summary>
    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand
        Public ReadOnly Property TableMappings As New Common.DataTableMappingCollection

        Public Sub New()
        End Sub

        Public Sub New(selectCommandText As String, connection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, connection)
        End Sub

        Private Function Ejecutar(accion As Func(Of SqliteDataAdapter, Integer)) As Integer
            ' The connection is always taken from SelectCommand, so Update without a SelectCommand
            ' throws NullReferenceException. OleDbDataAdapter uses each command's own connection.
            Dim conexion = SelectCommand.Connection
            Dim abierta = conexion.State = ConnectionState.Open
            If Not abierta Then conexion.Open()
            Try
                Using a As New SqliteDataAdapter()
                    a.SelectCommand = SelectCommand.Preparar()
                    If InsertCommand IsNot Nothing Then a.InsertCommand = InsertCommand.Preparar(True)
                    If UpdateCommand IsNot Nothing Then a.UpdateCommand = UpdateCommand.Preparar(True)
                    If DeleteCommand IsNot Nothing Then a.DeleteCommand = DeleteCommand.Preparar(True)
                    For Each m As Common.DataTableMapping In TableMappings
                        a.TableMappings.Add(CType(CType(m, ICloneable).Clone(), Common.DataTableMapping))
                    Next
                    Return accion(a)
                End Using
            Finally
                If Not abierta Then conexion.Close()
            End Try
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            Return Ejecutar(Function(a) a.Fill(dataTable))
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Return Ejecutar(Function(a) a.Update(dataTable))
        End Function

        Public Function Update(dataSet As DataSet, srcTable As String) As Integer
            Return Ejecutar(Function(a) a.Update(dataSet, srcTable))
        End Function

        Public Function Update(dataRows As DataRow()) As Integer
            Return Ejecutar(Function(a) a.Update(dataRows))
        End Function
    End Class

End Namespace
