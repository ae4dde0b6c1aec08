Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("FaktNaznDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class FaktNaznDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableanketa As anketaDataTable
    
    Private tabledoc As docDataTable
    
    Private tableLOC_CATEGORY As LOC_CATEGORYDataTable
    
    Private tableLOC_KL_MSZ As LOC_KL_MSZDataTable
    
    Private tablePostav As PostavDataTable
    
    Private tablekl_forma As kl_formaDataTable
    
    Private tableReasonView As ReasonViewDataTable
    
    Private tableFakt_nazn As Fakt_naznDataTable
    
    Private tablerecipient As recipientDataTable
    
    Private tableFaktView As FaktViewDataTable
    
    Private tablereason As reasonDataTable
    
    Private relationFakt_nazn_recipient As Global.System.Data.DataRelation
    
    Private relationFakt_nazn_reason As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("anketa")) Is Nothing) Then
                MyBase.Tables.Add(New anketaDataTable(ds.Tables("anketa")))
            End If
            If (Not (ds.Tables("doc")) Is Nothing) Then
                MyBase.Tables.Add(New docDataTable(ds.Tables("doc")))
            End If
            If (Not (ds.Tables("LOC_CATEGORY")) Is Nothing) Then
                MyBase.Tables.Add(New LOC_CATEGORYDataTable(ds.Tables("LOC_CATEGORY")))
            End If
            If (Not (ds.Tables("LOC_KL_MSZ")) Is Nothing) Then
                MyBase.Tables.Add(New LOC_KL_MSZDataTable(ds.Tables("LOC_KL_MSZ")))
            End If
            If (Not (ds.Tables("Postav")) Is Nothing) Then
                MyBase.Tables.Add(New PostavDataTable(ds.Tables("Postav")))
            End If
            If (Not (ds.Tables("kl_forma")) Is Nothing) Then
                MyBase.Tables.Add(New kl_formaDataTable(ds.Tables("kl_forma")))
            End If
            If (Not (ds.Tables("ReasonView")) Is Nothing) Then
                MyBase.Tables.Add(New ReasonViewDataTable(ds.Tables("ReasonView")))
            End If
            If (Not (ds.Tables("Fakt_nazn")) Is Nothing) Then
                MyBase.Tables.Add(New Fakt_naznDataTable(ds.Tables("Fakt_nazn")))
            End If
            If (Not (ds.Tables("recipient")) Is Nothing) Then
                MyBase.Tables.Add(New recipientDataTable(ds.Tables("recipient")))
            End If
            If (Not (ds.Tables("FaktView")) Is Nothing) Then
                MyBase.Tables.Add(New FaktViewDataTable(ds.Tables("FaktView")))
            End If
            If (Not (ds.Tables("reason")) Is Nothing) Then
                MyBase.Tables.Add(New reasonDataTable(ds.Tables("reason")))
            End If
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property anketa() As anketaDataTable
        Get
            Return Me.tableanketa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property doc() As docDataTable
        Get
            Return Me.tabledoc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LOC_CATEGORY() As LOC_CATEGORYDataTable
        Get
            Return Me.tableLOC_CATEGORY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LOC_KL_MSZ() As LOC_KL_MSZDataTable
        Get
            Return Me.tableLOC_KL_MSZ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Postav() As PostavDataTable
        Get
            Return Me.tablePostav
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kl_forma() As kl_formaDataTable
        Get
            Return Me.tablekl_forma
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReasonView() As ReasonViewDataTable
        Get
            Return Me.tableReasonView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fakt_nazn() As Fakt_naznDataTable
        Get
            Return Me.tableFakt_nazn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property recipient() As recipientDataTable
        Get
            Return Me.tablerecipient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FaktView() As FaktViewDataTable
        Get
            Return Me.tableFaktView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property reason() As reasonDataTable
        Get
            Return Me.tablereason
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As FaktNaznDataSet = CType(MyBase.Clone,FaktNaznDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("anketa")) Is Nothing) Then
                MyBase.Tables.Add(New anketaDataTable(ds.Tables("anketa")))
            End If
            If (Not (ds.Tables("doc")) Is Nothing) Then
                MyBase.Tables.Add(New docDataTable(ds.Tables("doc")))
            End If
            If (Not (ds.Tables("LOC_CATEGORY")) Is Nothing) Then
                MyBase.Tables.Add(New LOC_CATEGORYDataTable(ds.Tables("LOC_CATEGORY")))
            End If
            If (Not (ds.Tables("LOC_KL_MSZ")) Is Nothing) Then
                MyBase.Tables.Add(New LOC_KL_MSZDataTable(ds.Tables("LOC_KL_MSZ")))
            End If
            If (Not (ds.Tables("Postav")) Is Nothing) Then
                MyBase.Tables.Add(New PostavDataTable(ds.Tables("Postav")))
            End If
            If (Not (ds.Tables("kl_forma")) Is Nothing) Then
                MyBase.Tables.Add(New kl_formaDataTable(ds.Tables("kl_forma")))
            End If
            If (Not (ds.Tables("ReasonView")) Is Nothing) Then
                MyBase.Tables.Add(New ReasonViewDataTable(ds.Tables("ReasonView")))
            End If
            If (Not (ds.Tables("Fakt_nazn")) Is Nothing) Then
                MyBase.Tables.Add(New Fakt_naznDataTable(ds.Tables("Fakt_nazn")))
            End If
            If (Not (ds.Tables("recipient")) Is Nothing) Then
                MyBase.Tables.Add(New recipientDataTable(ds.Tables("recipient")))
            End If
            If (Not (ds.Tables("FaktView")) Is Nothing) Then
                MyBase.Tables.Add(New FaktViewDataTable(ds.Tables("FaktView")))
            End If
            If (Not (ds.Tables("reason")) Is Nothing) Then
                MyBase.Tables.Add(New reasonDataTable(ds.Tables("reason")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableanketa = CType(MyBase.Tables("anketa"),anketaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableanketa) Is Nothing) Then
                Me.tableanketa.InitVars
            End If
        End If
        Me.tabledoc = CType(MyBase.Tables("doc"),docDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledoc) Is Nothing) Then
                Me.tabledoc.InitVars
            End If
        End If
        Me.tableLOC_CATEGORY = CType(MyBase.Tables("LOC_CATEGORY"),LOC_CATEGORYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLOC_CATEGORY) Is Nothing) Then
                Me.tableLOC_CATEGORY.InitVars
            End If
        End If
        Me.tableLOC_KL_MSZ = CType(MyBase.Tables("LOC_KL_MSZ"),LOC_KL_MSZDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLOC_KL_MSZ) Is Nothing) Then
                Me.tableLOC_KL_MSZ.InitVars
            End If
        End If
        Me.tablePostav = CType(MyBase.Tables("Postav"),PostavDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePostav) Is Nothing) Then
                Me.tablePostav.InitVars
            End If
        End If
        Me.tablekl_forma = CType(MyBase.Tables("kl_forma"),kl_formaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekl_forma) Is Nothing) Then
                Me.tablekl_forma.InitVars
            End If
        End If
        Me.tableReasonView = CType(MyBase.Tables("ReasonView"),ReasonViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReasonView) Is Nothing) Then
                Me.tableReasonView.InitVars
            End If
        End If
        Me.tableFakt_nazn = CType(MyBase.Tables("Fakt_nazn"),Fakt_naznDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFakt_nazn) Is Nothing) Then
                Me.tableFakt_nazn.InitVars
            End If
        End If
        Me.tablerecipient = CType(MyBase.Tables("recipient"),recipientDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerecipient) Is Nothing) Then
                Me.tablerecipient.InitVars
            End If
        End If
        Me.tableFaktView = CType(MyBase.Tables("FaktView"),FaktViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFaktView) Is Nothing) Then
                Me.tableFaktView.InitVars
            End If
        End If
        Me.tablereason = CType(MyBase.Tables("reason"),reasonDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereason) Is Nothing) Then
                Me.tablereason.InitVars
            End If
        End If
        Me.relationFakt_nazn_recipient = Me.Relations("Fakt_nazn_recipient")
        Me.relationFakt_nazn_reason = Me.Relations("Fakt_nazn_reason")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "FaktNaznDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FaktNaznDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableanketa = New anketaDataTable()
        MyBase.Tables.Add(Me.tableanketa)
        Me.tabledoc = New docDataTable()
        MyBase.Tables.Add(Me.tabledoc)
        Me.tableLOC_CATEGORY = New LOC_CATEGORYDataTable()
        MyBase.Tables.Add(Me.tableLOC_CATEGORY)
        Me.tableLOC_KL_MSZ = New LOC_KL_MSZDataTable()
        MyBase.Tables.Add(Me.tableLOC_KL_MSZ)
        Me.tablePostav = New PostavDataTable()
        MyBase.Tables.Add(Me.tablePostav)
        Me.tablekl_forma = New kl_formaDataTable()
        MyBase.Tables.Add(Me.tablekl_forma)
        Me.tableReasonView = New ReasonViewDataTable()
        MyBase.Tables.Add(Me.tableReasonView)
        Me.tableFakt_nazn = New Fakt_naznDataTable()
        MyBase.Tables.Add(Me.tableFakt_nazn)
        Me.tablerecipient = New recipientDataTable()
        MyBase.Tables.Add(Me.tablerecipient)
        Me.tableFaktView = New FaktViewDataTable()
        MyBase.Tables.Add(Me.tableFaktView)
        Me.tablereason = New reasonDataTable()
        MyBase.Tables.Add(Me.tablereason)
        Me.relationFakt_nazn_recipient = New Global.System.Data.DataRelation("Fakt_nazn_recipient", New Global.System.Data.DataColumn() {Me.tableFakt_nazn.idColumn}, New Global.System.Data.DataColumn() {Me.tablerecipient.id_faktColumn}, false)
        Me.Relations.Add(Me.relationFakt_nazn_recipient)
        Me.relationFakt_nazn_reason = New Global.System.Data.DataRelation("Fakt_nazn_reason", New Global.System.Data.DataColumn() {Me.tableFakt_nazn.idColumn}, New Global.System.Data.DataColumn() {Me.tablereason.id_faktColumn}, false)
        Me.Relations.Add(Me.relationFakt_nazn_reason)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeanketa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedoc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLOC_CATEGORY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLOC_KL_MSZ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePostav() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializekl_forma() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReasonView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFakt_nazn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerecipient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFaktView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializereason() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As FaktNaznDataSet = New FaktNaznDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class anketaDataTable
        Inherits Global.System.Data.TypedTableBase(Of anketaRow)
        
        Private columnn As Global.System.Data.DataColumn
        
        Private columnSNILS As Global.System.Data.DataColumn
        
        Private columnfa As Global.System.Data.DataColumn
        
        Private columnim As Global.System.Data.DataColumn
        
        Private columnot As Global.System.Data.DataColumn
        
        Private columndr As Global.System.Data.DataColumn
        
        Private columnpol As Global.System.Data.DataColumn
        
        Private columngorod As Global.System.Data.DataColumn
        
        Private columnraion As Global.System.Data.DataColumn
        
        Private columnoblast As Global.System.Data.DataColumn
        
        Private columnstrana As Global.System.Data.DataColumn
        
        Private columnident As Global.System.Data.DataColumn
        
        Private columnverif As Global.System.Data.DataColumn
        
        Private columnvibor As Global.System.Data.DataColumn
        
        Private columnid_postav As Global.System.Data.DataColumn
        
        Private columnvedom As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "anketa"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event anketaRowChanging As anketaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event anketaRowChanged As anketaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event anketaRowDeleting As anketaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event anketaRowDeleted As anketaRowChangeEventHandler
        
    End Class
    
End Class
