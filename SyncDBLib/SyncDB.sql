-- The sync database in SQL Server DDL: one table for each DBTables table that SyncDBAccess
-- has adapters for. Columns, types and keys follow DBTables.

CREATE TABLE [AgentLogons] (
    [AgentPgmID] int NOT NULL,
    [Computer] nvarchar(255) NOT NULL,
    [AgentGUID] nvarchar(255) NOT NULL,
    [ExecId] int,
    [AgentIPAddr] nvarchar(255),
    [AgentPort] int,
    [Logon] datetime,
    [Logoff] datetime,
    [Flags] int
);

CREATE TABLE [AlertData] (
    [AlertName] nvarchar(254) NOT NULL,
    [AlertAddress] nvarchar(254),
    [AlertProfile] nvarchar(254),
    [Flags] int,
    [LastAlterDate] datetime,
    [LastAlterUser] nvarchar(255),
    PRIMARY KEY ([AlertName])
);

CREATE TABLE [ArchiveRules] (
    [ArchiveRuleId] int NOT NULL,
    [IntervalEnd] float NOT NULL,
    [ArchiveRuleName] nvarchar(254),
    [MaxVersions] int,
    [MaxDailyVersions] int,
    [LastAlterDate] datetime,
    [LastAlterUser] nvarchar(254),
    [Flags] int,
    [ArchiveRetention] float,
    PRIMARY KEY ([ArchiveRuleId], [IntervalEnd])
);

CREATE TABLE [DesktopFolders] (
    [DesktopFolderId] int NOT NULL,
    [FolderName] nvarchar(255),
    [FolderDescription] nvarchar(max),
    [NextSecurityId] int,
    [LastAlterDate] datetime,
    [LastAlterUser] nvarchar(50),
    [Flags] int,
    PRIMARY KEY ([DesktopFolderId])
);

CREATE TABLE [FileActions] (
    [RelationId] int NOT NULL,
    [NodeId] int NOT NULL,
    [FileName] nvarchar(255) NOT NULL,
    [FileId] int NOT NULL,
    [Method] tinyint,
    [RuleNumber] smallint,
    [SaveHistory] bit,
    [ArchiveVersion] int,
    [Flags] int,
    PRIMARY KEY ([RelationId], [FileId])
);

CREATE TABLE [FileHistory] (
    [RelationId] int NOT NULL,
    [FileId] int NOT NULL,
    [RootNumber] smallint NOT NULL,
    [FileName] nvarchar(255),
    [FileAction] tinyint,
    [OrigFileAction] tinyint,
    [DirAction] tinyint,
    [OrigDirAction] tinyint,
    [AlterDate] decimal(28, 4),
    [OrigDate] decimal(28, 4),
    [CreateDate] decimal(28, 4),
    [Attributes] int,
    [OrigAttr] int,
    [FileSize] decimal(28, 4),
    [Flags] int,
    [NodeId] int NOT NULL,
    PRIMARY KEY ([RelationId], [FileId], [RootNumber])
);

CREATE TABLE [FtpProfiles] (
    [CertificateHash] nvarchar(max),
    [CertificatePassword] nvarchar(50),
    [CertificatePath] nvarchar(254),
    [CertificateStoreLocation] int,
    [CertificateStoreName] int,
    [ConnectionType] int,
    [Flags] int,
    [FtpProfileID] int NOT NULL,
    [FtpSecurity] int,
    [HostName] nvarchar(254),
    [LastAlterDate] datetime,
    [LastAlterUser] nvarchar(254),
    [Passive] bit,
    [Port] int,
    [ProfileName] nvarchar(254),
    [ProxyBypass] nvarchar(254),
    [ProxyName] nvarchar(254),
    [ProxyPassword] nvarchar(50),
    [ProxyPort] int,
    [ProxyType] int,
    [ProxyUserName] nvarchar(50),
    [SSHFingerPrint] nvarchar(max),
    [TlsCipherSuites] int,
    [TlsProtocols] int,
    [UseClearCommandChannel] bit,
    PRIMARY KEY ([FtpProfileID])
);

CREATE TABLE [JobDefinitions] (
    [ScheduleId] int NOT NULL,
    [JobStep] smallint NOT NULL,
    [RelationId] int,
    [Flags] int,
    [LastAlterUser] nvarchar(255),
    [LastAlterDate] datetime,
    PRIMARY KEY ([ScheduleId], [JobStep])
);

CREATE TABLE [JobLog] (
    [ExecId] int NOT NULL,
    [EventNum] int NOT NULL,
    [EventTime] datetime NOT NULL,
    [EventSeverity] smallint,
    [EventCategory] smallint,
    [MsgNum] int,
    [EventDesc] nvarchar(255),
    [EventDesc2] nvarchar(255),
    [AgentName] nvarchar(254),
    [FileName] nvarchar(255),
    [FileName2] nvarchar(255),
    [ErrNum] int,
    [ScheduleId] int,
    [RelationId] int,
    [EventSource] nvarchar(255),
    [UserId] nvarchar(255),
    [Flags] int,
    [BytesCopied] decimal(28, 4),
    [Duration] float,
    PRIMARY KEY ([ExecId], [EventNum], [EventTime])
);

CREATE TABLE [JobStatistics] (
    [ExecId] int NOT NULL,
    [EventNum] int NOT NULL,
    [RelationId] int,
    [ScheduleId] int,
    [StartTime] datetime,
    [CompletionTime] datetime,
    [Duration] float,
    [BytesCopied] decimal(28, 4),
    [BytesDeleted] decimal(28, 4),
    [BytesTransmitted] decimal(28, 4),
    [SourceBytes] decimal(28, 4),
    [SourceBytesForDelta] decimal(28, 4),
    [LocalDeltaBytes] decimal(28, 4),
    [DeltaEfficiency] real,
    [FoldersAdded] int,
    [FoldersAltered] int,
    [FoldersRemoved] int,
    [FoldersScanned] int,
    [FilesAdded] int,
    [FilesReplaced] int,
    [FilesAltered] int,
    [FilesRemoved] int,
    [FilesScanned] int,
    [NumErrors] int,
    [NumExceptions] int,
    [Server] nvarchar(254),
    [UserId] nvarchar(254),
    [Flags] int,
    [RootNum] int,
    [Subfolder] nvarchar(4000),
    [FileName] nvarchar(255),
    [IsSource] bit,
    [UsedDeltas] bit,
    [FileAction] int,
    PRIMARY KEY ([ExecId], [EventNum])
);

CREATE TABLE [Licenses] (
    [Serial] nvarchar(254) NOT NULL,
    [Flags] int,
    [LastAlterUser] nvarchar(255),
    [LastAlterDate] datetime,
    [License] nvarchar(max),
    PRIMARY KEY ([Serial])
);

CREATE TABLE [MonitorIntervals] (
    [IntervalId] int,
    [PriorityId] int,
    [ScheduleId] int NOT NULL,
    [Weekdays] nvarchar(8) NOT NULL,
    [StartTime] float NOT NULL,
    [EndTime] float,
    [FilterFileSize] decimal(28, 4),
    [Flags] int,
    [LastAlterUser] nvarchar(255),
    [LastAlterDate] datetime,
    PRIMARY KEY ([ScheduleId], [Weekdays], [StartTime])
);

CREATE TABLE [Nodes] (
    [RelationId] int NOT NULL,
    [NodeId] int NOT NULL,
    [NodeName] nvarchar(255),
    [ParentNodeId] int,
    [Flags] int,
    [NextArchiveThin] datetime,
    PRIMARY KEY ([RelationId], [NodeId])
);

CREATE TABLE [PriorityDefinitions] (
    [PriorityId] int NOT NULL,
    [PriorityName] nvarchar(254),
    [MaxNetLoad] tinyint,
    [EventDelay] float,
    [TaskPriority] int,
    [UseQOS] bit,
    [DelayVariation] int,
    [Latency] int,
    [MaxSduSize] int,
    [MinPolicedSize] int,
    [PeakBandwidth] int,
    [ServiceType] int,
    [TokenRate] int,
    [TokenBucketSize] int,
    [LastAlterDate] datetime,
    [LastAlterUser] nvarchar(254),
    [Flags] int,
    [NumThreads] int,
    PRIMARY KEY ([PriorityId])
);

CREATE TABLE [Queue] (
    [QRunTime] datetime,
    [QID] nvarchar(50) NOT NULL,
    [RelationId] int,
    [RootIdx] smallint,
    [EventType] smallint,
    [QItemSubPath] nvarchar(255),
    [QItemSubPath2] nvarchar(254),
    [QItemSubPath3] nvarchar(254),
    [QItemSubPath4] nvarchar(254),
    [Flags] int,
    [FileRetries] int,
    [OpenRetries] int,
    PRIMARY KEY ([QID])
);

CREATE TABLE [RelationAgents] (
    [RelationId] int NOT NULL,
    [AgentId] int NOT NULL,
    [AgentReg1] nvarchar(255),
    [AgentReg2] nvarchar(255),
    [Flags] int,
    [LastAlterUser] nvarchar(255),
    [LastAlterDate] datetime,
    PRIMARY KEY ([RelationId], [AgentId])
);

CREATE TABLE [RelationRoots] (
    [RelationId] int NOT NULL,
    [DesktopFolderId] int,
    [RelationName] nvarchar(254),
    [RelationDesc] nvarchar(max),
    [LastExecuted] datetime,
    [LastScheduleId] int,
    [BusyScheduleId] int,
    [BusyExecId] int,
    [BusyMachine] nvarchar(255),
    [BusyProcessId] int,
    [UserId] nvarchar(254),
    [LastAlterDate] datetime,
    [LastAlterUser] nvarchar(254),
    [SchedulerUsed] nvarchar(255),
    [LastDuration] float,
    [LastBlocksize] int,
    [LastNumFiles] int,
    [LastNumScanned] int,
    [LastBytesPerSecond] float,
    [RetryFileCount] smallint,
    [RetryFileWait] float,
    [PriorityId] int,
    [Compression] int,
    [Encryption] int,
    [MaxDeletesWarning] int,
    [MaxDeletesCancel] int,
    [Flags] int,
    [BusyAgentId] nvarchar(254),
    [ScanSecurDate] datetime,
    [NextSecurityId] int,
    [NextNodeId] int,
    [NextFileId] int,
    [LastCompleted] datetime,
    [LastFullScanDate] datetime,
    [LastFullScanFiles] int,
    [LastFullScanDuration] float,
    PRIMARY KEY ([RelationId])
);

CREATE TABLE [RelationRules] (
    [RelationId] int NOT NULL,
    [RuleNumber] smallint NOT NULL,
    [SubDir] nvarchar(max),
    [Method] smallint,
    [SaveHistory] bit,
    [DoSubs] bit,
    [FileMask] nvarchar(max),
    [IncludeAttr] int,
    [ExcludeAttr] int,
    [ForceAttrOn] int,
    [ForceAttrOff] int,
    [DateLow] datetime,
    [DateHigh] datetime,
    [DateRelative] bit,
    [LastAlterDate] datetime,
    [LastAlterUser] nvarchar(254),
    [RetryBusyCount] smallint,
    [RetryBusyWait] float,
    [FilterFileSize] decimal(28, 4),
    [DeleteFileSize] decimal(28, 4),
    [ArchiveRuleId] int,
    [RestoreDate] datetime,
    [Flags] int,
    [Flags2] int,
    [MigratedUserPassword] nvarchar(255),
    [NewUserName] nvarchar(255),
    [NewGroupName] nvarchar(255),
    [NewShareName] nvarchar(255),
    PRIMARY KEY ([RelationId], [RuleNumber])
);

CREATE TABLE [RelationRulePaths] (
    [RelationId] int NOT NULL,
    [RuleNumber] smallint NOT NULL,
    [RootNumber] smallint NOT NULL,
    [Action] tinyint,
    [Flags] int,
    [LastAlterUser] nvarchar(255),
    [LastAlterDate] datetime,
    PRIMARY KEY ([RelationId], [RuleNumber], [RootNumber])
);

CREATE TABLE [RootPaths] (
    [RelationId] int NOT NULL,
    [RootNumber] smallint NOT NULL,
    [RootPath] nvarchar(255),
    [ConnectionName] nvarchar(254),
    [ConnectionName2] nvarchar(254),
    [FtpRegister1] nvarchar(254),
    [FtpRegister2] nvarchar(254),
    [LastVolumeSerial] int,
    [LastVolumeName] nvarchar(254),
    [EnableMonitoring] bit,
    [FtpProfileID] int,
    [AgentId] int,
    [DateChecked] datetime,
    [ServerId] int,
    [Security] int,
    [Flags] int,
    [ZoneAdj] smallint,
    [LastAlterUser] nvarchar(255),
    [LastAlterDate] datetime,
    PRIMARY KEY ([RelationId], [RootNumber])
);

CREATE TABLE [Servers] (
    [ServerId] int NOT NULL,
    [ServerName] nvarchar(254),
    [AgentAccessName] nvarchar(254),
    [PortNumber] int,
    [SV_Type] int,
    [VersionMajor] int,
    [VersionMinor] int,
    [Provider] nvarchar(254),
    [NetType] smallint,
    [NetSubType] int,
    [SV_Flags] int,
    [Security] nvarchar(254),
    [Security2] int,
    [DateChecked] datetime,
    [AgentReg1] nvarchar(254),
    [AgentReg2] nvarchar(254),
    [SID] nvarchar(254),
    [DomainName] nvarchar(254),
    [Flags] int,
    [EventLogLevel] smallint,
    [AgentVerMajor] smallint,
    [AgentVerMinor] smallint,
    [AgentRelMajor] smallint,
    [AgentRelMinor] smallint,
    PRIMARY KEY ([ServerId])
);

CREATE TABLE [Schedules] (
    [ScheduleId] int NOT NULL,
    [DesktopFolderId] int,
    [ScheduleName] nvarchar(254),
    [ScheduleType] tinyint,
    [Description] nvarchar(max),
    [Status] nvarchar(1),
    [NextExecution] datetime,
    [NextSchedExec] datetime,
    [RunTime] float,
    [Terminate] datetime,
    [SchedServer] nvarchar(255),
    [ExecId] int,
    [UserId] nvarchar(254),
    [SchedulerUsed] nvarchar(255),
    [LastStarted] datetime,
    [LastCompleted] datetime,
    [LastDuration] float,
    [LastNumFilesScanned] int,
    [LastNumFiles] int,
    [LastBytesPerSecond] float,
    [SchedInterval] tinyint,
    [Weekdays] nvarchar(7),
    [Days] nvarchar(32),
    [Weeks] nvarchar(5),
    [Months] nvarchar(12),
    [Repeat] tinyint,
    [RepeatInterval] float,
    [RepeatUntil] float,
    [LastAlterDate] datetime,
    [LastAlterUser] nvarchar(255),
    [AlertUserId] nvarchar(254),
    [AlertThreshold] smallint,
    [ScriptOnStart] nvarchar(255),
    [ScriptWait] float,
    [ScriptOnFinish] nvarchar(255),
    [RetryCount] smallint,
    [FailCount] smallint,
    [RetryWait] float,
    [FilterFileSize] decimal(28, 4),
    [PriorityId] int,
    [BusyMachine] nvarchar(255),
    [BusyProcessId] int,
    [MaxErrorForScript] smallint,
    [StatsResetInterval] float,
    [Flags] int,
    [EventLogLevel] smallint,
    [LoggingLevel] smallint,
    [BusyAgentId] nvarchar(254),
    [LogPath] nvarchar(255),
    [NextSecurityId] int,
    PRIMARY KEY ([ScheduleId])
);

CREATE TABLE [Security] (
    [DesktopFolderId] int NOT NULL,
    [ScheduleId] int NOT NULL,
    [RelationId] int NOT NULL,
    [SecurityId] int NOT NULL,
    [SID] nvarchar(255),
    [GroupName] nvarchar(255),
    [Permissions] int,
    [LastAlterDate] datetime,
    [LastAlterUser] nvarchar(255),
    [Flags] int,
    PRIMARY KEY ([DesktopFolderId], [ScheduleId], [RelationId], [SecurityId])
);

CREATE TABLE [SmtpProfiles] (
    [ProfileId] nvarchar(254) NOT NULL,
    [SmtpAddress] nvarchar(254),
    [SmtpRegister1] nvarchar(254),
    [SmtpRegister2] nvarchar(254),
    [SmtpPort] int,
    [SenderName] nvarchar(254),
    [SenderAddress] nvarchar(254),
    [ReplyAddress] nvarchar(254),
    [ConnectionName] nvarchar(254),
    [ConnectionName2] nvarchar(254),
    [Flags] int,
    [LastAlterUser] nvarchar(255),
    [LastAlterDate] datetime,
    PRIMARY KEY ([ProfileId])
);

CREATE TABLE [SPI_Control] (
    [ItemName] nvarchar(254) NOT NULL,
    [ItemDescription] nvarchar(255),
    [IntegerValue] int,
    [CurrencyValue] money,
    [FloatValue] float,
    [DateValue] datetime,
    [StringValue] nvarchar(255),
    [LastUser] nvarchar(254),
    [LastAltered] datetime,
    PRIMARY KEY ([ItemName])
);
