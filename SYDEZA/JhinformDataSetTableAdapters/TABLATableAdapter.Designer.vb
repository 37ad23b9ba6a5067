Namespace JhinformDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class TABLATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TABLA"
            tableMapping.ColumnMappings.Add("Objeto_Id", "Objeto_Id")
            tableMapping.ColumnMappings.Add("Nombre", "Nombre")
            tableMapping.ColumnMappings.Add("NombreImpreso", "NombreImpreso")
            tableMapping.ColumnMappings.Add("AparienciaInicial", "AparienciaInicial")
            tableMapping.ColumnMappings.Add("DescripcionInicial", "DescripcionInicial")
            tableMapping.ColumnMappings.Add("DescripcionUnaVezExaminado", "DescripcionUnaVezExaminado")
            tableMapping.ColumnMappings.Add("Femenino", "Femenino")
            tableMapping.ColumnMappings.Add("LlevadoAlInicio", "LlevadoAlInicio")
            tableMapping.ColumnMappings.Add("Puerta", "Puerta")
            tableMapping.ColumnMappings.Add("Contenedor", "Contenedor")
            tableMapping.ColumnMappings.Add("Aperturable", "Aperturable")
            tableMapping.ColumnMappings.Add("Cerrado", "Cerrado")
            tableMapping.ColumnMappings.Add("CerradoConLlave", "CerradoConLlave")
            tableMapping.ColumnMappings.Add("CapacidadDeCarga", "CapacidadDeCarga")
            tableMapping.ColumnMappings.Add("NumeroCapacidadDeCarga", "NumeroCapacidadDeCarga")
            tableMapping.ColumnMappings.Add("Transparente", "Transparente")
            tableMapping.ColumnMappings.Add("Luminoso", "Luminoso")
            tableMapping.ColumnMappings.Add("InterruptorON", "InterruptorON")
            tableMapping.ColumnMappings.Add("InterruptorOFF", "InterruptorOFF")
            tableMapping.ColumnMappings.Add("Ubicuo", "Ubicuo")
            tableMapping.ColumnMappings.Add("EnTodasPartes", "EnTodasPartes")
            tableMapping.ColumnMappings.Add("Comestible", "Comestible")
            tableMapping.ColumnMappings.Add("Entrable", "Entrable")
            tableMapping.ColumnMappings.Add("LlevablePuesto", "LlevablePuesto")
            tableMapping.ColumnMappings.Add("Escenario", "Escenario")
            tableMapping.ColumnMappings.Add("Empujable", "Empujable")
            tableMapping.ColumnMappings.Add("FijoEnUnSitio", "FijoEnUnSitio")
            tableMapping.ColumnMappings.Add("Portable", "Portable")
            tableMapping.ColumnMappings.Add("Cogido", "Cogido")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `TABLA` (`Objeto_Id`, `Nombre`, `NombreImpreso`, `AparienciaInicial`"& _ 
                ", `DescripcionInicial`, `DescripcionUnaVezExaminado`, `Femenino`, `LlevadoAlInic"& _ 
                "io`, `Puerta`, `Contenedor`, `Aperturable`, `Cerrado`, `CerradoConLlave`, `Capac"& _ 
                "idadDeCarga`, `NumeroCapacidadDeCarga`, `Transparente`, `Luminoso`, `Interrupto"& _ 
                "rON`, `InterruptorOFF`, `Ubicuo`, `EnTodasPartes`, `Comestible`, `Entrable`, `Ll"& _ 
                "evablePuesto`, `Escenario`, `Empujable`, `FijoEnUnSitio`, `Portable`, `Cogido`) "& _ 
                "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?,"& _ 
                " ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Objeto_Id", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Objeto_Id", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Nombre", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Nombre", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NombreImpreso", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NombreImpreso", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AparienciaInicial", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AparienciaInicial", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DescripcionInicial", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DescripcionInicial", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DescripcionUnaVezExaminado", Global.System.Data.OleDb.OleDbType.LongVarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DescripcionUnaVezExaminado", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Femenino", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Femenino", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LlevadoAlInicio", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LlevadoAlInicio", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Puerta", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Puerta", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Contenedor", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Contenedor", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Aperturable", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Aperturable", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cerrado", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Cerrado", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CerradoConLlave", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CerradoConLlave", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CapacidadDeCarga", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CapacidadDeCarga", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NumeroCapacidadDeCarga", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NumeroCapacidadDeCarga", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Transparente", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Transparente", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Luminoso", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Luminoso", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("InterruptorON", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "InterruptorON", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("InterruptorOFF", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "InterruptorOFF", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Ubicuo", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ubicuo", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EnTodasPartes", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EnTodasPartes", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Comestible", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Comestible", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Entrable", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Entrable", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LlevablePuesto", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LlevablePuesto", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Escenario", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Escenario", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Empujable", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Empujable", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("FijoEnUnSitio", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FijoEnUnSitio", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Portable", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Portable", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Cogido", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Cogido", Global.System.Data.DataRowVersion.Current, false, CType(Nothing,Object)))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.JhinformConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Objeto_Id, Nombre, NombreImpreso, AparienciaInicial, DescripcionInicial, "& _ 
                "DescripcionUnaVezExaminado, Femenino, LlevadoAlInicio, Puerta, Contenedor, Apert"& _ 
                "urable, Cerrado, CerradoConLlave, CapacidadDeCarga, NumeroCapacidadDeCarga, Tran"& _ 
                "sparente, Luminoso, InterruptorON, InterruptorOFF, Ubicuo, EnTodasPartes, Comest"& _ 
                "ible, Entrable, LlevablePuesto, Escenario, Empujable, FijoEnUnSitio, Portable, C"& _ 
                "ogido FROM TABLA"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As JhinformDataSet.TABLADataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As JhinformDataSet.TABLADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As JhinformDataSet.TABLADataTable = New JhinformDataSet.TABLADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As JhinformDataSet.TABLADataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As JhinformDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "TABLA")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Objeto_Id As Integer, ByVal Nombre As String, ByVal NombreImpreso As String, ByVal AparienciaInicial As String, ByVal DescripcionInicial As String, ByVal DescripcionUnaVezExaminado As String, ByVal Femenino As Boolean, ByVal LlevadoAlInicio As Boolean, ByVal Puerta As String, ByVal Contenedor As Boolean, ByVal Aperturable As Boolean, ByVal Cerrado As Boolean, ByVal CerradoConLlave As Boolean, ByVal CapacidadDeCarga As Boolean, ByVal NumeroCapacidadDeCarga As Integer, ByVal Transparente As Boolean, ByVal Luminoso As Boolean, ByVal InterruptorON As Boolean, ByVal InterruptorOFF As Boolean, ByVal Ubicuo As Boolean, ByVal EnTodasPartes As Boolean, ByVal Comestible As Boolean, ByVal Entrable As Boolean, ByVal LlevablePuesto As Boolean, ByVal Escenario As Boolean, ByVal Empujable As Boolean, ByVal FijoEnUnSitio As Boolean, ByVal Portable As Boolean, ByVal Cogido As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Objeto_Id,Integer)
            If (Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Nombre,String)
            End If
            If (NombreImpreso Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreImpreso")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(NombreImpreso,String)
            End If
            If (AparienciaInicial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AparienciaInicial")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AparienciaInicial,String)
            End If
            If (DescripcionInicial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionInicial")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DescripcionInicial,String)
            End If
            If (DescripcionUnaVezExaminado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionUnaVezExaminado")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DescripcionUnaVezExaminado,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Femenino,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(LlevadoAlInicio,Boolean)
            If (Puerta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Puerta")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Puerta,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Contenedor,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Aperturable,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Cerrado,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(CerradoConLlave,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(CapacidadDeCarga,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(NumeroCapacidadDeCarga,Integer)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Transparente,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Luminoso,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(InterruptorON,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(InterruptorOFF,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Ubicuo,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(EnTodasPartes,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Comestible,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Entrable,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(LlevablePuesto,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Escenario,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Empujable,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(FijoEnUnSitio,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Portable,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Cogido,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
