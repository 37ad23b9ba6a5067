' Stand-in for the ADODB and ADOX COM libraries (Microsoft ActiveX Data Objects and its
' extensions for DDL), which cannot be had without COM. It keeps only the members SYDEZA calls
' to create a game file, and hands the work on to SQLite through Mono.Data.Sqlite.
' As with Jet, "file or table already exists" comes back as a COMException.
Imports System.Runtime.InteropServices
Imports Mono.Data.Sqlite

Namespace Global.ADODB

    Public Enum ObjectStateEnum
        adStateClosed = 0
        adStateOpen = 1
    End Enum

    Public Class Connection
        Friend Ruta As String

        Public ReadOnly Property State As Integer
            Get
                Return If(Ruta Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
            End Get
        End Property

        Public Sub Open(ConnectionString As String)
            Dim ruta = Global.System.Data.OleDb.OleDbConnection.RutaDe(ConnectionString)
            If Not IO.File.Exists(ruta) Then Throw New COMException("No se encuentra el fichero '" & ruta & "'.")
            Me.Ruta = ruta
        End Sub

        Public Sub Close()
            Ruta = Nothing
        End Sub
    End Class

End Namespace

Namespace Global.ADOX

    Public Enum DataTypeEnum
        adInteger = 3
        adBoolean = 11
        adVarWChar = 202
        adLongVarWChar = 203
    End Enum

    Public Enum ColumnAttributesEnum
        adColNullable = 2
    End Enum

    Public Class Catalog
        Public Property ActiveConnection As Object
        Public ReadOnly Property Tables As New Tables(Me)

        Public Sub Create(ConnectionString As String)
            Dim ruta = Global.System.Data.OleDb.OleDbConnection.RutaDe(ConnectionString)
            If IO.File.Exists(ruta) Then Throw New COMException("El fichero '" & ruta & "' ya existe.")
            SqliteConnection.CreateFile(ruta)
            ActiveConnection = New ADODB.Connection With {.Ruta = ruta}
        End Sub
    End Class

    Public Class Tables
        Private ReadOnly catalogo As Catalog

        Friend Sub New(catalogo As Catalog)
            Me.catalogo = catalogo
        End Sub

        ''' <summary>Writes the table into the file, its columns in the order they were appended.</summary>
        Public Sub Append(tabla As Table)
            Dim columnas As New List(Of String)
            For Each c In tabla.Columns
                columnas.Add(c.Definicion())
            Next
            Dim sql = "CREATE TABLE [" & tabla.Name & "] (" & String.Join(", ", columnas) & ")"
            Using cn As New SqliteConnection("Data Source=" & CType(catalogo.ActiveConnection, ADODB.Connection).Ruta & ";Version=3")
                cn.Open()
                Using cmd As New SqliteCommand(sql, cn)
                    Try
                        cmd.ExecuteNonQuery()
                    Catch ex As SqliteException
                        Throw New COMException(ex.Message)
                    End Try
                End Using
            End Using
        End Sub
    End Class

    Public Class Table
        Public Property Name As String
        Public ReadOnly Property Columns As New Columns
    End Class

    Public Class Columns
        Inherits Collections.ObjectModel.KeyedCollection(Of String, Column)

        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub

        Protected Overrides Function GetKeyForItem(c As Column) As String
            Return c.Name
        End Function

        Public Overloads Sub Append(Name As String, Type As DataTypeEnum, Optional DefinedSize As Integer = 0)
            Add(New Column With {.Name = Name, .Type = Type})
        End Sub
    End Class

    Public Class Column
        Public Property Name As String
        Public Property Type As DataTypeEnum
        Public Property Attributes As ColumnAttributesEnum
        Public Property ParentCatalog As Catalog
        Public ReadOnly Property Properties As New Dictionary(Of String, [Property])(StringComparer.OrdinalIgnoreCase) From {{"AutoIncrement", New [Property]}}

        ''' <summary>
        ''' Jet compares text without regard to case, its Yes/No columns are never Null (False
        ''' by default), and a column without adColNullable is required.
        ''' </summary>
        Friend Function Definicion() As String
            If CBool(Properties("AutoIncrement").Value) Then Return "[" & Name & "] INTEGER PRIMARY KEY AUTOINCREMENT"
            Dim d = "[" & Name & "] "
            Select Case Type
                Case DataTypeEnum.adBoolean : Return d & "BOOLEAN NOT NULL DEFAULT 0"
                Case DataTypeEnum.adInteger : d &= "INTEGER"
                Case Else : d &= "TEXT COLLATE NOCASE"
            End Select
            If (Attributes And ColumnAttributesEnum.adColNullable) = 0 Then d &= " NOT NULL"
            Return d
        End Function
    End Class

    Public Class [Property]
        Public Property Value As Object = False
    End Class

End Namespace
