Namespace FaktNaznDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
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
                        Me.CommandCollection(i).Connection = value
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
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""LOC_KL_MSZ"" WHERE ((""ID"" = :Original_ID) AND ((:IsNull_code"& _
                " = 1 AND ""code"" IS NULL) OR (""code"" = :Original_code)) AND (""title"" = :Original_t"& _
                "itle) AND (""dateEnact"" = :Original_dateEnact) AND ((:IsNull_dateexpiration = 1 A"& _
                "ND ""dateexpiration"" IS NULL) OR (""dateexpiration"" = :Original_dateexpiration)) A"& _
                "ND (""periodicityCode"" = :Original_periodicityCode) AND (""codePartKMSZ"" = :Origin"& _
                "al_codePartKMSZ) AND (""codeMSZ"" = :Original_codeMSZ) AND (""codeProvisionForm"" ="& _
                " :Original_codeProvisionForm) AND (""codeLevelNPA"" = :Original_codeLevelNPA) AND "& _
                "(""KBK"" = :Original_KBK) AND ((:IsNull_status = 1 AND ""status"" IS NULL) OR (""sta"& _
                "tus"" = :Original_status)) AND ((:IsNull_p1 = 1 AND ""p1"" IS NULL) OR (""p1"" = :Or"& _
                "iginal_p1)) AND ((:IsNull_p2 = 1 AND ""p2"" IS NULL) OR (""p2"" = :Original_p2)) AND"& _
                " ((:IsNull_estimation = 1 AND ""estimation"" IS NULL) OR (""estimation"" = :Origina"& _
                "l_estimation)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.Devart.Data.SQLite.SQLiteParameter = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ID"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_code"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "code"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_code"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "code"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_title"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "title"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_dateEnact"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "dateEnact"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_dateexpiration"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "dateexpiration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_dateexpiration"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "dateexpiration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_periodicityCode"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "periodicityCode"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_codePartKMSZ"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codePartKMSZ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_codeMSZ"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codeMSZ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_codeProvisionForm"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codeProvisionForm"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_codeLevelNPA"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codeLevelNPA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_KBK"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "KBK"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_status"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_status"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_p1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "p1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_p1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "p1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_p2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "p2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_p2"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "p2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_estimation"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "estimation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_estimation"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "estimation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""LOC_KL_MSZ"" (""ID"", ""code"", ""title"", ""dateEnact"", ""dateexp"& _
                "iration"", ""periodicityCode"", ""codePartKMSZ"", ""codeMSZ"", ""codeProvisionForm"", ""c"& _
                "odeLevelNPA"", ""KBK"", ""status"", ""p1"", ""p2"", ""estimation"") VALUES (:ID, :code, :ti"& _
                "tle, :dateEnact, :dateexpiration, :periodicityCode, :codePartKMSZ, :codeMSZ, :cod"& _
                "eProvisionForm, :codeLevelNPA, :KBK, :status, :p1, :p2, :estimation)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ID"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "ID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "code"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "title"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "title"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "dateEnact"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "dateEnact"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "dateexpiration"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "dateexpiration"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "periodicityCode"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "periodicityCode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codePartKMSZ"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codePartKMSZ"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codeMSZ"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codeMSZ"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codeProvisionForm"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codeProvisionForm"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codeLevelNPA"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codeLevelNPA"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KBK"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "KBK"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "status"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "status"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "p1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p2"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "p2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "estimation"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "estimation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE ""main"".""LOC_KL_MSZ"" SET ""ID"" = :ID, ""code"" = :code, ""title"" = :title, """& _
                "dateEnact"" = :dateEnact, ""dateexpiration"" = :dateexpiration, ""periodicityCode"" "& _
                "= :periodicityCode, ""codePartKMSZ"" = :codePartKMSZ, ""codeMSZ"" = :codeMSZ, ""codeP"& _
                "rovisionForm"" = :codeProvisionForm, ""codeLevelNPA"" = :codeLevelNPA, ""KBK"" = :KBK"& _
                ", ""status"" = :status, ""p1"" = :p1, ""p2"" = :p2, ""estimation"" = :estimation WHERE (("& _
                """ID"" = :Original_ID) AND ((:IsNull_code = 1 AND ""code"" IS NULL) OR (""code"" = :Ori"& _
                "ginal_code)) AND (""title"" = :Original_title) AND (""dateEnact"" = :Original_dateEn"& _
                "act) AND ((:IsNull_dateexpiration = 1 AND ""dateexpiration"" IS NULL) OR (""dateexp"& _
                "iration"" = :Original_dateexpiration)) AND (""periodicityCode"" = :Original_periodi"& _
                "cityCode) AND (""codePartKMSZ"" = :Original_codePartKMSZ) AND (""codeMSZ"" = :Origina"& _
                "l_codeMSZ) AND (""codeProvisionForm"" = :Original_codeProvisionForm) AND (""codeLev"& _
                "elNPA"" = :Original_codeLevelNPA) AND (""KBK"" = :Original_KBK) AND ((:IsNull_status"& _
                " = 1 AND ""status"" IS NULL) OR (""status"" = :Original_status)) AND ((:IsNull_p1 = 1"& _
                " AND ""p1"" IS NULL) OR (""p1"" = :Original_p1)) AND ((:IsNull_p2 = 1 AND ""p2"" IS NU"& _
                "LL) OR (""p2"" = :Original_p2)) AND ((:IsNull_estimation = 1 AND ""estimation"" IS NU"& _
                "LL) OR (""estimation"" = :Original_estimation)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ID"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "ID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "code"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "title"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "title"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "dateEnact"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "dateEnact"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "dateexpiration"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "dateexpiration"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "periodicityCode"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "periodicityCode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codePartKMSZ"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codePartKMSZ"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codeMSZ"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codeMSZ"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codeProvisionForm"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codeProvisionForm"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "codeLevelNPA"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codeLevelNPA"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "KBK"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "KBK"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "status"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "status"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "p1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p2"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "p2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "estimation"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "estimation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ID"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_code"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "code"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_code"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "code"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_title"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "title"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_dateEnact"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "dateEnact"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_dateexpiration"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "dateexpiration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_dateexpiration"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = CType(10, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "dateexpiration"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_periodicityCode"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "periodicityCode"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_codePartKMSZ"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codePartKMSZ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_codeMSZ"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codeMSZ"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_codeProvisionForm"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codeProvisionForm"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_codeLevelNPA"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "codeLevelNPA"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_KBK"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "KBK"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_status"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_status"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "status"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_p1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "p1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_p1"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "p1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_p2"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "p2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_p2"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "p2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_estimation"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = CType(20, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "estimation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_estimation"
            param.SQLiteType = CType(3, Global.Devart.Data.SQLite.SQLiteType)
            param.IsNullable = true
            param.SourceColumn = "estimation"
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
            Me._commandCollection = New Global.Devart.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, code, title, dateEnact, dateexpiration, periodicityCode, codePartKMSZ,"& _
                " codeMSZ, codeProvisionForm, codeLevelNPA, KBK, status, p1, p2, estimation FROM ""m"& _
                "ain"".LOC_KL_MSZ"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As FaktNaznDataSet.LOC_KL_MSZDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As FaktNaznDataSet.LOC_KL_MSZDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As FaktNaznDataSet.LOC_KL_MSZDataTable = New FaktNaznDataSet.LOC_KL_MSZDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As FaktNaznDataSet.LOC_KL_MSZDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As FaktNaznDataSet) As Integer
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_ID As String,  _
                    ByVal Original_code As String,  _
                    ByVal Original_title As String,  _
                    ByVal Original_dateEnact As Date,  _
                    ByVal Original_dateexpiration As Global.System.Nullable(Of Date),  _
                    ByVal Original_periodicityCode As String,  _
                    ByVal Original_codePartKMSZ As String,  _
                    ByVal Original_codeMSZ As String,  _
                    ByVal Original_codeProvisionForm As String,  _
                    ByVal Original_codeLevelNPA As String,  _
                    ByVal Original_KBK As String,  _
                    ByVal Original_status As String,  _
                    ByVal Original_p1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_p2 As String,  _
                    ByVal Original_estimation As String) As Integer
            If (Original_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ID")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,String)
            End If
            If (Original_code Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_code,String)
            End If
            If (Original_title Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_title")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_title,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_dateEnact,Date)
            If (Original_dateexpiration.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_dateexpiration.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_periodicityCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_periodicityCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_periodicityCode,String)
            End If
            If (Original_codePartKMSZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_codePartKMSZ")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_codePartKMSZ,String)
            End If
            If (Original_codeMSZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_codeMSZ")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_codeMSZ,String)
            End If
            If (Original_codeProvisionForm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_codeProvisionForm")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_codeProvisionForm,String)
            End If
            If (Original_codeLevelNPA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_codeLevelNPA")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_codeLevelNPA,String)
            End If
            If (Original_KBK Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KBK")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_KBK,String)
            End If
            If (Original_status Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_status,String)
            End If
            If (Original_p1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_p1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_p2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_p2,String)
            End If
            If (Original_estimation Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_estimation,String)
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
        Public Overloads Overridable Function Insert( _
                    ByVal ID As String,  _
                    ByVal code As String,  _
                    ByVal title As String,  _
                    ByVal dateEnact As Date,  _
                    ByVal dateexpiration As Global.System.Nullable(Of Date),  _
                    ByVal periodicityCode As String,  _
                    ByVal codePartKMSZ As String,  _
                    ByVal codeMSZ As String,  _
                    ByVal codeProvisionForm As String,  _
                    ByVal codeLevelNPA As String,  _
                    ByVal KBK As String,  _
                    ByVal status As String,  _
                    ByVal p1 As Global.System.Nullable(Of Integer),  _
                    ByVal p2 As String,  _
                    ByVal estimation As String) As Integer
            If (ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,String)
            End If
            If (code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(code,String)
            End If
            If (title Is Nothing) Then
                Throw New Global.System.ArgumentNullException("title")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(title,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(dateEnact,Date)
            If (dateexpiration.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(dateexpiration.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (periodicityCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("periodicityCode")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(periodicityCode,String)
            End If
            If (codePartKMSZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codePartKMSZ")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(codePartKMSZ,String)
            End If
            If (codeMSZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codeMSZ")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(codeMSZ,String)
            End If
            If (codeProvisionForm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codeProvisionForm")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(codeProvisionForm,String)
            End If
            If (codeLevelNPA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codeLevelNPA")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(codeLevelNPA,String)
            End If
            If (KBK Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KBK")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(KBK,String)
            End If
            If (status Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(status,String)
            End If
            If (p1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(p1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (p2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(p2,String)
            End If
            If (estimation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(estimation,String)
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
        Public Overloads Overridable Function Update( _
                    ByVal ID As String,  _
                    ByVal code As String,  _
                    ByVal title As String,  _
                    ByVal dateEnact As Date,  _
                    ByVal dateexpiration As Global.System.Nullable(Of Date),  _
                    ByVal periodicityCode As String,  _
                    ByVal codePartKMSZ As String,  _
                    ByVal codeMSZ As String,  _
                    ByVal codeProvisionForm As String,  _
                    ByVal codeLevelNPA As String,  _
                    ByVal KBK As String,  _
                    ByVal status As String,  _
                    ByVal p1 As Global.System.Nullable(Of Integer),  _
                    ByVal p2 As String,  _
                    ByVal estimation As String,  _
                    ByVal Original_ID As String,  _
                    ByVal Original_code As String,  _
                    ByVal Original_title As String,  _
                    ByVal Original_dateEnact As Date,  _
                    ByVal Original_dateexpiration As Global.System.Nullable(Of Date),  _
                    ByVal Original_periodicityCode As String,  _
                    ByVal Original_codePartKMSZ As String,  _
                    ByVal Original_codeMSZ As String,  _
                    ByVal Original_codeProvisionForm As String,  _
                    ByVal Original_codeLevelNPA As String,  _
                    ByVal Original_KBK As String,  _
                    ByVal Original_status As String,  _
                    ByVal Original_p1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_p2 As String,  _
                    ByVal Original_estimation As String) As Integer
            If (ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,String)
            End If
            If (code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(code,String)
            End If
            If (title Is Nothing) Then
                Throw New Global.System.ArgumentNullException("title")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(title,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(dateEnact,Date)
            If (dateexpiration.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(dateexpiration.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (periodicityCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("periodicityCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(periodicityCode,String)
            End If
            If (codePartKMSZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codePartKMSZ")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(codePartKMSZ,String)
            End If
            If (codeMSZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codeMSZ")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(codeMSZ,String)
            End If
            If (codeProvisionForm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codeProvisionForm")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(codeProvisionForm,String)
            End If
            If (codeLevelNPA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codeLevelNPA")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(codeLevelNPA,String)
            End If
            If (KBK Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KBK")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(KBK,String)
            End If
            If (status Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(status,String)
            End If
            If (p1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(p1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (p2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(p2,String)
            End If
            If (estimation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(estimation,String)
            End If
            If (Original_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ID")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_ID,String)
            End If
            If (Original_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_code,String)
            End If
            If (Original_title Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_title")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_title,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_dateEnact,Date)
            If (Original_dateexpiration.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_dateexpiration.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Original_periodicityCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_periodicityCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_periodicityCode,String)
            End If
            If (Original_codePartKMSZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_codePartKMSZ")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_codePartKMSZ,String)
            End If
            If (Original_codeMSZ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_codeMSZ")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_codeMSZ,String)
            End If
            If (Original_codeProvisionForm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_codeProvisionForm")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_codeProvisionForm,String)
            End If
            If (Original_codeLevelNPA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_codeLevelNPA")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_codeLevelNPA,String)
            End If
            If (Original_KBK Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_KBK")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_KBK,String)
            End If
            If (Original_status Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_status,String)
            End If
            If (Original_p1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_p1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Original_p2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_p2,String)
            End If
            If (Original_estimation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_estimation,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal code As String,  _
                    ByVal title As String,  _
                    ByVal dateEnact As Date,  _
                    ByVal dateexpiration As Global.System.Nullable(Of Date),  _
                    ByVal periodicityCode As String,  _
                    ByVal codePartKMSZ As String,  _
                    ByVal codeMSZ As String,  _
                    ByVal codeProvisionForm As String,  _
                    ByVal codeLevelNPA As String,  _
                    ByVal KBK As String,  _
                    ByVal status As String,  _
                    ByVal p1 As Global.System.Nullable(Of Integer),  _
                    ByVal p2 As String,  _
                    ByVal estimation As String,  _
                    ByVal Original_ID As String,  _
                    ByVal Original_code As String,  _
                    ByVal Original_title As String,  _
                    ByVal Original_dateEnact As Date,  _
                    ByVal Original_dateexpiration As Global.System.Nullable(Of Date),  _
                    ByVal Original_periodicityCode As String,  _
                    ByVal Original_codePartKMSZ As String,  _
                    ByVal Original_codeMSZ As String,  _
                    ByVal Original_codeProvisionForm As String,  _
                    ByVal Original_codeLevelNPA As String,  _
                    ByVal Original_KBK As String,  _
                    ByVal Original_status As String,  _
                    ByVal Original_p1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_p2 As String,  _
                    ByVal Original_estimation As String) As Integer
            Return Me.Update(Original_ID, code, title, dateEnact, dateexpiration, periodicityCode, codePartKMSZ, codeMSZ, codeProvisionForm, codeLevelNPA, KBK, status, p1, p2, estimation, Original_ID, Original_code, Original_title, Original_dateEnact, Original_dateexpiration, Original_periodicityCode, Original_codePartKMSZ, Original_codeMSZ, Original_codeProvisionForm, Original_codeLevelNPA, Original_KBK, Original_status, Original_p1, Original_p2, Original_estimation)
        End Function
    End Class
    
End Namespace
