Namespace DataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class anketaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Devart.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Devart.Data.SQLite.SQLiteConnection
        
        Private _transaction As Global.System.Data.Common.DbTransaction
        
        Private _commandCollection() As Devart.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Devart.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Devart.Data.SQLite.SQLiteConnection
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
                        CType(Me.CommandCollection(i),Devart.Data.SQLite.SQLiteCommand).Connection = value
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
        Protected ReadOnly Property CommandCollection() As Devart.Data.SQLite.SQLiteCommand()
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
            Me._adapter = New Devart.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "anketa"
            tableMapping.ColumnMappings.Add("n", "n")
            tableMapping.ColumnMappings.Add("SNILS", "SNILS")
            tableMapping.ColumnMappings.Add("fa", "fa")
            tableMapping.ColumnMappings.Add("im", "im")
            tableMapping.ColumnMappings.Add("ot", "ot")
            tableMapping.ColumnMappings.Add("dr", "dr")
            tableMapping.ColumnMappings.Add("pol", "pol")
            tableMapping.ColumnMappings.Add("gorod", "gorod")
            tableMapping.ColumnMappings.Add("raion", "raion")
            tableMapping.ColumnMappings.Add("oblast", "oblast")
            tableMapping.ColumnMappings.Add("strana", "strana")
            tableMapping.ColumnMappings.Add("ident", "ident")
            tableMapping.ColumnMappings.Add("verif", "verif")
            tableMapping.ColumnMappings.Add("vibor", "vibor")
            tableMapping.ColumnMappings.Add("id_postav", "id_postav")
            tableMapping.ColumnMappings.Add("vedom", "vedom")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM ""main"".""anketa"" WHERE ((""n"" = :Original_n) AND ((:IsNull_SNILS = 1 AN"& _ 
                "D ""SNILS"" IS NULL) OR (""SNILS"" = :Original_SNILS)) AND ((:IsNull_fa = 1 AND ""fa"" "& _ 
                "IS NULL) OR (""fa"" = :Original_fa)) AND ((:IsNull_im = 1 AND ""im"" IS NULL) OR (""im"""& _ 
                " = :Original_im)) AND ((:IsNull_ot = 1 AND ""ot"" IS NULL) OR (""ot"" = :Original_ot"& _ 
                ")) AND ((:IsNull_dr = 1 AND ""dr"" IS NULL) OR (""dr"" = :Original_dr)) AND ((:IsNul"& _ 
                "l_pol = 1 AND ""pol"" IS NULL) OR (""pol"" = :Original_pol)) AND ((:IsNull_gorod = 1"& _ 
                " AND ""gorod"" IS NULL) OR (""gorod"" = :Original_gorod)) AND ((:IsNull_raion = 1 AN"& _ 
                "D ""raion"" IS NULL) OR (""raion"" = :Original_raion)) AND ((:IsNull_oblast = 1 AND"& _ 
                " ""oblast"" IS NULL) OR (""oblast"" = :Original_oblast)) AND ((:IsNull_strana = 1 A"& _ 
                "ND ""strana"" IS NULL) OR (""strana"" = :Original_strana)) AND ((:IsNull_ident = 1"& _ 
                " AND ""ident"" IS NULL) OR (""ident"" = :Original_ident)) AND ((:IsNull_verif = 1 AN"& _ 
                "D ""verif"" IS NULL) OR (""verif"" = :Original_verif)) AND ((:IsNull_vibor = 1 AND "& _ 
                """vibor"" IS NULL) OR (""vibor"" = :Original_vibor)) AND ((:IsNull_id_postav = 1 AN"& _ 
                "D ""id_postav"" IS NULL) OR (""id_postav"" = :Original_id_postav)) AND ((:IsNull_ve"& _ 
                "dom = 1 AND ""vedom"" IS NULL) OR (""vedom"" = :Original_vedom)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_n"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.IsNullable = true
            param.SourceColumn = "n"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_SNILS"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "SNILS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_SNILS"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.IsNullable = true
            param.SourceColumn = "SNILS"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_fa"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "fa"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_fa"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.IsNullable = true
            param.SourceColumn = "fa"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_im"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "im"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_im"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.IsNullable = true
            param.SourceColumn = "im"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ot"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "ot"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ot"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.IsNullable = true
            param.SourceColumn = "ot"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_dr"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "dr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_dr"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.datetime
            param.IsNullable = true
            param.SourceColumn = "dr"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_pol"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "pol"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_pol"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.IsNullable = true
            param.SourceColumn = "pol"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_gorod"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "gorod"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_gorod"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.IsNullable = true
            param.SourceColumn = "gorod"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_raion"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "raion"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_raion"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.IsNullable = true
            param.SourceColumn = "raion"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_oblast"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "oblast"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_oblast"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.IsNullable = true
            param.SourceColumn = "oblast"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_strana"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "strana"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_strana"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.IsNullable = true
            param.SourceColumn = "strana"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_ident"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "ident"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_ident"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.IsNullable = true
            param.SourceColumn = "ident"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_verif"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "verif"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_verif"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.IsNullable = true
            param.SourceColumn = "verif"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_vibor"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "vibor"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_vibor"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "vibor"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_id_postav"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "id_postav"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_id_postav"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.IsNullable = true
            param.SourceColumn = "id_postav"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "IsNull_vedom"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.IsNullable = true
            param.SourceColumn = "vedom"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_vedom"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.IsNullable = true
            param.SourceColumn = "vedom"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = ""
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE       anketa"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                SNILS = :SNILS, fa = :fa, im = :im, ot"& _ 
                " = :ot, dr = :dr, pol = :pol, gorod = :gorod, raion = :raion, oblast = :oblast, s"& _ 
                "trana = :strana, ident = :ident, verif = :verif, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         vibor = :vibor, v"& _ 
                "edom = :vedom"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (n = :n)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "SNILS"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 14
            param.IsNullable = true
            param.SourceColumn = "SNILS"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "fa"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "fa"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "im"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "im"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ot"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "ot"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "dr"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.datetime
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "dr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "pol"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 1
            param.IsNullable = true
            param.SourceColumn = "pol"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "gorod"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "gorod"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "raion"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "raion"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "oblast"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "oblast"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "strana"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "strana"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "ident"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ident"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "verif"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "verif"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "vibor"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "vibor"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "vedom"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "vedom"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "n"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "n"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Devart.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Devart.Data.SQLite.SQLiteCommand(13) {}
            Me._commandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        n, SNILS, fa, im, ot, dr, pol, gorod, raion, oblast, strana, iden"& _ 
                "t, verif, vibor, id_postav, vedom"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            anketa"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   "& _ 
                "     (id_postav = :id_postav)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "id_postav"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "id_postav"
            Me._commandCollection(0).Parameters.Add(param)
            Me._commandCollection(1) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM anketa"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (n = :n)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "n"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "n"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "DELETE FROM ""main"".""anketa"" where vibor=1 and id_postav=:idpostav"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "idpostav"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "id_postav"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "DELETE FROM ""main"".""anketa"" WHERE (""id_postav"" = :Original_id_postav)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_id_postav"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "id_postav"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "INSERT INTO anketa"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (SNILS, fa, im, ot, dr, pol, gorod,"& _ 
                " raion, oblast, strana, ident, verif, vibor, id_postav, vedom)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES        (:snils, :p2, :p3, :"& _ 
                "p4, :p5, :p6, :p7, :p8, :p9, :p10, :p11, :p12, :p13, :p14, :p15)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "snils"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 14
            param.IsNullable = true
            param.SourceColumn = "SNILS"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p2"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "fa"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p3"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "im"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p4"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "ot"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p5"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.datetime
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "dr"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p6"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 1
            param.IsNullable = true
            param.SourceColumn = "pol"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p7"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "gorod"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p8"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "raion"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p9"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "oblast"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p10"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 50
            param.IsNullable = true
            param.SourceColumn = "strana"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p11"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "ident"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p12"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "verif"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p13"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "vibor"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p14"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "id_postav"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "p15"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 100
            param.IsNullable = true
            param.SourceColumn = "vedom"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE       doc "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                id_anketa ="&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                "     (SELECT        n"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               FROM            anketa "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "              WHERE        doc.snils = anketa.snils) where id_anketa is null"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE       anketa"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                ident = 1, snils=:snils"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        n=:n"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "snils"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.text
            param.Size = 14
            param.IsNullable = true
            param.SourceColumn = "SNILS"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "n"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "n"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(6).Parameters.Add(param)
            Me._commandCollection(7) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "update anketa set verif = (case when verif is null then 0 else verif end),ident = "& _ 
                "(case when ident is null then 0 else ident end),gorod = (case when gorod is null "& _ 
                "then '' else gorod end),raion = (case when raion is null then '' else raion end),"& _ 
                "oblast = (case when oblast is null then '' else oblast end),strana = (case when s"& _ 
                "trana is null then '' else strana end) where verif is null or ident is null or g"& _ 
                "orod is null or raion is null or oblast is null or strana is null"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "UPDATE       anketa"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                fa = upper(trim(fa)), im = upper(trim(im)"& _ 
                "), ot = upper(trim(ot))"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "UPDATE       anketa"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                verif = 1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "     n=:n"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "n"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "n"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(9).Parameters.Add(param)
            Me._commandCollection(10) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "UPDATE       anketa"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                vibor = :vib"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  "& _ 
                "      (ident <> 1 or ident is null) AND (verif <> 1 or verif is null) AND (id_posta"& _ 
                "v = :id_postav) and (length(trim(snils))<14 or trim(snils)='' or snils is null) A"& _ 
                "ND (length(trim(gorod)) > 0 and gorod is not null) AND (length(trim(fa)) > 0 and "& _ 
                "fa is not null) AND (length(trim(im)) > 0 and im is not null) AND (pol IN ('М', 'Ж',"& _ 
                " 'м', 'ж'))"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "vib"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "vibor"
            Me._commandCollection(10).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "id_postav"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "id_postav"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(10).Parameters.Add(param)
            Me._commandCollection(11) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "UPDATE       anketa"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                vibor = :vib"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  "& _ 
                "      (ident <> 1 or ident is null) AND (verif <> 1 or verif is null) AND (id_posta"& _ 
                "v = :id_postav) AND (LENGTH(SNILS) = 14) AND (SUBSTR(SNILS, 4, 1) = '-') AND (SUB"& _ 
                "STR(SNILS, 8, 1) = '-') AND (SUBSTR(SNILS, 12, 1) = ' ')"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          AND (LENGT"& _ 
                "H(fa) > 1) AND (LENGTH(im) > 1) AND (pol IN ('М', 'Ж', 'м', 'ж'))"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "vib"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "vibor"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "id_postav"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "id_postav"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(11).Parameters.Add(param)
            Me._commandCollection(12) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "UPDATE       anketa"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                vibor = :vib"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    "& _ 
                "    (id_postav = :id_postav)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "vib"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.boolean
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "vibor"
            Me._commandCollection(12).Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "id_postav"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "id_postav"
            Me._commandCollection(12).Parameters.Add(param)
            Me._commandCollection(13) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "DELETE FROM anketa"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (id_postav = :id_postav) AND (n NOT IN"& _ 
                "                             (SELECT        MIN(n)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               FROM            anketa"& _ 
                " AS a"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               WHERE        (id_postav = :id_postav)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               GROUP B"& _ 
                "Y SNILS, fa, im, ot, dr, pol))"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "id_postav"
            param.DbType = Global.System.Data.DbType.Int64
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.integer
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "id_postav"
            Me._commandCollection(13).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet.anketaDataTable, ByVal id_postav As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (id_postav.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(id_postav.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function GetData(ByVal id_postav As Global.System.Nullable(Of Long)) As DataSet.anketaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (id_postav.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(id_postav.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet.anketaDataTable = New DataSet.anketaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet.anketaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "anketa")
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
        Public Overloads Overridable Function Delete(ByVal Original_n As Long, ByVal Original_SNILS As String, ByVal Original_fa As String, ByVal Original_im As String, ByVal Original_ot As String, ByVal Original_dr As Global.System.Nullable(Of Date), ByVal Original_pol As String, ByVal Original_gorod As String, ByVal Original_raion As String, ByVal Original_oblast As String, ByVal Original_strana As String, ByVal Original_ident As Global.System.Nullable(Of Long), ByVal Original_verif As Global.System.Nullable(Of Long), ByVal Original_vibor As Global.System.Nullable(Of Integer), ByVal Original_id_postav As Global.System.Nullable(Of Long), ByVal Original_vedom As String) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_n,Long)
            If (Original_SNILS Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_SNILS,String)
            End If
            If (Original_fa Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_fa,String)
            End If
            If (Original_im Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_im,String)
            End If
            If (Original_ot Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_ot,String)
            End If
            If (Original_dr.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_dr.Value,Date)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_pol Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(11),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(11),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_pol,String)
            End If
            If (Original_gorod Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_gorod,String)
            End If
            If (Original_raion Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(15),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(15),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_raion,String)
            End If
            If (Original_oblast Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(17),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(17),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_oblast,String)
            End If
            If (Original_strana Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(19),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(19),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_strana,String)
            End If
            If (Original_ident.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(21),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(22),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_ident.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(21),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(22),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_verif.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(23),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(24),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_verif.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(23),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(24),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_vibor.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(25),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(26),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_vibor.Value,Integer)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(25),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(26),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_id_postav.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(27),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(28),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_id_postav.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(27),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(28),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_vedom Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(29),Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(30),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(29),Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(30),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_vedom,String)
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
        Public Overloads Overridable Function Insert() As Integer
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
        Public Overloads Overridable Function Update(ByVal SNILS As String, ByVal fa As String, ByVal im As String, ByVal ot As String, ByVal dr As Global.System.Nullable(Of Date), ByVal pol As String, ByVal gorod As String, ByVal raion As String, ByVal oblast As String, ByVal strana As String, ByVal ident As Global.System.Nullable(Of Long), ByVal verif As Global.System.Nullable(Of Long), ByVal vibor As Global.System.Nullable(Of Integer), ByVal vedom As String, ByVal n As Long) As Integer
            If (SNILS Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(SNILS,String)
            End If
            If (fa Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(fa,String)
            End If
            If (im Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(im,String)
            End If
            If (ot Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(ot,String)
            End If
            If (dr.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(dr.Value,Date)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (pol Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(pol,String)
            End If
            If (gorod Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = CType(gorod,String)
            End If
            If (raion Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(raion,String)
            End If
            If (oblast Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = CType(oblast,String)
            End If
            If (strana Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = CType(strana,String)
            End If
            If (ident.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = CType(ident.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (verif.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(11),Devart.Data.SQLite.SQLiteParameter).Value = CType(verif.Value,Long)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(11),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (vibor.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = CType(vibor.Value,Integer)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (vedom Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = CType(vedom,String)
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(14),Devart.Data.SQLite.SQLiteParameter).Value = CType(n,Long)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function Delete_n(ByVal n As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(n,Long)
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function Delete_vib(ByVal idpostav As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
            If (idpostav.HasValue = true) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(idpostav.Value,Long)
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteAll(ByVal Original_id_postav As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
            If (Original_id_postav.HasValue = true) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_id_postav.Value,Long)
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertQuery(ByVal snils As String, ByVal p2 As String, ByVal p3 As String, ByVal p4 As String, ByVal p5 As Global.System.Nullable(Of Date), ByVal p6 As String, ByVal p7 As String, ByVal p8 As String, ByVal p9 As String, ByVal p10 As String, ByVal p11 As Global.System.Nullable(Of Long), ByVal p12 As Global.System.Nullable(Of Long), ByVal p13 As Global.System.Nullable(Of Integer), ByVal p14 As Global.System.Nullable(Of Long), ByVal p15 As String) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(4)
            If (snils Is Nothing) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(snils,String)
            End If
            If (p2 Is Nothing) Then
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(p2,String)
            End If
            If (p3 Is Nothing) Then
                CType(command.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(2),Devart.Data.SQLite.SQLiteParameter).Value = CType(p3,String)
            End If
            If (p4 Is Nothing) Then
                CType(command.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(3),Devart.Data.SQLite.SQLiteParameter).Value = CType(p4,String)
            End If
            If (p5.HasValue = true) Then
                CType(command.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = CType(p5.Value,Date)
            Else
                CType(command.Parameters(4),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (p6 Is Nothing) Then
                CType(command.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(5),Devart.Data.SQLite.SQLiteParameter).Value = CType(p6,String)
            End If
            If (p7 Is Nothing) Then
                CType(command.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(6),Devart.Data.SQLite.SQLiteParameter).Value = CType(p7,String)
            End If
            If (p8 Is Nothing) Then
                CType(command.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(7),Devart.Data.SQLite.SQLiteParameter).Value = CType(p8,String)
            End If
            If (p9 Is Nothing) Then
                CType(command.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(8),Devart.Data.SQLite.SQLiteParameter).Value = CType(p9,String)
            End If
            If (p10 Is Nothing) Then
                CType(command.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(9),Devart.Data.SQLite.SQLiteParameter).Value = CType(p10,String)
            End If
            If (p11.HasValue = true) Then
                CType(command.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = CType(p11.Value,Long)
            Else
                CType(command.Parameters(10),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (p12.HasValue = true) Then
                CType(command.Parameters(11),Devart.Data.SQLite.SQLiteParameter).Value = CType(p12.Value,Long)
            Else
                CType(command.Parameters(11),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (p13.HasValue = true) Then
                CType(command.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = CType(p13.Value,Integer)
            Else
                CType(command.Parameters(12),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (p14.HasValue = true) Then
                CType(command.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = CType(p14.Value,Long)
            Else
                CType(command.Parameters(13),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (p15 Is Nothing) Then
                CType(command.Parameters(14),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(14),Devart.Data.SQLite.SQLiteParameter).Value = CType(p15,String)
            End If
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateDOC() As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateIdentifikacia(ByVal snils As String, ByVal n As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(6)
            If (snils Is Nothing) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(snils,String)
            End If
            CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(n,Long)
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateIsNull() As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(7)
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateUpper() As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(8)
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateValidacia(ByVal n As Long) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(9)
            CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(n,Long)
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateVib_Ident(ByVal vib As Global.System.Nullable(Of Integer), ByVal id_postav As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(10)
            If (vib.HasValue = true) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(vib.Value,Integer)
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (id_postav.HasValue = true) Then
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(id_postav.Value,Long)
            Else
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateVib_Verif(ByVal vib As Global.System.Nullable(Of Integer), ByVal id_postav As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(11)
            If (vib.HasValue = true) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(vib.Value,Integer)
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (id_postav.HasValue = true) Then
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(id_postav.Value,Long)
            Else
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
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
        Public Overloads Overridable Function UpdateVibVseh(ByVal vib As Global.System.Nullable(Of Integer), ByVal id_postav As Global.System.Nullable(Of Long)) As Object
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(12)
            If (vib.HasValue = true) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(vib.Value,Integer)
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (id_postav.HasValue = true) Then
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = CType(id_postav.Value,Long)
            Else
                CType(command.Parameters(1),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteDouble(ByVal id_postav As Global.System.Nullable(Of Long)) As Integer
            Dim command As Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(13)
            If (id_postav.HasValue = true) Then
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = CType(id_postav.Value,Long)
            Else
                CType(command.Parameters(0),Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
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
    End Class
    
End Namespace
