Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AlarmThreshDataSet2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AlarmThreshDataSet2
    Inherits Global.System.Data.DataSet
    
    Private tablealrmDateFacs As alrmDateFacsDataTable
    
    Private tablealrmDates As alrmDatesDataTable
    
    Private tablecalcThreshFacs As calcThreshFacsDataTable
    
    Private tablefacDisambiguation As facDisambiguationDataTable
    
    Private tablerptDates As rptDatesDataTable
    
    Private tablesourceHeadings As sourceHeadingsDataTable
    
    Private tablesourceType As sourceTypeDataTable
    
    Private tablethreshFacs As threshFacsDataTable
    
    Private tableUserChoices As UserChoicesDataTable
    
    Private tablerptCount As rptCountDataTable
    
    Private tableguiDescs As guiDescsDataTable
    
    Private tablertpDateFacs As rtpDateFacsDataTable
    
    Private tablescratchAlarms As scratchAlarmsDataTable
    
    Private tablescratchThreshFreq As scratchThreshFreqDataTable
    
    Private relationfk_fac_rptDatesFaq As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("alrmDateFacs")) Is Nothing) Then
                MyBase.Tables.Add(New alrmDateFacsDataTable(ds.Tables("alrmDateFacs")))
            End If
            If (Not (ds.Tables("alrmDates")) Is Nothing) Then
                MyBase.Tables.Add(New alrmDatesDataTable(ds.Tables("alrmDates")))
            End If
            If (Not (ds.Tables("calcThreshFacs")) Is Nothing) Then
                MyBase.Tables.Add(New calcThreshFacsDataTable(ds.Tables("calcThreshFacs")))
            End If
            If (Not (ds.Tables("facDisambiguation")) Is Nothing) Then
                MyBase.Tables.Add(New facDisambiguationDataTable(ds.Tables("facDisambiguation")))
            End If
            If (Not (ds.Tables("rptDates")) Is Nothing) Then
                MyBase.Tables.Add(New rptDatesDataTable(ds.Tables("rptDates")))
            End If
            If (Not (ds.Tables("sourceHeadings")) Is Nothing) Then
                MyBase.Tables.Add(New sourceHeadingsDataTable(ds.Tables("sourceHeadings")))
            End If
            If (Not (ds.Tables("sourceType")) Is Nothing) Then
                MyBase.Tables.Add(New sourceTypeDataTable(ds.Tables("sourceType")))
            End If
            If (Not (ds.Tables("threshFacs")) Is Nothing) Then
                MyBase.Tables.Add(New threshFacsDataTable(ds.Tables("threshFacs")))
            End If
            If (Not (ds.Tables("UserChoices")) Is Nothing) Then
                MyBase.Tables.Add(New UserChoicesDataTable(ds.Tables("UserChoices")))
            End If
            If (Not (ds.Tables("rptCount")) Is Nothing) Then
                MyBase.Tables.Add(New rptCountDataTable(ds.Tables("rptCount")))
            End If
            If (Not (ds.Tables("guiDescs")) Is Nothing) Then
                MyBase.Tables.Add(New guiDescsDataTable(ds.Tables("guiDescs")))
            End If
            If (Not (ds.Tables("rtpDateFacs")) Is Nothing) Then
                MyBase.Tables.Add(New rtpDateFacsDataTable(ds.Tables("rtpDateFacs")))
            End If
            If (Not (ds.Tables("scratchAlarms")) Is Nothing) Then
                MyBase.Tables.Add(New scratchAlarmsDataTable(ds.Tables("scratchAlarms")))
            End If
            If (Not (ds.Tables("scratchThreshFreq")) Is Nothing) Then
                MyBase.Tables.Add(New scratchThreshFreqDataTable(ds.Tables("scratchThreshFreq")))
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
    Public ReadOnly Property alrmDateFacs() As alrmDateFacsDataTable
        Get
            Return Me.tablealrmDateFacs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property alrmDates() As alrmDatesDataTable
        Get
            Return Me.tablealrmDates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property calcThreshFacs() As calcThreshFacsDataTable
        Get
            Return Me.tablecalcThreshFacs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property facDisambiguation() As facDisambiguationDataTable
        Get
            Return Me.tablefacDisambiguation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptDates() As rptDatesDataTable
        Get
            Return Me.tablerptDates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sourceHeadings() As sourceHeadingsDataTable
        Get
            Return Me.tablesourceHeadings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sourceType() As sourceTypeDataTable
        Get
            Return Me.tablesourceType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property threshFacs() As threshFacsDataTable
        Get
            Return Me.tablethreshFacs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserChoices() As UserChoicesDataTable
        Get
            Return Me.tableUserChoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptCount() As rptCountDataTable
        Get
            Return Me.tablerptCount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property guiDescs() As guiDescsDataTable
        Get
            Return Me.tableguiDescs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rtpDateFacs() As rtpDateFacsDataTable
        Get
            Return Me.tablertpDateFacs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property scratchAlarms() As scratchAlarmsDataTable
        Get
            Return Me.tablescratchAlarms
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property scratchThreshFreq() As scratchThreshFreqDataTable
        Get
            Return Me.tablescratchThreshFreq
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
        Dim cln As AlarmThreshDataSet2 = CType(MyBase.Clone,AlarmThreshDataSet2)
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
            If (Not (ds.Tables("alrmDateFacs")) Is Nothing) Then
                MyBase.Tables.Add(New alrmDateFacsDataTable(ds.Tables("alrmDateFacs")))
            End If
            If (Not (ds.Tables("alrmDates")) Is Nothing) Then
                MyBase.Tables.Add(New alrmDatesDataTable(ds.Tables("alrmDates")))
            End If
            If (Not (ds.Tables("calcThreshFacs")) Is Nothing) Then
                MyBase.Tables.Add(New calcThreshFacsDataTable(ds.Tables("calcThreshFacs")))
            End If
            If (Not (ds.Tables("facDisambiguation")) Is Nothing) Then
                MyBase.Tables.Add(New facDisambiguationDataTable(ds.Tables("facDisambiguation")))
            End If
            If (Not (ds.Tables("rptDates")) Is Nothing) Then
                MyBase.Tables.Add(New rptDatesDataTable(ds.Tables("rptDates")))
            End If
            If (Not (ds.Tables("sourceHeadings")) Is Nothing) Then
                MyBase.Tables.Add(New sourceHeadingsDataTable(ds.Tables("sourceHeadings")))
            End If
            If (Not (ds.Tables("sourceType")) Is Nothing) Then
                MyBase.Tables.Add(New sourceTypeDataTable(ds.Tables("sourceType")))
            End If
            If (Not (ds.Tables("threshFacs")) Is Nothing) Then
                MyBase.Tables.Add(New threshFacsDataTable(ds.Tables("threshFacs")))
            End If
            If (Not (ds.Tables("UserChoices")) Is Nothing) Then
                MyBase.Tables.Add(New UserChoicesDataTable(ds.Tables("UserChoices")))
            End If
            If (Not (ds.Tables("rptCount")) Is Nothing) Then
                MyBase.Tables.Add(New rptCountDataTable(ds.Tables("rptCount")))
            End If
            If (Not (ds.Tables("guiDescs")) Is Nothing) Then
                MyBase.Tables.Add(New guiDescsDataTable(ds.Tables("guiDescs")))
            End If
            If (Not (ds.Tables("rtpDateFacs")) Is Nothing) Then
                MyBase.Tables.Add(New rtpDateFacsDataTable(ds.Tables("rtpDateFacs")))
            End If
            If (Not (ds.Tables("scratchAlarms")) Is Nothing) Then
                MyBase.Tables.Add(New scratchAlarmsDataTable(ds.Tables("scratchAlarms")))
            End If
            If (Not (ds.Tables("scratchThreshFreq")) Is Nothing) Then
                MyBase.Tables.Add(New scratchThreshFreqDataTable(ds.Tables("scratchThreshFreq")))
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
        Me.tablealrmDateFacs = CType(MyBase.Tables("alrmDateFacs"),alrmDateFacsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablealrmDateFacs) Is Nothing) Then
                Me.tablealrmDateFacs.InitVars
            End If
        End If
        Me.tablealrmDates = CType(MyBase.Tables("alrmDates"),alrmDatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablealrmDates) Is Nothing) Then
                Me.tablealrmDates.InitVars
            End If
        End If
        Me.tablecalcThreshFacs = CType(MyBase.Tables("calcThreshFacs"),calcThreshFacsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecalcThreshFacs) Is Nothing) Then
                Me.tablecalcThreshFacs.InitVars
            End If
        End If
        Me.tablefacDisambiguation = CType(MyBase.Tables("facDisambiguation"),facDisambiguationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefacDisambiguation) Is Nothing) Then
                Me.tablefacDisambiguation.InitVars
            End If
        End If
        Me.tablerptDates = CType(MyBase.Tables("rptDates"),rptDatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptDates) Is Nothing) Then
                Me.tablerptDates.InitVars
            End If
        End If
        Me.tablesourceHeadings = CType(MyBase.Tables("sourceHeadings"),sourceHeadingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesourceHeadings) Is Nothing) Then
                Me.tablesourceHeadings.InitVars
            End If
        End If
        Me.tablesourceType = CType(MyBase.Tables("sourceType"),sourceTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesourceType) Is Nothing) Then
                Me.tablesourceType.InitVars
            End If
        End If
        Me.tablethreshFacs = CType(MyBase.Tables("threshFacs"),threshFacsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablethreshFacs) Is Nothing) Then
                Me.tablethreshFacs.InitVars
            End If
        End If
        Me.tableUserChoices = CType(MyBase.Tables("UserChoices"),UserChoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserChoices) Is Nothing) Then
                Me.tableUserChoices.InitVars
            End If
        End If
        Me.tablerptCount = CType(MyBase.Tables("rptCount"),rptCountDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptCount) Is Nothing) Then
                Me.tablerptCount.InitVars
            End If
        End If
        Me.tableguiDescs = CType(MyBase.Tables("guiDescs"),guiDescsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableguiDescs) Is Nothing) Then
                Me.tableguiDescs.InitVars
            End If
        End If
        Me.tablertpDateFacs = CType(MyBase.Tables("rtpDateFacs"),rtpDateFacsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablertpDateFacs) Is Nothing) Then
                Me.tablertpDateFacs.InitVars
            End If
        End If
        Me.tablescratchAlarms = CType(MyBase.Tables("scratchAlarms"),scratchAlarmsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablescratchAlarms) Is Nothing) Then
                Me.tablescratchAlarms.InitVars
            End If
        End If
        Me.tablescratchThreshFreq = CType(MyBase.Tables("scratchThreshFreq"),scratchThreshFreqDataTable)
        If (initTable = true) Then
            If (Not (Me.tablescratchThreshFreq) Is Nothing) Then
                Me.tablescratchThreshFreq.InitVars
            End If
        End If
        Me.relationfk_fac_rptDatesFaq = Me.Relations("fk_fac_rptDatesFaq")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "AlarmThreshDataSet2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AlarmThreshDataSet21.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablealrmDateFacs = New alrmDateFacsDataTable()
        MyBase.Tables.Add(Me.tablealrmDateFacs)
        Me.tablealrmDates = New alrmDatesDataTable()
        MyBase.Tables.Add(Me.tablealrmDates)
        Me.tablecalcThreshFacs = New calcThreshFacsDataTable()
        MyBase.Tables.Add(Me.tablecalcThreshFacs)
        Me.tablefacDisambiguation = New facDisambiguationDataTable()
        MyBase.Tables.Add(Me.tablefacDisambiguation)
        Me.tablerptDates = New rptDatesDataTable()
        MyBase.Tables.Add(Me.tablerptDates)
        Me.tablesourceHeadings = New sourceHeadingsDataTable()
        MyBase.Tables.Add(Me.tablesourceHeadings)
        Me.tablesourceType = New sourceTypeDataTable()
        MyBase.Tables.Add(Me.tablesourceType)
        Me.tablethreshFacs = New threshFacsDataTable()
        MyBase.Tables.Add(Me.tablethreshFacs)
        Me.tableUserChoices = New UserChoicesDataTable()
        MyBase.Tables.Add(Me.tableUserChoices)
        Me.tablerptCount = New rptCountDataTable()
        MyBase.Tables.Add(Me.tablerptCount)
        Me.tableguiDescs = New guiDescsDataTable()
        MyBase.Tables.Add(Me.tableguiDescs)
        Me.tablertpDateFacs = New rtpDateFacsDataTable()
        MyBase.Tables.Add(Me.tablertpDateFacs)
        Me.tablescratchAlarms = New scratchAlarmsDataTable()
        MyBase.Tables.Add(Me.tablescratchAlarms)
        Me.tablescratchThreshFreq = New scratchThreshFreqDataTable()
        MyBase.Tables.Add(Me.tablescratchThreshFreq)
        Me.relationfk_fac_rptDatesFaq = New Global.System.Data.DataRelation("fk_fac_rptDatesFaq", New Global.System.Data.DataColumn() {Me.tablethreshFacs.facColumn}, New Global.System.Data.DataColumn() {Me.tablertpDateFacs.facColumn}, false)
        Me.Relations.Add(Me.relationfk_fac_rptDatesFaq)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializealrmDateFacs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializealrmDates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecalcThreshFacs() As Boolean
        Return false
    End Function
    
End Class
