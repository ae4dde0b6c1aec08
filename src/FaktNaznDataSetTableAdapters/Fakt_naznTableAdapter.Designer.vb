Namespace FaktNaznDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Fakt_naznTableAdapter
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
            tableMapping.DataSetTable = "Fakt_nazn"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("nomer_export", "nomer_export")
            tableMapping.ColumnMappings.Add("LMSZID", "LMSZID")
            tableMapping.ColumnMappings.Add("categoryID", "categoryID")
            tableMapping.ColumnMappings.Add("decision_date", "decision_date")
            tableMapping.ColumnMappings.Add("dateStart", "dateStart")
            tableMapping.ColumnMappings.Add("dateFinish", "dateFinish")
            tableMapping.ColumnMappings.Add("usingSign", "usingSign")
            tableMapping.ColumnMappings.Add("criteria", "criteria")
            tableMapping.ColumnMappings.Add("formCode", "formCode")
            tableMapping.ColumnMappings.Add("amount", "amount")
            tableMapping.ColumnMappings.Add("maesuryCode", "maesuryCode")
            tableMapping.ColumnMappings.Add("monetization", "monetization")
            tableMapping.ColumnMappings.Add("content", "content")
            tableMapping.ColumnMappings.Add("comment", "comment")
            tableMapping.ColumnMappings.Add("kod_post", "kod_post")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM Fakt_nazn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (id = :Original_id)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 36
            param.IsNullable = true
            param.SourceColumn = "id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO ""main"".""Fakt_nazn"" (""id"", ""nomer_export"", ""LMSZID"", ""categoryID"", " &
                """decision_date"", ""dateStart"", ""dateFinish"", ""usingSign"", ""criteria"", ""formCode"", ""amount"", ""mae"& _ 
                "suryCode"", ""monetization"", ""content"", ""comment"", ""kod_post"") VALUES (:id, :nomer_ex"& _ 
                "port, :LMSZID, :categoryID, :decision_date, :dateStart, :dateFinish, :usingSign,"& _ 
                " :criteria, :formCode, :amount, :maesuryCode, :monetization, :content, :comment,"& _ 
                " :kod_post)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "nomer_export"
            param.DbType = Global.System.Data.DbType.Int32
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Integer
            param.IsNullable = true
            param.SourceColumn = "nomer_export"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "LMSZID"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "LMSZID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "categoryID"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "categoryID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "decision_date"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "decision_date"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "dateStart"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "dateStart"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "dateFinish"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.IsNullable = true
            param.SourceColumn = "dateFinish"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "usingSign"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NumericBoolean
            param.IsNullable = true
            param.SourceColumn = "usingSign"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "criteria"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "criteria"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "formCode"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "formCode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "amount"
            param.DbType = Global.System.Data.DbType.Double
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.IsNullable = true
            param.SourceColumn = "amount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "maesuryCode"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "maesuryCode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "monetization"
            param.DbType = Global.System.Data.DbType.Int16
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NumericBoolean
            param.IsNullable = true
            param.SourceColumn = "monetization"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "content"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "content"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "comment"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "comment"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "kod_post"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.IsNullable = true
            param.SourceColumn = "kod_post"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Devart.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE       Fakt_nazn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"S"& _ 
                "ET                LMSZID = :LMSZID, categoryID = :categoryID, decision_date = :decis"& _ 
                "ion_date, dateStart = :dateStart, dateFinish = :dateFinish, "& _ 
                "usingSign = :"& _ 
                "usingSign, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         criteria = :criteria, formCode = :formCode, amount = :amount,"& _ 
                " maesuryCode = :maesuryCode, monetization = :monetization, conte"& _ 
                "nt = :content, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         comment = :comment"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (id = :Original_id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "LMSZID"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 200
            param.IsNullable = true
            param.SourceColumn = "LMSZID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "categoryID"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 200
            param.IsNullable = true
            param.SourceColumn = "categoryID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "decision_date"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "decision_date"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "dateStart"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "dateStart"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "dateFinish"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.DateTime
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "dateFinish"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "usingSign"
            param.DbType = Global.System.Data.DbType.Boolean
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NumericBoolean
            param.Size = 1
            param.IsNullable = true
            param.SourceColumn = "usingSign"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "criteria"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 500
            param.IsNullable = true
            param.SourceColumn = "criteria"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "formCode"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 2
            param.IsNullable = true
            param.SourceColumn = "formCode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "amount"
            param.DbType = Global.System.Data.DbType.Decimal
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Double
            param.Size = 8
            param.IsNullable = true
            param.SourceColumn = "amount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "maesuryCode"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 2
            param.IsNullable = true
            param.SourceColumn = "maesuryCode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "monetization"
            param.DbType = Global.System.Data.DbType.Boolean
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.NumericBoolean
            param.Size = 1
            param.IsNullable = true
            param.SourceColumn = "monetization"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "content"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 200
            param.IsNullable = true
            param.SourceColumn = "content"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "comment"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 200
            param.IsNullable = true
            param.SourceColumn = "comment"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "Original_id"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 36
            param.IsNullable = true
            param.SourceColumn = "id"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Devart.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.EGISSO_assistant.My.MySettings.Default.ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Devart.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Devart.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        id, nomer_export, LMSZID, categoryID, decision_date, dateSt"& _ 
                "art, dateFinish, usingSign, criteria, formCode, amount, maesuryCode, monetization"& _ 
                ", content, comment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         kod_post"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FRO"& _ 
                "M            Fakt_nazn"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (kod_post = :kod_post)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Devart.Data.SQLite.SQLiteParameter = New Devart.Data.SQLite.SQLiteParameter()
            param.ParameterName = "kod_post"
            param.SQLiteType = Devart.Data.SQLite.SQLiteType.Text
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "kod_post"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As FaktNaznDataSet.Fakt_naznDataTable, ByVal kod_post As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (kod_post Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(kod_post,String)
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
        Public Overloads Overridable Function GetData(ByVal kod_post As String) As FaktNaznDataSet.Fakt_naznDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (kod_post Is Nothing) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(kod_post,String)
            End If
            Dim dataTable As FaktNaznDataSet.Fakt_naznDataTable = New FaktNaznDataSet.Fakt_naznDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As FaktNaznDataSet.Fakt_naznDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As FaktNaznDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Fakt_nazn")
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
        Public Overloads Overridable Function Delete(ByVal Original_id As String) As Integer
            If (Original_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_id")
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(Original_id,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.DeleteCommand,Devart.Common.DbCommandBase).ExecuteNonQuery()
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.DeleteCommand.Connection,Devart.Common.DbConnectionBase).Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal id As String, ByVal nomer_export As Global.System.Nullable(Of Integer), ByVal LMSZID As String, ByVal categoryID As String, ByVal decision_date As Date, ByVal dateStart As Date, ByVal dateFinish As Global.System.Nullable(Of Date), ByVal usingSign As Short, ByVal criteria As String, ByVal formCode As String, ByVal amount As Double, ByVal maesuryCode As String, ByVal monetization As Global.System.Nullable(Of Short), ByVal content As String, ByVal comment As String, ByVal kod_post As String) As Integer
            If (id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("id")
            Else
                CType(Me.Adapter.InsertCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(id,String)
            End If
            If (nomer_export.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Devart.Common.DbParameterBase).Value = CType(nomer_export.Value,Integer)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (LMSZID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LMSZID")
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Devart.Common.DbParameterBase).Value = CType(LMSZID,String)
            End If
            If (categoryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("categoryID")
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Devart.Common.DbParameterBase).Value = CType(categoryID,String)
            End If
            CType(Me.Adapter.InsertCommand.Parameters(4),Devart.Common.DbParameterBase).Value = CType(decision_date,Date)
            CType(Me.Adapter.InsertCommand.Parameters(5),Devart.Common.DbParameterBase).Value = CType(dateStart,Date)
            If (dateFinish.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Devart.Common.DbParameterBase).Value = CType(dateFinish.Value,Date)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.InsertCommand.Parameters(7),Devart.Common.DbParameterBase).Value = CType(usingSign,Short)
            If (criteria Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Devart.Common.DbParameterBase).Value = CType(criteria,String)
            End If
            If (formCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("formCode")
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),Devart.Common.DbParameterBase).Value = CType(formCode,String)
            End If
            CType(Me.Adapter.InsertCommand.Parameters(10),Devart.Common.DbParameterBase).Value = CType(amount,Double)
            If (maesuryCode Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(11),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(11),Devart.Common.DbParameterBase).Value = CType(maesuryCode,String)
            End If
            If (monetization.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(12),Devart.Common.DbParameterBase).Value = CType(monetization.Value,Short)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(12),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (content Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(13),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(13),Devart.Common.DbParameterBase).Value = CType(content,String)
            End If
            If (comment Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(14),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(14),Devart.Common.DbParameterBase).Value = CType(comment,String)
            End If
            If (kod_post Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(15),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(15),Devart.Common.DbParameterBase).Value = CType(kod_post,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.InsertCommand,Devart.Common.DbCommandBase).ExecuteNonQuery()
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.InsertCommand.Connection,Devart.Common.DbConnectionBase).Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal LMSZID As String, ByVal categoryID As String, ByVal decision_date As Date, ByVal dateStart As Date, ByVal dateFinish As Global.System.Nullable(Of Date), ByVal usingSign As Boolean, ByVal criteria As String, ByVal formCode As String, ByVal amount As Decimal, ByVal maesuryCode As String, ByVal monetization As Global.System.Nullable(Of Boolean), ByVal content As String, ByVal comment As String, ByVal Original_id As String) As Integer
            If (LMSZID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LMSZID")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(LMSZID,String)
            End If
            If (categoryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("categoryID")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(1),Devart.Common.DbParameterBase).Value = CType(categoryID,String)
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(2),Devart.Common.DbParameterBase).Value = CType(decision_date,Date)
            CType(Me.Adapter.UpdateCommand.Parameters(3),Devart.Common.DbParameterBase).Value = CType(dateStart,Date)
            If (dateFinish.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(4),Devart.Common.DbParameterBase).Value = CType(dateFinish.Value,Date)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(4),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(5),Devart.Common.DbParameterBase).Value = CType(usingSign,Boolean)
            If (criteria Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(6),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(6),Devart.Common.DbParameterBase).Value = CType(criteria,String)
            End If
            If (formCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("formCode")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(7),Devart.Common.DbParameterBase).Value = CType(formCode,String)
            End If
            CType(Me.Adapter.UpdateCommand.Parameters(8),Devart.Common.DbParameterBase).Value = CType(amount,Decimal)
            If (maesuryCode Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(9),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(9),Devart.Common.DbParameterBase).Value = CType(maesuryCode,String)
            End If
            If (monetization.HasValue = true) Then
                CType(Me.Adapter.UpdateCommand.Parameters(10),Devart.Common.DbParameterBase).Value = CType(monetization.Value,Boolean)
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(10),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (content Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(11),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(11),Devart.Common.DbParameterBase).Value = CType(content,String)
            End If
            If (comment Is Nothing) Then
                CType(Me.Adapter.UpdateCommand.Parameters(12),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(12),Devart.Common.DbParameterBase).Value = CType(comment,String)
            End If
            If (Original_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_id")
            Else
                CType(Me.Adapter.UpdateCommand.Parameters(13),Devart.Common.DbParameterBase).Value = CType(Original_id,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.UpdateCommand,Devart.Common.DbCommandBase).ExecuteNonQuery()
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    CType(Me.Adapter.UpdateCommand.Connection,Devart.Common.DbConnectionBase).Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
