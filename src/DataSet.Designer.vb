'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    Private _anketa_vigTableAdapter As DataSetTableAdapters.anketa_vigTableAdapter
    
    Private _kl_spr_urovenTableAdapter As DataSetTableAdapters.kl_spr_urovenTableAdapter
    
    Private _Anketa_periodTableAdapter As DataSetTableAdapters.Anketa_periodTableAdapter
    
    Private _KolTableAdapter As DataSetTableAdapters.KolTableAdapter
    
    Private _kl_ist_finTableAdapter As DataSetTableAdapters.kl_ist_finTableAdapter
    
    Private _kl_mszTableAdapter As DataSetTableAdapters.kl_mszTableAdapter
    
    Private _kl_ed_izmTableAdapter As DataSetTableAdapters.kl_ed_izmTableAdapter
    
    Private _kl_period_predTableAdapter As DataSetTableAdapters.kl_period_predTableAdapter
    
    Private _kl_formaTableAdapter As DataSetTableAdapters.kl_formaTableAdapter
    
    Private _kl_rubricatorTableAdapter As DataSetTableAdapters.kl_rubricatorTableAdapter
    
    Private _kl_mer_soc_zachTableAdapter As DataSetTableAdapters.kl_mer_soc_zachTableAdapter
    
    Private _import_tableTableAdapter As DataSetTableAdapters.import_tableTableAdapter
    
    Private _PostavTableAdapter As DataSetTableAdapters.PostavTableAdapter
    
    Private _users_prTableAdapter As DataSetTableAdapters.users_prTableAdapter
    
    Private _usersTableAdapter As DataSetTableAdapters.usersTableAdapter
    
    Private _anketaTableAdapter As DataSetTableAdapters.anketaTableAdapter
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet = CType(MyBase.Clone,DataSet)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.IsBinarySerialized(reader) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXml(reader)
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me._anketa_vigTableAdapter = Nothing
        Me._kl_spr_urovenTableAdapter = Nothing
        Me._Anketa_periodTableAdapter = Nothing
        Me._KolTableAdapter = Nothing
        Me._kl_ist_finTableAdapter = Nothing
        Me._kl_mszTableAdapter = Nothing
        Me._kl_ed_izmTableAdapter = Nothing
        Me._kl_period_predTableAdapter = Nothing
        Me._kl_formaTableAdapter = Nothing
        Me._kl_rubricatorTableAdapter = Nothing
        Me._kl_mer_soc_zachTableAdapter = Nothing
        Me._import_tableTableAdapter = Nothing
        Me._PostavTableAdapter = Nothing
        Me._users_prTableAdapter = Nothing
        Me._usersTableAdapter = Nothing
        Me._anketaTableAdapter = Nothing
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeanketa_vig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekl_spr_uroven() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAnketa_period() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKol() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekl_ist_fin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekl_msz() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekl_ed_izm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekl_period_pred() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekl_forma() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekl_rubricator() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekl_mer_soc_zach() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeimport_table() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePostav() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeanketa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Delegate Sub anketa_vigRowChangeEventHandler(ByVal sender As Object, ByVal e As anketa_vigRowChangeEvent)
    
    Public Delegate Sub kl_spr_urovenRowChangeEventHandler(ByVal sender As Object, ByVal e As kl_spr_urovenRowChangeEvent)
    
    Public Delegate Sub Anketa_periodRowChangeEventHandler(ByVal sender As Object, ByVal e As Anketa_periodRowChangeEvent)
    
    Public Delegate Sub KolRowChangeEventHandler(ByVal sender As Object, ByVal e As KolRowChangeEvent)
    
    Public Delegate Sub kl_ist_finRowChangeEventHandler(ByVal sender As Object, ByVal e As kl_ist_finRowChangeEvent)
    
    Public Delegate Sub kl_mszRowChangeEventHandler(ByVal sender As Object, ByVal e As kl_mszRowChangeEvent)
    
    Public Delegate Sub kl_ed_izmRowChangeEventHandler(ByVal sender As Object, ByVal e As kl_ed_izmRowChangeEvent)
    
    Public Delegate Sub kl_period_predRowChangeEventHandler(ByVal sender As Object, ByVal e As kl_period_predRowChangeEvent)
    
    Public Delegate Sub kl_formaRowChangeEventHandler(ByVal sender As Object, ByVal e As kl_formaRowChangeEvent)
    
    Public Delegate Sub kl_rubricatorRowChangeEventHandler(ByVal sender As Object, ByVal e As kl_rubricatorRowChangeEvent)
    
    Public Delegate Sub kl_mer_soc_zachRowChangeEventHandler(ByVal sender As Object, ByVal e As kl_mer_soc_zachRowChangeEvent)
    
    Public Delegate Sub import_tableRowChangeEventHandler(ByVal sender As Object, ByVal e As import_tableRowChangeEvent)
    
    Public Delegate Sub PostavRowChangeEventHandler(ByVal sender As Object, ByVal e As PostavRowChangeEvent)
    
    Public Delegate Sub users_prRowChangeEventHandler(ByVal sender As Object, ByVal e As users_prRowChangeEvent)
    
    Public Delegate Sub usersRowChangeEventHandler(ByVal sender As Object, ByVal e As usersRowChangeEvent)
    
    Public Delegate Sub anketaRowChangeEventHandler(ByVal sender As Object, ByVal e As anketaRowChangeEvent)
    
End Class
