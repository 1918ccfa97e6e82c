Partial Public Class DBTables
    Inherits Global.System.Data.DataSet
    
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
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAgentLogons = CType(MyBase.Tables("AgentLogons"),AgentLogonsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgentLogons) Is Nothing) Then
                Me.tableAgentLogons.InitVars
            End If
        End If
        Me.tableSPI_Control = CType(MyBase.Tables("SPI_Control"),SPI_ControlDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPI_Control) Is Nothing) Then
                Me.tableSPI_Control.InitVars
            End If
        End If
        Me.tableAlertData = CType(MyBase.Tables("AlertData"),AlertDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlertData) Is Nothing) Then
                Me.tableAlertData.InitVars
            End If
        End If
        Me.tableArchiveRules = CType(MyBase.Tables("ArchiveRules"),ArchiveRulesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArchiveRules) Is Nothing) Then
                Me.tableArchiveRules.InitVars
            End If
        End If
        Me.tableDesktopFolders = CType(MyBase.Tables("DesktopFolders"),DesktopFoldersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDesktopFolders) Is Nothing) Then
                Me.tableDesktopFolders.InitVars
            End If
        End If
        Me.tableFileActions = CType(MyBase.Tables("FileActions"),FileActionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFileActions) Is Nothing) Then
                Me.tableFileActions.InitVars
            End If
        End If
        Me.tableJobDefinitions = CType(MyBase.Tables("JobDefinitions"),JobDefinitionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobDefinitions) Is Nothing) Then
                Me.tableJobDefinitions.InitVars
            End If
        End If
        Me.tableJobLog = CType(MyBase.Tables("JobLog"),JobLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobLog) Is Nothing) Then
                Me.tableJobLog.InitVars
            End If
        End If
        Me.tableLicenses = CType(MyBase.Tables("Licenses"),LicensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLicenses) Is Nothing) Then
                Me.tableLicenses.InitVars
            End If
        End If
        Me.tableMonitorIntervals = CType(MyBase.Tables("MonitorIntervals"),MonitorIntervalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonitorIntervals) Is Nothing) Then
                Me.tableMonitorIntervals.InitVars
            End If
        End If
        Me.tableNodes = CType(MyBase.Tables("Nodes"),NodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNodes) Is Nothing) Then
                Me.tableNodes.InitVars
            End If
        End If
        Me.tablePriorityDefinitions = CType(MyBase.Tables("PriorityDefinitions"),PriorityDefinitionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePriorityDefinitions) Is Nothing) Then
                Me.tablePriorityDefinitions.InitVars
            End If
        End If
        Me.tableRelationAgents = CType(MyBase.Tables("RelationAgents"),RelationAgentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelationAgents) Is Nothing) Then
                Me.tableRelationAgents.InitVars
            End If
        End If
        Me.tableRelationRoots = CType(MyBase.Tables("RelationRoots"),RelationRootsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelationRoots) Is Nothing) Then
                Me.tableRelationRoots.InitVars
            End If
        End If
        Me.tableRelationRulePaths = CType(MyBase.Tables("RelationRulePaths"),RelationRulePathsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelationRulePaths) Is Nothing) Then
                Me.tableRelationRulePaths.InitVars
            End If
        End If
        Me.tableRootPaths = CType(MyBase.Tables("RootPaths"),RootPathsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRootPaths) Is Nothing) Then
                Me.tableRootPaths.InitVars
            End If
        End If
        Me.tableSchedules = CType(MyBase.Tables("Schedules"),SchedulesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchedules) Is Nothing) Then
                Me.tableSchedules.InitVars
            End If
        End If
        Me.tableSecurity = CType(MyBase.Tables("Security"),SecurityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSecurity) Is Nothing) Then
                Me.tableSecurity.InitVars
            End If
        End If
        Me.tableSmtpProfiles = CType(MyBase.Tables("SmtpProfiles"),SmtpProfilesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSmtpProfiles) Is Nothing) Then
                Me.tableSmtpProfiles.InitVars
            End If
        End If
        Me.tableFileHistory = CType(MyBase.Tables("FileHistory"),FileHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFileHistory) Is Nothing) Then
                Me.tableFileHistory.InitVars
            End If
        End If
        Me.tableRelationRules = CType(MyBase.Tables("RelationRules"),RelationRulesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelationRules) Is Nothing) Then
                Me.tableRelationRules.InitVars
            End If
        End If
        Me.tableOEMInfo = CType(MyBase.Tables("OEMInfo"),OEMInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOEMInfo) Is Nothing) Then
                Me.tableOEMInfo.InitVars
            End If
        End If
        Me.tableFtpProfiles = CType(MyBase.Tables("FtpProfiles"),FtpProfilesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFtpProfiles) Is Nothing) Then
                Me.tableFtpProfiles.InitVars
            End If
        End If
        Me.tableQueue = CType(MyBase.Tables("Queue"),QueueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQueue) Is Nothing) Then
                Me.tableQueue.InitVars
            End If
        End If
        Me.tableJobStatistics = CType(MyBase.Tables("JobStatistics"),JobStatisticsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobStatistics) Is Nothing) Then
                Me.tableJobStatistics.InitVars
            End If
        End If
        Me.tableServers = CType(MyBase.Tables("Servers"),ServersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableServers) Is Nothing) Then
                Me.tableServers.InitVars
            End If
        End If
        Me.relationNodesFileActions = Me.Relations("NodesFileActions")
        Me.relationRelationRootsNodes = Me.Relations("RelationRootsNodes")
        Me.relationRelationRootsRelationAgents = Me.Relations("RelationRootsRelationAgents")
        Me.relationDesktopFoldersRelationRoots = Me.Relations("DesktopFoldersRelationRoots")
        Me.relationFK_RelationRules_RelationRulePaths = Me.Relations("FK_RelationRules_RelationRulePaths")
        Me.relationRootPathsRelationRulePaths = Me.Relations("RootPathsRelationRulePaths")
        Me.relationDesktopFoldersSchedules = Me.Relations("DesktopFoldersSchedules")
        Me.relationFileActionsFileHistory = Me.Relations("FileActionsFileHistory")
        Me.relationRootPathsFileHistory = Me.Relations("RootPathsFileHistory")
        Me.relationRelationRootsJobDefinitions = Me.Relations("RelationRootsJobDefinitions")
        Me.relationRelationRootsRootPaths = Me.Relations("RelationRootsRootPaths")
        Me.relationSchedulesJobDefinitions = Me.Relations("SchedulesJobDefinitions")
        Me.relationSchedulesMonitorIntervals = Me.Relations("SchedulesMonitorIntervals")
        Me.relationNodes_FileHistory = Me.Relations("Nodes_FileHistory")
        Me.relationRelationRoots_RelationRules = Me.Relations("RelationRoots_RelationRules")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DBTables"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DBTables.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAgentLogons = New AgentLogonsDataTable()
        MyBase.Tables.Add(Me.tableAgentLogons)
        Me.tableSPI_Control = New SPI_ControlDataTable()
        MyBase.Tables.Add(Me.tableSPI_Control)
        Me.tableAlertData = New AlertDataDataTable()
        MyBase.Tables.Add(Me.tableAlertData)
        Me.tableArchiveRules = New ArchiveRulesDataTable()
        MyBase.Tables.Add(Me.tableArchiveRules)
        Me.tableDesktopFolders = New DesktopFoldersDataTable()
        MyBase.Tables.Add(Me.tableDesktopFolders)
        Me.tableFileActions = New FileActionsDataTable()
        MyBase.Tables.Add(Me.tableFileActions)
        Me.tableJobDefinitions = New JobDefinitionsDataTable()
        MyBase.Tables.Add(Me.tableJobDefinitions)
        Me.tableJobLog = New JobLogDataTable()
        MyBase.Tables.Add(Me.tableJobLog)
        Me.tableLicenses = New LicensesDataTable()
        MyBase.Tables.Add(Me.tableLicenses)
        Me.tableMonitorIntervals = New MonitorIntervalsDataTable()
        MyBase.Tables.Add(Me.tableMonitorIntervals)
        Me.tableNodes = New NodesDataTable()
        MyBase.Tables.Add(Me.tableNodes)
        Me.tablePriorityDefinitions = New PriorityDefinitionsDataTable()
        MyBase.Tables.Add(Me.tablePriorityDefinitions)
        Me.tableRelationAgents = New RelationAgentsDataTable()
        MyBase.Tables.Add(Me.tableRelationAgents)
        Me.tableRelationRoots = New RelationRootsDataTable()
        MyBase.Tables.Add(Me.tableRelationRoots)
        Me.tableRelationRulePaths = New RelationRulePathsDataTable()
        MyBase.Tables.Add(Me.tableRelationRulePaths)
        Me.tableRootPaths = New RootPathsDataTable()
        MyBase.Tables.Add(Me.tableRootPaths)
        Me.tableSchedules = New SchedulesDataTable()
        MyBase.Tables.Add(Me.tableSchedules)
        Me.tableSecurity = New SecurityDataTable()
        MyBase.Tables.Add(Me.tableSecurity)
        Me.tableSmtpProfiles = New SmtpProfilesDataTable()
        MyBase.Tables.Add(Me.tableSmtpProfiles)
        Me.tableFileHistory = New FileHistoryDataTable()
        MyBase.Tables.Add(Me.tableFileHistory)
        Me.tableRelationRules = New RelationRulesDataTable()
        MyBase.Tables.Add(Me.tableRelationRules)
        Me.tableOEMInfo = New OEMInfoDataTable()
        MyBase.Tables.Add(Me.tableOEMInfo)
        Me.tableFtpProfiles = New FtpProfilesDataTable()
        MyBase.Tables.Add(Me.tableFtpProfiles)
        Me.tableQueue = New QueueDataTable()
        MyBase.Tables.Add(Me.tableQueue)
        Me.tableJobStatistics = New JobStatisticsDataTable()
        MyBase.Tables.Add(Me.tableJobStatistics)
        Me.tableServers = New ServersDataTable()
        MyBase.Tables.Add(Me.tableServers)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("NodesFileActions", New Global.System.Data.DataColumn() {Me.tableNodes.RelationIdColumn, Me.tableNodes.NodeIdColumn}, New Global.System.Data.DataColumn() {Me.tableFileActions.RelationIdColumn, Me.tableFileActions.NodeIdColumn})
        Me.tableFileActions.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RelationRootsNodes", New Global.System.Data.DataColumn() {Me.tableRelationRoots.RelationIdColumn}, New Global.System.Data.DataColumn() {Me.tableNodes.RelationIdColumn})
        Me.tableNodes.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RelationRootsRelationAgents", New Global.System.Data.DataColumn() {Me.tableRelationRoots.RelationIdColumn}, New Global.System.Data.DataColumn() {Me.tableRelationAgents.RelationIdColumn})
        Me.tableRelationAgents.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DesktopFoldersRelationRoots", New Global.System.Data.DataColumn() {Me.tableDesktopFolders.DesktopFolderIdColumn}, New Global.System.Data.DataColumn() {Me.tableRelationRoots.DesktopFolderIdColumn})
        Me.tableRelationRoots.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_RelationRules_RelationRulePaths", New Global.System.Data.DataColumn() {Me.tableRelationRules.RelationIdColumn, Me.tableRelationRules.RuleNumberColumn}, New Global.System.Data.DataColumn() {Me.tableRelationRulePaths.RelationIdColumn, Me.tableRelationRulePaths.RuleNumberColumn})
        Me.tableRelationRulePaths.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RootPathsRelationRulePaths", New Global.System.Data.DataColumn() {Me.tableRootPaths.RelationIdColumn, Me.tableRootPaths.RootNumberColumn}, New Global.System.Data.DataColumn() {Me.tableRelationRulePaths.RelationIdColumn, Me.tableRelationRulePaths.RootNumberColumn})
        Me.tableRelationRulePaths.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DesktopFoldersSchedules", New Global.System.Data.DataColumn() {Me.tableDesktopFolders.DesktopFolderIdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedules.DesktopFolderIdColumn})
        Me.tableSchedules.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FileActionsFileHistory", New Global.System.Data.DataColumn() {Me.tableFileActions.RelationIdColumn, Me.tableFileActions.FileIdColumn}, New Global.System.Data.DataColumn() {Me.tableFileHistory.RelationIdColumn, Me.tableFileHistory.FileIdColumn})
        Me.tableFileHistory.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RootPathsFileHistory", New Global.System.Data.DataColumn() {Me.tableRootPaths.RelationIdColumn, Me.tableRootPaths.RootNumberColumn}, New Global.System.Data.DataColumn() {Me.tableFileHistory.RelationIdColumn, Me.tableFileHistory.RootNumberColumn})
        Me.tableFileHistory.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationNodesFileActions = New Global.System.Data.DataRelation("NodesFileActions", New Global.System.Data.DataColumn() {Me.tableNodes.RelationIdColumn, Me.tableNodes.NodeIdColumn}, New Global.System.Data.DataColumn() {Me.tableFileActions.RelationIdColumn, Me.tableFileActions.NodeIdColumn}, False)
        Me.Relations.Add(Me.relationNodesFileActions)
        Me.relationRelationRootsNodes = New Global.System.Data.DataRelation("RelationRootsNodes", New Global.System.Data.DataColumn() {Me.tableRelationRoots.RelationIdColumn}, New Global.System.Data.DataColumn() {Me.tableNodes.RelationIdColumn}, False)
        Me.Relations.Add(Me.relationRelationRootsNodes)
        Me.relationRelationRootsRelationAgents = New Global.System.Data.DataRelation("RelationRootsRelationAgents", New Global.System.Data.DataColumn() {Me.tableRelationRoots.RelationIdColumn}, New Global.System.Data.DataColumn() {Me.tableRelationAgents.RelationIdColumn}, False)
        Me.Relations.Add(Me.relationRelationRootsRelationAgents)
        Me.relationDesktopFoldersRelationRoots = New Global.System.Data.DataRelation("DesktopFoldersRelationRoots", New Global.System.Data.DataColumn() {Me.tableDesktopFolders.DesktopFolderIdColumn}, New Global.System.Data.DataColumn() {Me.tableRelationRoots.DesktopFolderIdColumn}, False)
        Me.Relations.Add(Me.relationDesktopFoldersRelationRoots)
        Me.relationFK_RelationRules_RelationRulePaths = New Global.System.Data.DataRelation("FK_RelationRules_RelationRulePaths", New Global.System.Data.DataColumn() {Me.tableRelationRules.RelationIdColumn, Me.tableRelationRules.RuleNumberColumn}, New Global.System.Data.DataColumn() {Me.tableRelationRulePaths.RelationIdColumn, Me.tableRelationRulePaths.RuleNumberColumn}, False)
        Me.Relations.Add(Me.relationFK_RelationRules_RelationRulePaths)
        Me.relationRootPathsRelationRulePaths = New Global.System.Data.DataRelation("RootPathsRelationRulePaths", New Global.System.Data.DataColumn() {Me.tableRootPaths.RelationIdColumn, Me.tableRootPaths.RootNumberColumn}, New Global.System.Data.DataColumn() {Me.tableRelationRulePaths.RelationIdColumn, Me.tableRelationRulePaths.RootNumberColumn}, False)
        Me.Relations.Add(Me.relationRootPathsRelationRulePaths)
        Me.relationDesktopFoldersSchedules = New Global.System.Data.DataRelation("DesktopFoldersSchedules", New Global.System.Data.DataColumn() {Me.tableDesktopFolders.DesktopFolderIdColumn}, New Global.System.Data.DataColumn() {Me.tableSchedules.DesktopFolderIdColumn}, False)
        Me.Relations.Add(Me.relationDesktopFoldersSchedules)
        Me.relationFileActionsFileHistory = New Global.System.Data.DataRelation("FileActionsFileHistory", New Global.System.Data.DataColumn() {Me.tableFileActions.RelationIdColumn, Me.tableFileActions.FileIdColumn}, New Global.System.Data.DataColumn() {Me.tableFileHistory.RelationIdColumn, Me.tableFileHistory.FileIdColumn}, False)
        Me.Relations.Add(Me.relationFileActionsFileHistory)
        Me.relationRootPathsFileHistory = New Global.System.Data.DataRelation("RootPathsFileHistory", New Global.System.Data.DataColumn() {Me.tableRootPaths.RelationIdColumn, Me.tableRootPaths.RootNumberColumn}, New Global.System.Data.DataColumn() {Me.tableFileHistory.RelationIdColumn, Me.tableFileHistory.RootNumberColumn}, False)
        Me.Relations.Add(Me.relationRootPathsFileHistory)
        Me.relationRelationRootsJobDefinitions = New Global.System.Data.DataRelation("RelationRootsJobDefinitions", New Global.System.Data.DataColumn() {Me.tableRelationRoots.RelationIdColumn}, New Global.System.Data.DataColumn() {Me.tableJobDefinitions.RelationIdColumn}, False)
        Me.Relations.Add(Me.relationRelationRootsJobDefinitions)
        Me.relationRelationRootsRootPaths = New Global.System.Data.DataRelation("RelationRootsRootPaths", New Global.System.Data.DataColumn() {Me.tableRelationRoots.RelationIdColumn}, New Global.System.Data.DataColumn() {Me.tableRootPaths.RelationIdColumn}, False)
        Me.Relations.Add(Me.relationRelationRootsRootPaths)
        Me.relationSchedulesJobDefinitions = New Global.System.Data.DataRelation("SchedulesJobDefinitions", New Global.System.Data.DataColumn() {Me.tableSchedules.ScheduleIdColumn}, New Global.System.Data.DataColumn() {Me.tableJobDefinitions.ScheduleIdColumn}, False)
        Me.Relations.Add(Me.relationSchedulesJobDefinitions)
        Me.relationSchedulesMonitorIntervals = New Global.System.Data.DataRelation("SchedulesMonitorIntervals", New Global.System.Data.DataColumn() {Me.tableSchedules.ScheduleIdColumn}, New Global.System.Data.DataColumn() {Me.tableMonitorIntervals.ScheduleIdColumn}, False)
        Me.Relations.Add(Me.relationSchedulesMonitorIntervals)
        Me.relationNodes_FileHistory = New Global.System.Data.DataRelation("Nodes_FileHistory", New Global.System.Data.DataColumn() {Me.tableNodes.RelationIdColumn, Me.tableNodes.NodeIdColumn}, New Global.System.Data.DataColumn() {Me.tableFileHistory.RelationIdColumn, Me.tableFileHistory.NodeIdColumn}, False)
        Me.Relations.Add(Me.relationNodes_FileHistory)
        Me.relationRelationRoots_RelationRules = New Global.System.Data.DataRelation("RelationRoots_RelationRules", New Global.System.Data.DataColumn() {Me.tableRelationRoots.RelationIdColumn}, New Global.System.Data.DataColumn() {Me.tableRelationRules.RelationIdColumn}, False)
        Me.Relations.Add(Me.relationRelationRoots_RelationRules)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAgentLogons() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSPI_Control() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlertData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeArchiveRules() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDesktopFolders() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFileActions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeJobDefinitions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeJobLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLicenses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMonitorIntervals() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNodes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePriorityDefinitions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelationAgents() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelationRoots() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelationRulePaths() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRootPaths() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSchedules() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSecurity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSmtpProfiles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFileHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRelationRules() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOEMInfo() As Boolean
        Return false
    End Function
    
End Class
