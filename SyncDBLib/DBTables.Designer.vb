Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DBTables"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DBTables
    Inherits Global.System.Data.DataSet
    
    Private tableAgentLogons As AgentLogonsDataTable
    
    Private tableSPI_Control As SPI_ControlDataTable
    
    Private tableAlertData As AlertDataDataTable
    
    Private tableArchiveRules As ArchiveRulesDataTable
    
    Private tableDesktopFolders As DesktopFoldersDataTable
    
    Private tableFileActions As FileActionsDataTable
    
    Private tableJobDefinitions As JobDefinitionsDataTable
    
    Private tableJobLog As JobLogDataTable
    
    Private tableLicenses As LicensesDataTable
    
    Private tableMonitorIntervals As MonitorIntervalsDataTable
    
    Private tableNodes As NodesDataTable
    
    Private tablePriorityDefinitions As PriorityDefinitionsDataTable
    
    Private tableRelationAgents As RelationAgentsDataTable
    
    Private tableRelationRoots As RelationRootsDataTable
    
    Private tableRelationRulePaths As RelationRulePathsDataTable
    
    Private tableRootPaths As RootPathsDataTable
    
    Private tableSchedules As SchedulesDataTable
    
    Private tableSecurity As SecurityDataTable
    
    Private tableSmtpProfiles As SmtpProfilesDataTable
    
    Private tableFileHistory As FileHistoryDataTable
    
    Private tableRelationRules As RelationRulesDataTable
    
    Private tableOEMInfo As OEMInfoDataTable
    
    Private tableFtpProfiles As FtpProfilesDataTable
    
    Private tableQueue As QueueDataTable
    
    Private tableJobStatistics As JobStatisticsDataTable
    
    Private tableServers As ServersDataTable
    
    Private relationNodesFileActions As Global.System.Data.DataRelation
    
    Private relationRelationRootsNodes As Global.System.Data.DataRelation
    
    Private relationRelationRootsRelationAgents As Global.System.Data.DataRelation
    
    Private relationDesktopFoldersRelationRoots As Global.System.Data.DataRelation
    
    Private relationFK_RelationRules_RelationRulePaths As Global.System.Data.DataRelation
    
    Private relationRootPathsRelationRulePaths As Global.System.Data.DataRelation
    
    Private relationDesktopFoldersSchedules As Global.System.Data.DataRelation
    
    Private relationFileActionsFileHistory As Global.System.Data.DataRelation
    
    Private relationRootPathsFileHistory As Global.System.Data.DataRelation
    
    Private relationRelationRootsJobDefinitions As Global.System.Data.DataRelation
    
    Private relationRelationRootsRootPaths As Global.System.Data.DataRelation
    
    Private relationSchedulesJobDefinitions As Global.System.Data.DataRelation
    
    Private relationSchedulesMonitorIntervals As Global.System.Data.DataRelation
    
    Private relationNodes_FileHistory As Global.System.Data.DataRelation
    
    Private relationRelationRoots_RelationRules As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("AgentLogons")) Is Nothing) Then
                MyBase.Tables.Add(New AgentLogonsDataTable(ds.Tables("AgentLogons")))
            End If
            If (Not (ds.Tables("SPI_Control")) Is Nothing) Then
                MyBase.Tables.Add(New SPI_ControlDataTable(ds.Tables("SPI_Control")))
            End If
            If (Not (ds.Tables("AlertData")) Is Nothing) Then
                MyBase.Tables.Add(New AlertDataDataTable(ds.Tables("AlertData")))
            End If
            If (Not (ds.Tables("ArchiveRules")) Is Nothing) Then
                MyBase.Tables.Add(New ArchiveRulesDataTable(ds.Tables("ArchiveRules")))
            End If
            If (Not (ds.Tables("DesktopFolders")) Is Nothing) Then
                MyBase.Tables.Add(New DesktopFoldersDataTable(ds.Tables("DesktopFolders")))
            End If
            If (Not (ds.Tables("FileActions")) Is Nothing) Then
                MyBase.Tables.Add(New FileActionsDataTable(ds.Tables("FileActions")))
            End If
            If (Not (ds.Tables("JobDefinitions")) Is Nothing) Then
                MyBase.Tables.Add(New JobDefinitionsDataTable(ds.Tables("JobDefinitions")))
            End If
            If (Not (ds.Tables("JobLog")) Is Nothing) Then
                MyBase.Tables.Add(New JobLogDataTable(ds.Tables("JobLog")))
            End If
            If (Not (ds.Tables("Licenses")) Is Nothing) Then
                MyBase.Tables.Add(New LicensesDataTable(ds.Tables("Licenses")))
            End If
            If (Not (ds.Tables("MonitorIntervals")) Is Nothing) Then
                MyBase.Tables.Add(New MonitorIntervalsDataTable(ds.Tables("MonitorIntervals")))
            End If
            If (Not (ds.Tables("Nodes")) Is Nothing) Then
                MyBase.Tables.Add(New NodesDataTable(ds.Tables("Nodes")))
            End If
            If (Not (ds.Tables("PriorityDefinitions")) Is Nothing) Then
                MyBase.Tables.Add(New PriorityDefinitionsDataTable(ds.Tables("PriorityDefinitions")))
            End If
            If (Not (ds.Tables("RelationAgents")) Is Nothing) Then
                MyBase.Tables.Add(New RelationAgentsDataTable(ds.Tables("RelationAgents")))
            End If
            If (Not (ds.Tables("RelationRoots")) Is Nothing) Then
                MyBase.Tables.Add(New RelationRootsDataTable(ds.Tables("RelationRoots")))
            End If
            If (Not (ds.Tables("RelationRulePaths")) Is Nothing) Then
                MyBase.Tables.Add(New RelationRulePathsDataTable(ds.Tables("RelationRulePaths")))
            End If
            If (Not (ds.Tables("RootPaths")) Is Nothing) Then
                MyBase.Tables.Add(New RootPathsDataTable(ds.Tables("RootPaths")))
            End If
            If (Not (ds.Tables("Schedules")) Is Nothing) Then
                MyBase.Tables.Add(New SchedulesDataTable(ds.Tables("Schedules")))
            End If
            If (Not (ds.Tables("Security")) Is Nothing) Then
                MyBase.Tables.Add(New SecurityDataTable(ds.Tables("Security")))
            End If
            If (Not (ds.Tables("SmtpProfiles")) Is Nothing) Then
                MyBase.Tables.Add(New SmtpProfilesDataTable(ds.Tables("SmtpProfiles")))
            End If
            If (Not (ds.Tables("FileHistory")) Is Nothing) Then
                MyBase.Tables.Add(New FileHistoryDataTable(ds.Tables("FileHistory")))
            End If
            If (Not (ds.Tables("RelationRules")) Is Nothing) Then
                MyBase.Tables.Add(New RelationRulesDataTable(ds.Tables("RelationRules")))
            End If
            If (Not (ds.Tables("OEMInfo")) Is Nothing) Then
                MyBase.Tables.Add(New OEMInfoDataTable(ds.Tables("OEMInfo")))
            End If
            If (Not (ds.Tables("FtpProfiles")) Is Nothing) Then
                MyBase.Tables.Add(New FtpProfilesDataTable(ds.Tables("FtpProfiles")))
            End If
            If (Not (ds.Tables("Queue")) Is Nothing) Then
                MyBase.Tables.Add(New QueueDataTable(ds.Tables("Queue")))
            End If
            If (Not (ds.Tables("JobStatistics")) Is Nothing) Then
                MyBase.Tables.Add(New JobStatisticsDataTable(ds.Tables("JobStatistics")))
            End If
            If (Not (ds.Tables("Servers")) Is Nothing) Then
                MyBase.Tables.Add(New ServersDataTable(ds.Tables("Servers")))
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
    Public ReadOnly Property AgentLogons() As AgentLogonsDataTable
        Get
            Return Me.tableAgentLogons
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPI_Control() As SPI_ControlDataTable
        Get
            Return Me.tableSPI_Control
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlertData() As AlertDataDataTable
        Get
            Return Me.tableAlertData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArchiveRules() As ArchiveRulesDataTable
        Get
            Return Me.tableArchiveRules
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DesktopFolders() As DesktopFoldersDataTable
        Get
            Return Me.tableDesktopFolders
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FileActions() As FileActionsDataTable
        Get
            Return Me.tableFileActions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JobDefinitions() As JobDefinitionsDataTable
        Get
            Return Me.tableJobDefinitions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JobLog() As JobLogDataTable
        Get
            Return Me.tableJobLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Licenses() As LicensesDataTable
        Get
            Return Me.tableLicenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MonitorIntervals() As MonitorIntervalsDataTable
        Get
            Return Me.tableMonitorIntervals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nodes() As NodesDataTable
        Get
            Return Me.tableNodes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PriorityDefinitions() As PriorityDefinitionsDataTable
        Get
            Return Me.tablePriorityDefinitions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RelationAgents() As RelationAgentsDataTable
        Get
            Return Me.tableRelationAgents
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RelationRoots() As RelationRootsDataTable
        Get
            Return Me.tableRelationRoots
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RelationRulePaths() As RelationRulePathsDataTable
        Get
            Return Me.tableRelationRulePaths
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RootPaths() As RootPathsDataTable
        Get
            Return Me.tableRootPaths
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Schedules() As SchedulesDataTable
        Get
            Return Me.tableSchedules
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Security() As SecurityDataTable
        Get
            Return Me.tableSecurity
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SmtpProfiles() As SmtpProfilesDataTable
        Get
            Return Me.tableSmtpProfiles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FileHistory() As FileHistoryDataTable
        Get
            Return Me.tableFileHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RelationRules() As RelationRulesDataTable
        Get
            Return Me.tableRelationRules
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OEMInfo() As OEMInfoDataTable
        Get
            Return Me.tableOEMInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FtpProfiles() As FtpProfilesDataTable
        Get
            Return Me.tableFtpProfiles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Queue() As QueueDataTable
        Get
            Return Me.tableQueue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JobStatistics() As JobStatisticsDataTable
        Get
            Return Me.tableJobStatistics
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Servers() As ServersDataTable
        Get
            Return Me.tableServers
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
        Dim cln As DBTables = CType(MyBase.Clone,DBTables)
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
            If (Not (ds.Tables("AgentLogons")) Is Nothing) Then
                MyBase.Tables.Add(New AgentLogonsDataTable(ds.Tables("AgentLogons")))
            End If
            If (Not (ds.Tables("SPI_Control")) Is Nothing) Then
                MyBase.Tables.Add(New SPI_ControlDataTable(ds.Tables("SPI_Control")))
            End If
            If (Not (ds.Tables("AlertData")) Is Nothing) Then
                MyBase.Tables.Add(New AlertDataDataTable(ds.Tables("AlertData")))
            End If
            If (Not (ds.Tables("ArchiveRules")) Is Nothing) Then
                MyBase.Tables.Add(New ArchiveRulesDataTable(ds.Tables("ArchiveRules")))
            End If
            If (Not (ds.Tables("DesktopFolders")) Is Nothing) Then
                MyBase.Tables.Add(New DesktopFoldersDataTable(ds.Tables("DesktopFolders")))
            End If
            If (Not (ds.Tables("FileActions")) Is Nothing) Then
                MyBase.Tables.Add(New FileActionsDataTable(ds.Tables("FileActions")))
            End If
            If (Not (ds.Tables("JobDefinitions")) Is Nothing) Then
                MyBase.Tables.Add(New JobDefinitionsDataTable(ds.Tables("JobDefinitions")))
            End If
            If (Not (ds.Tables("JobLog")) Is Nothing) Then
                MyBase.Tables.Add(New JobLogDataTable(ds.Tables("JobLog")))
            End If
            If (Not (ds.Tables("Licenses")) Is Nothing) Then
                MyBase.Tables.Add(New LicensesDataTable(ds.Tables("Licenses")))
            End If
            If (Not (ds.Tables("MonitorIntervals")) Is Nothing) Then
                MyBase.Tables.Add(New MonitorIntervalsDataTable(ds.Tables("MonitorIntervals")))
            End If
            If (Not (ds.Tables("Nodes")) Is Nothing) Then
                MyBase.Tables.Add(New NodesDataTable(ds.Tables("Nodes")))
            End If
            If (Not (ds.Tables("PriorityDefinitions")) Is Nothing) Then
                MyBase.Tables.Add(New PriorityDefinitionsDataTable(ds.Tables("PriorityDefinitions")))
            End If
            If (Not (ds.Tables("RelationAgents")) Is Nothing) Then
                MyBase.Tables.Add(New RelationAgentsDataTable(ds.Tables("RelationAgents")))
            End If
            If (Not (ds.Tables("RelationRoots")) Is Nothing) Then
                MyBase.Tables.Add(New RelationRootsDataTable(ds.Tables("RelationRoots")))
            End If
            If (Not (ds.Tables("RelationRulePaths")) Is Nothing) Then
                MyBase.Tables.Add(New RelationRulePathsDataTable(ds.Tables("RelationRulePaths")))
            End If
            If (Not (ds.Tables("RootPaths")) Is Nothing) Then
                MyBase.Tables.Add(New RootPathsDataTable(ds.Tables("RootPaths")))
            End If
            If (Not (ds.Tables("Schedules")) Is Nothing) Then
                MyBase.Tables.Add(New SchedulesDataTable(ds.Tables("Schedules")))
            End If
            If (Not (ds.Tables("Security")) Is Nothing) Then
                MyBase.Tables.Add(New SecurityDataTable(ds.Tables("Security")))
            End If
            If (Not (ds.Tables("SmtpProfiles")) Is Nothing) Then
                MyBase.Tables.Add(New SmtpProfilesDataTable(ds.Tables("SmtpProfiles")))
            End If
            If (Not (ds.Tables("FileHistory")) Is Nothing) Then
                MyBase.Tables.Add(New FileHistoryDataTable(ds.Tables("FileHistory")))
            End If
            If (Not (ds.Tables("RelationRules")) Is Nothing) Then
                MyBase.Tables.Add(New RelationRulesDataTable(ds.Tables("RelationRules")))
            End If
            If (Not (ds.Tables("OEMInfo")) Is Nothing) Then
                MyBase.Tables.Add(New OEMInfoDataTable(ds.Tables("OEMInfo")))
            End If
            If (Not (ds.Tables("FtpProfiles")) Is Nothing) Then
                MyBase.Tables.Add(New FtpProfilesDataTable(ds.Tables("FtpProfiles")))
            End If
            If (Not (ds.Tables("Queue")) Is Nothing) Then
                MyBase.Tables.Add(New QueueDataTable(ds.Tables("Queue")))
            End If
            If (Not (ds.Tables("JobStatistics")) Is Nothing) Then
                MyBase.Tables.Add(New JobStatisticsDataTable(ds.Tables("JobStatistics")))
            End If
            If (Not (ds.Tables("Servers")) Is Nothing) Then
                MyBase.Tables.Add(New ServersDataTable(ds.Tables("Servers")))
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
    
End Class
