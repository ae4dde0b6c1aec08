Namespace LocMSZ_DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class LOC_KL_MSZTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.Devart.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Global.Devart.Data.SQLite.SQLiteConnection
        
        Private _transaction As Global.System.Data.Common.DbTransaction
        
        Private _commandCollection() As Global.Devart.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.Devart.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.Devart.Data.SQLite.SQLiteConnection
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
                        CType(Me.CommandCollection(i),Global.Devart.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.Common.DbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    CType(Me.CommandCollection(i),Global.System.Data.Common.DbCommand).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    CType(Me.Adapter.DeleteCommand,Global.System.Data.Common.DbCommand).Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    CType(Me.Adapter.InsertCommand,Global.System.Data.Common.DbCommand).Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    CType(Me.Adapter.UpdateCommand,Global.System.Data.Common.DbCommand).Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.Devart.Data.SQLite.SQLiteCommand()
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
            Me._adapter = New Global.Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "LOC_KL_MSZ"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("code", "code")
            tableMapping.ColumnMappings.Add("title", "title")
            tableMapping.ColumnMappings.Add("dateEnact", "dateEnact")
            tableMapping.ColumnMappings.Add("dateexpiration", "dateexpiration")
            tableMapping.ColumnMappings.Add("periodicityCode", "periodicityCode")
            tableMapping.ColumnMappings.Add("codePartKMSZ", "codePartKMSZ")
            tableMapping.ColumnMappings.Add("codeMSZ", "codeMSZ")
            tableMapping.ColumnMappings.Add("codeProvisionForm", "codeProvisionForm")
            tableMapping.ColumnMappings.Add("codeLevelNPA", "codeLevelNPA")
            tableMapping.ColumnMappings.Add("KBK", "KBK")
            tableMapping.ColumnMappings.Add("status", "status")
            tableMapping.ColumnMappings.Add("p1", "p1")
            tableMapping.ColumnMappings.Add("p2", "p2")
            tableMapping.ColumnMappings.Add("estimation", "estimation")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM LOC_KL_MSZ"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (ID = :Origi"& _ 
                "nal_ID)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ID"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""LOC_KL_MSZ"" (""ID"", ""code"", ""title"", ""dateEnact"", ""dateex"& _ 
                "piration"", ""periodicityCode"", ""codePartKMSZ"", ""codeMSZ"", ""codeProvisionForm"", """& _ 
                "codeLevelNPA"", ""KBK"", ""status"", ""p1"", ""p2"", estimation) VALUES (:ID, :code"& _ 
                ", :title, :dateEnact, :dateexpiration, :periodicityCode, :codePartKMSZ, :codeMSZ,"& _ 
                " :codeProvisionForm, :codeLevelNPA, :KBK, :status, :p1, :p2, :estimation)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ID"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "ID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "code"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 20
            param.IsNullable = true
            param.SourceColumn = "code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "title"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 500
            param.IsNullable = true
            param.SourceColumn = "title"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "dateEnact"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "dateEnact"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "dateexpiration"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "dateexpiration"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "periodicityCode"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 2
            param.IsNullable = true
            param.SourceColumn = "periodicityCode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codePartKMSZ"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 6
            param.IsNullable = true
            param.SourceColumn = "codePartKMSZ"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codeMSZ"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "codeMSZ"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codeProvisionForm"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 2
            param.IsNullable = true
            param.SourceColumn = "codeProvisionForm"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codeLevelNPA"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 2
            param.IsNullable = true
            param.SourceColumn = "codeLevelNPA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KBK"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 20
            param.IsNullable = true
            param.SourceColumn = "KBK"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "status"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 15
            param.IsNullable = true
            param.SourceColumn = "status"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "p1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p2"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 25
            param.IsNullable = true
            param.SourceColumn = "p2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "estimation"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "estimation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE       LOC_KL_MSZ"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SE"& _ 
                "T                ID = :ID, code = :code, title = :title, dateEnact = :dateE"& _ 
                "nact, dateexpiration = :dateexpiration, periodicityCode = :periodicityCode, codeP"& _ 
                "artKMSZ = :codePartKMSZ, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "          codeMSZ = :codeMSZ, codeProvisionForm = :codeProvisionForm, cod"& _ 
                "eLevelNPA = :codeLevelNPA, KBK = :KBK, status = :status, p1 = :p1, p2 = :p2, esti"& _ 
                "mation= :estimation "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (ID = :Original_ID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ID"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "ID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "code"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 20
            param.IsNullable = true
            param.SourceColumn = "code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "title"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 500
            param.IsNullable = true
            param.SourceColumn = "title"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "dateEnact"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "dateEnact"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "dateexpiration"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "dateexpiration"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "periodicityCode"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 2
            param.IsNullable = true
            param.SourceColumn = "periodicityCode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codePartKMSZ"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 6
            param.IsNullable = true
            param.SourceColumn = "codePartKMSZ"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codeMSZ"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "codeMSZ"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codeProvisionForm"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 2
            param.IsNullable = true
            param.SourceColumn = "codeProvisionForm"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codeLevelNPA"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 2
            param.IsNullable = true
            param.SourceColumn = "codeLevelNPA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KBK"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 20
            param.IsNullable = true
            param.SourceColumn = "KBK"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "status"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 15
            param.IsNullable = true
            param.SourceColumn = "status"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int32
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "p1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p2"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 25
            param.IsNullable = true
            param.SourceColumn = "p2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "estimation"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "estimation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ID"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.Devart.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Devart.Data.SQLite.SQLiteCommand(2) {}
            Me._commandCollection(0) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, code, title, dateEnact, dateexpiration, periodicityCode, codePartKMSZ,"& _ 
                " codeMSZ, codeProvisionForm, codeLevelNPA, KBK, status, p1, p2, estimation FROM """& _ 
                "main"".LOC_KL_MSZ where p2=:kod_post"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "kod_post"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Int64
            param.Size = 25
            param.IsNullable = true
            param.SourceColumn = "p2"
            Me._commandCollection(0).Parameters.Add(param)
            Me._commandCollection(1) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM LOC_sub_Category WHERE (ID_LOC_MSZ NOT IN  (SELECT "& _ 
                "ID FROM LOC_KL_MSZ));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"DELETE FROM LOC_sub_territories WHERE (ID_LOC_MSZ NOT"& _ 
                " IN  (SELECT ID FROM LOC_KL_MSZ));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"DELETE F"& _ 
                "ROM LOC_sub_NPA WHERE (ID_LOC_MSZ NOT IN  (SELECT ID FR"& _ 
                "OM LOC_KL_MSZ));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"DELETE FROM LOC_sub_istfin WHERE (ID_LOC_MSZ NOT IN  (SE"& _ 
                "LECT ID FROM LOC_KL_MSZ));"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT COUNT(*) FROM LOC_KL_MSZ  where code like :code and id<>:id"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "code"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 20
            param.IsNullable = true
            param.SourceColumn = "code"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "ID"
            Me._commandCollection(2).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As LocMSZ_DataSet.LOC_KL_MSZDataTable, ByVal kod_post As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (kod_post. _
                        HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(kod_post.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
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
        Public Overloads Overridable Function GetData(ByVal kod_post As Global.System.Nullable(Of Long)) As LocMSZ_DataSet.LOC_KL_MSZDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (kod_post. _
                        HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(kod_post.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As LocMSZ_DataSet.LOC_KL_MSZDataTable = New LocMSZ_DataSet.LOC_KL_MSZDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As LocMSZ_DataSet.LOC_KL_MSZDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As LocMSZ_DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "LOC_KL_MSZ")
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ID As String) As Integer
            If (Original_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ID")
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_ID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ID As String, ByVal code As String, ByVal title As String, ByVal dateEnact As Date, ByVal dateexpiration As Global.System.Nullable(Of Date), ByVal periodicityCode As String, ByVal codePartKMSZ As String, ByVal codeMSZ As String, ByVal codeProvisionForm As String, ByVal codeLevelNPA As String, ByVal KBK As String, ByVal status As String, ByVal p1 As Global.System.Nullable(Of Integer), ByVal p2 As String, ByVal estimation As String) As Integer
            If (ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ID")
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(ID,String)
            End If
            If (code Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(code,String)
            End If
            If (title Is Nothing) Then
                Throw New Global.System.ArgumentNullException("title")
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(title,String)
            End If
            CType(Me.Adapter.InsertCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(dateEnact,Date)
            If (dateexpiration. _
                        HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(dateexpiration.Value,Date)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (periodicityCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("periodicityCode")
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(periodicityCode,String)
            End If
            If (codePartKMSZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codePartKMSZ")
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(codePartKMSZ,String)
            End If
            If (codeMSZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codeMSZ")
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(codeMSZ,String)
            End If
            If (codeProvisionForm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codeProvisionForm")
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(codeProvisionForm,String)
            End If
            If (codeLevelNPA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codeLevelNPA")
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(codeLevelNPA,String)
            End If
            If (KBK Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KBK")
            Else
                CType(Me.Adapter.InsertCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(KBK,String)
            End If
            If (status Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(11),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(11),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(status,String)
            End If
            If (p1. _
                        HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(p1.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (p2 Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(p2,String)
            End If
            If (estimation Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(estimation,String)
            End If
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ID As String, ByVal code As String, ByVal title As String, ByVal dateEnact As Date, ByVal dateexpiration As Global.System.Nullable(Of Date), ByVal periodicityCode As String, ByVal codePartKMSZ As String, ByVal codeMSZ As String, ByVal codeProvisionForm As String, ByVal codeLevelNPA As String, ByVal KBK As String, ByVal status As String, ByVal p1 As Global.System.Nullable(Of Integer), ByVal p2 As String, ByVal estimation As String, ByVal Original_ID As String) As Integer
            If (ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ID")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(ID,String)
            End If
            If (code Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(code,String)
            End If
            If (title Is Nothing) Then
                Throw New Global.System.ArgumentNullException("title")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(title,String)
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(dateEnact,Date)
            If (dateexpiration. _
                        HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(dateexpiration.Value,Date)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (periodicityCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("periodicityCode")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(periodicityCode,String)
            End If
            If (codePartKMSZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codePartKMSZ")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(codePartKMSZ,String)
            End If
            If (codeMSZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codeMSZ")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(codeMSZ,String)
            End If
            If (codeProvisionForm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codeProvisionForm")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(codeProvisionForm,String)
            End If
            If (codeLevelNPA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codeLevelNPA")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(codeLevelNPA,String)
            End If
            If (KBK Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KBK")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(KBK,String)
            End If
            If (status Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(11),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(status,String)
            End If
            If (p1. _
                        HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(p1.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (p2 Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(p2,String)
            End If
            If (estimation Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(estimation,String)
            End If
            If (Original_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ID")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(15),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_ID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal code As String, ByVal title As String, ByVal dateEnact As Date, ByVal dateexpiration As Global.System.Nullable(Of Date), ByVal periodicityCode As String, ByVal codePartKMSZ As String, ByVal codeMSZ As String, ByVal codeProvisionForm As String, ByVal codeLevelNPA As String, ByVal KBK As String, ByVal status As String, ByVal p1 As Global.System.Nullable(Of Integer), ByVal p2 As String, ByVal estimation As String, ByVal Original_ID As String) As Integer
            Return Me.Update(Original_ID, code, title, dateEnact, dateexpiration, periodicityCode, codePartKMSZ, codeMSZ, codeProvisionForm, codeLevelNPA, KBK, status, p1, p2, estimation, Original_ID)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery() As Integer
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQuery(ByVal code As String, ByVal id As String) As Object
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
            If (code Is Nothing) Then
                CType(command.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(code,String)
            End If
            If (id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("id")
            Else
                CType(command.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(id,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
    End Class
    
End Namespace
