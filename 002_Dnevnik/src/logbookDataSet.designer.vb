'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("logbookDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class logbookDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabledjelatnici As djelatniciDataTable
    
    Private tabledjelatnicinaprojektu As djelatnicinaprojektuDataTable
    
    Private tableinvestitori As investitoriDataTable
    
    Private tablelimitiprojekta As limitiprojektaDataTable
    
    Private tableprekovremenisati As prekovremenisatiDataTable
    
    Private tableprojektiosnovna As projektiosnovnaDataTable
    
    Private tableredovnisati As redovnisatiDataTable
    
    Private tableobavijesti As obavijestiDataTable
    
    Private tablequeryobavijesti As queryobavijestiDataTable
    
    Private tablequeryprojekti As queryprojektiDataTable
    
    Private tablequeryreport As queryreportDataTable
    
    Private tableobavijestinacekanju As obavijestinacekanjuDataTable
    
    Private tablesati2 As sati2DataTable
    
    Private relationprojektiosnovna_djelatnicinaprojektu As Global.System.Data.DataRelation
    
    Private relationprojektiosnovna_redovnisati As Global.System.Data.DataRelation
    
    Private relationprojektiosnovna_obavijesti As Global.System.Data.DataRelation
    
    Private relationprojektiosnovna_obavijestinacekanju As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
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
            If (Not (ds.Tables("djelatnici")) Is Nothing) Then
                MyBase.Tables.Add(New djelatniciDataTable(ds.Tables("djelatnici")))
            End If
            If (Not (ds.Tables("djelatnicinaprojektu")) Is Nothing) Then
                MyBase.Tables.Add(New djelatnicinaprojektuDataTable(ds.Tables("djelatnicinaprojektu")))
            End If
            If (Not (ds.Tables("investitori")) Is Nothing) Then
                MyBase.Tables.Add(New investitoriDataTable(ds.Tables("investitori")))
            End If
            If (Not (ds.Tables("limitiprojekta")) Is Nothing) Then
                MyBase.Tables.Add(New limitiprojektaDataTable(ds.Tables("limitiprojekta")))
            End If
            If (Not (ds.Tables("prekovremenisati")) Is Nothing) Then
                MyBase.Tables.Add(New prekovremenisatiDataTable(ds.Tables("prekovremenisati")))
            End If
            If (Not (ds.Tables("projektiosnovna")) Is Nothing) Then
                MyBase.Tables.Add(New projektiosnovnaDataTable(ds.Tables("projektiosnovna")))
            End If
            If (Not (ds.Tables("redovnisati")) Is Nothing) Then
                MyBase.Tables.Add(New redovnisatiDataTable(ds.Tables("redovnisati")))
            End If
            If (Not (ds.Tables("obavijesti")) Is Nothing) Then
                MyBase.Tables.Add(New obavijestiDataTable(ds.Tables("obavijesti")))
            End If
            If (Not (ds.Tables("queryobavijesti")) Is Nothing) Then
                MyBase.Tables.Add(New queryobavijestiDataTable(ds.Tables("queryobavijesti")))
            End If
            If (Not (ds.Tables("queryprojekti")) Is Nothing) Then
                MyBase.Tables.Add(New queryprojektiDataTable(ds.Tables("queryprojekti")))
            End If
            If (Not (ds.Tables("queryreport")) Is Nothing) Then
                MyBase.Tables.Add(New queryreportDataTable(ds.Tables("queryreport")))
            End If
            If (Not (ds.Tables("obavijestinacekanju")) Is Nothing) Then
                MyBase.Tables.Add(New obavijestinacekanjuDataTable(ds.Tables("obavijestinacekanju")))
            End If
            If (Not (ds.Tables("sati2")) Is Nothing) Then
                MyBase.Tables.Add(New sati2DataTable(ds.Tables("sati2")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property djelatnici() As djelatniciDataTable
        Get
            Return Me.tabledjelatnici
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property djelatnicinaprojektu() As djelatnicinaprojektuDataTable
        Get
            Return Me.tabledjelatnicinaprojektu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property investitori() As investitoriDataTable
        Get
            Return Me.tableinvestitori
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property limitiprojekta() As limitiprojektaDataTable
        Get
            Return Me.tablelimitiprojekta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property prekovremenisati() As prekovremenisatiDataTable
        Get
            Return Me.tableprekovremenisati
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property projektiosnovna() As projektiosnovnaDataTable
        Get
            Return Me.tableprojektiosnovna
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property redovnisati() As redovnisatiDataTable
        Get
            Return Me.tableredovnisati
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property obavijesti() As obavijestiDataTable
        Get
            Return Me.tableobavijesti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property queryobavijesti() As queryobavijestiDataTable
        Get
            Return Me.tablequeryobavijesti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property queryprojekti() As queryprojektiDataTable
        Get
            Return Me.tablequeryprojekti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property queryreport() As queryreportDataTable
        Get
            Return Me.tablequeryreport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property obavijestinacekanju() As obavijestinacekanjuDataTable
        Get
            Return Me.tableobavijestinacekanju
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sati2() As sati2DataTable
        Get
            Return Me.tablesati2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As logbookDataSet = CType(MyBase.Clone,logbookDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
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
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("djelatnici")) Is Nothing) Then
                MyBase.Tables.Add(New djelatniciDataTable(ds.Tables("djelatnici")))
            End If
            If (Not (ds.Tables("djelatnicinaprojektu")) Is Nothing) Then
                MyBase.Tables.Add(New djelatnicinaprojektuDataTable(ds.Tables("djelatnicinaprojektu")))
            End If
            If (Not (ds.Tables("investitori")) Is Nothing) Then
                MyBase.Tables.Add(New investitoriDataTable(ds.Tables("investitori")))
            End If
            If (Not (ds.Tables("limitiprojekta")) Is Nothing) Then
                MyBase.Tables.Add(New limitiprojektaDataTable(ds.Tables("limitiprojekta")))
            End If
            If (Not (ds.Tables("prekovremenisati")) Is Nothing) Then
                MyBase.Tables.Add(New prekovremenisatiDataTable(ds.Tables("prekovremenisati")))
            End If
            If (Not (ds.Tables("projektiosnovna")) Is Nothing) Then
                MyBase.Tables.Add(New projektiosnovnaDataTable(ds.Tables("projektiosnovna")))
            End If
            If (Not (ds.Tables("redovnisati")) Is Nothing) Then
                MyBase.Tables.Add(New redovnisatiDataTable(ds.Tables("redovnisati")))
            End If
            If (Not (ds.Tables("obavijesti")) Is Nothing) Then
                MyBase.Tables.Add(New obavijestiDataTable(ds.Tables("obavijesti")))
            End If
            If (Not (ds.Tables("queryobavijesti")) Is Nothing) Then
                MyBase.Tables.Add(New queryobavijestiDataTable(ds.Tables("queryobavijesti")))
            End If
            If (Not (ds.Tables("queryprojekti")) Is Nothing) Then
                MyBase.Tables.Add(New queryprojektiDataTable(ds.Tables("queryprojekti")))
            End If
            If (Not (ds.Tables("queryreport")) Is Nothing) Then
                MyBase.Tables.Add(New queryreportDataTable(ds.Tables("queryreport")))
            End If
            If (Not (ds.Tables("obavijestinacekanju")) Is Nothing) Then
                MyBase.Tables.Add(New obavijestinacekanjuDataTable(ds.Tables("obavijestinacekanju")))
            End If
            If (Not (ds.Tables("sati2")) Is Nothing) Then
                MyBase.Tables.Add(New sati2DataTable(ds.Tables("sati2")))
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
        Me.tabledjelatnici = CType(MyBase.Tables("djelatnici"),djelatniciDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledjelatnici) Is Nothing) Then
                Me.tabledjelatnici.InitVars
            End If
        End If
        Me.tabledjelatnicinaprojektu = CType(MyBase.Tables("djelatnicinaprojektu"),djelatnicinaprojektuDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledjelatnicinaprojektu) Is Nothing) Then
                Me.tabledjelatnicinaprojektu.InitVars
            End If
        End If
        Me.tableinvestitori = CType(MyBase.Tables("investitori"),investitoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinvestitori) Is Nothing) Then
                Me.tableinvestitori.InitVars
            End If
        End If
        Me.tablelimitiprojekta = CType(MyBase.Tables("limitiprojekta"),limitiprojektaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelimitiprojekta) Is Nothing) Then
                Me.tablelimitiprojekta.InitVars
            End If
        End If
        Me.tableprekovremenisati = CType(MyBase.Tables("prekovremenisati"),prekovremenisatiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprekovremenisati) Is Nothing) Then
                Me.tableprekovremenisati.InitVars
            End If
        End If
        Me.tableprojektiosnovna = CType(MyBase.Tables("projektiosnovna"),projektiosnovnaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprojektiosnovna) Is Nothing) Then
                Me.tableprojektiosnovna.InitVars
            End If
        End If
        Me.tableredovnisati = CType(MyBase.Tables("redovnisati"),redovnisatiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableredovnisati) Is Nothing) Then
                Me.tableredovnisati.InitVars
            End If
        End If
        Me.tableobavijesti = CType(MyBase.Tables("obavijesti"),obavijestiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableobavijesti) Is Nothing) Then
                Me.tableobavijesti.InitVars
            End If
        End If
        Me.tablequeryobavijesti = CType(MyBase.Tables("queryobavijesti"),queryobavijestiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablequeryobavijesti) Is Nothing) Then
                Me.tablequeryobavijesti.InitVars
            End If
        End If
        Me.tablequeryprojekti = CType(MyBase.Tables("queryprojekti"),queryprojektiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablequeryprojekti) Is Nothing) Then
                Me.tablequeryprojekti.InitVars
            End If
        End If
        Me.tablequeryreport = CType(MyBase.Tables("queryreport"),queryreportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablequeryreport) Is Nothing) Then
                Me.tablequeryreport.InitVars
            End If
        End If
        Me.tableobavijestinacekanju = CType(MyBase.Tables("obavijestinacekanju"),obavijestinacekanjuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableobavijestinacekanju) Is Nothing) Then
                Me.tableobavijestinacekanju.InitVars
            End If
        End If
        Me.tablesati2 = CType(MyBase.Tables("sati2"),sati2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesati2) Is Nothing) Then
                Me.tablesati2.InitVars
            End If
        End If
        Me.relationprojektiosnovna_djelatnicinaprojektu = Me.Relations("projektiosnovna_djelatnicinaprojektu")
        Me.relationprojektiosnovna_redovnisati = Me.Relations("projektiosnovna_redovnisati")
        Me.relationprojektiosnovna_obavijesti = Me.Relations("projektiosnovna_obavijesti")
        Me.relationprojektiosnovna_obavijestinacekanju = Me.Relations("projektiosnovna_obavijestinacekanju")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "logbookDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/logbookDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledjelatnici = New djelatniciDataTable()
        MyBase.Tables.Add(Me.tabledjelatnici)
        Me.tabledjelatnicinaprojektu = New djelatnicinaprojektuDataTable()
        MyBase.Tables.Add(Me.tabledjelatnicinaprojektu)
        Me.tableinvestitori = New investitoriDataTable()
        MyBase.Tables.Add(Me.tableinvestitori)
        Me.tablelimitiprojekta = New limitiprojektaDataTable()
        MyBase.Tables.Add(Me.tablelimitiprojekta)
        Me.tableprekovremenisati = New prekovremenisatiDataTable()
        MyBase.Tables.Add(Me.tableprekovremenisati)
        Me.tableprojektiosnovna = New projektiosnovnaDataTable()
        MyBase.Tables.Add(Me.tableprojektiosnovna)
        Me.tableredovnisati = New redovnisatiDataTable()
        MyBase.Tables.Add(Me.tableredovnisati)
        Me.tableobavijesti = New obavijestiDataTable()
        MyBase.Tables.Add(Me.tableobavijesti)
        Me.tablequeryobavijesti = New queryobavijestiDataTable()
        MyBase.Tables.Add(Me.tablequeryobavijesti)
        Me.tablequeryprojekti = New queryprojektiDataTable()
        MyBase.Tables.Add(Me.tablequeryprojekti)
        Me.tablequeryreport = New queryreportDataTable()
        MyBase.Tables.Add(Me.tablequeryreport)
        Me.tableobavijestinacekanju = New obavijestinacekanjuDataTable()
        MyBase.Tables.Add(Me.tableobavijestinacekanju)
        Me.tablesati2 = New sati2DataTable()
        MyBase.Tables.Add(Me.tablesati2)
        Me.relationprojektiosnovna_djelatnicinaprojektu = New Global.System.Data.DataRelation("projektiosnovna_djelatnicinaprojektu", New Global.System.Data.DataColumn() {Me.tableprojektiosnovna.IDColumn}, New Global.System.Data.DataColumn() {Me.tabledjelatnicinaprojektu.idprojektaColumn}, false)
        Me.Relations.Add(Me.relationprojektiosnovna_djelatnicinaprojektu)
        Me.relationprojektiosnovna_redovnisati = New Global.System.Data.DataRelation("projektiosnovna_redovnisati", New Global.System.Data.DataColumn() {Me.tableprojektiosnovna.IDColumn}, New Global.System.Data.DataColumn() {Me.tableredovnisati.idprojektaColumn}, false)
        Me.Relations.Add(Me.relationprojektiosnovna_redovnisati)
        Me.relationprojektiosnovna_obavijesti = New Global.System.Data.DataRelation("projektiosnovna_obavijesti", New Global.System.Data.DataColumn() {Me.tableprojektiosnovna.IDColumn}, New Global.System.Data.DataColumn() {Me.tableobavijesti.idprojektaColumn}, false)
        Me.Relations.Add(Me.relationprojektiosnovna_obavijesti)
        Me.relationprojektiosnovna_obavijestinacekanju = New Global.System.Data.DataRelation("projektiosnovna_obavijestinacekanju", New Global.System.Data.DataColumn() {Me.tableprojektiosnovna.IDColumn}, New Global.System.Data.DataColumn() {Me.tableobavijestinacekanju.idprojektaColumn}, false)
        Me.Relations.Add(Me.relationprojektiosnovna_obavijestinacekanju)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedjelatnici() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedjelatnicinaprojektu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeinvestitori() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializelimitiprojekta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeprekovremenisati() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeprojektiosnovna() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeredovnisati() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeobavijesti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializequeryobavijesti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializequeryprojekti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializequeryreport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeobavijestinacekanju() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesati2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As logbookDataSet = New logbookDataSet()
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class djelatniciDataTable
        Inherits Global.System.Data.TypedTableBase(Of djelatniciRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnImeiprezime As Global.System.Data.DataColumn
        
        Private columnKategorija As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnLozinka As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "djelatnici"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImeiprezimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImeiprezime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KategorijaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKategorija
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        Public Event djelatniciRowChanging As djelatniciRowChangeEventHandler
        
        Public Event djelatniciRowChanged As djelatniciRowChangeEventHandler
        
        Public Event djelatniciRowDeleting As djelatniciRowChangeEventHandler
        
        Public Event djelatniciRowDeleted As djelatniciRowChangeEventHandler
        
    End Class
    
End Class
