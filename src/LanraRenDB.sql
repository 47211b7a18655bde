-- The LanraRenDB database (SQLite; the file keeps the name LanraRenDB.sdf): the tables that have a TableAdapter.
-- Names are DataSet1's table and column names, in DataSet1's column order, always [bracketed]
-- ([Union] and [Limit] are reserved words). Types: NVARCHAR(n) for String, INT for Integer, SMALLINT for Short,
-- NUMERIC for Decimal, BIT for Boolean, DATETIME for Date. Text compares case-insensitively (COLLATE NOCASE), as
-- DataSet1 does. Keys are DataSet1's primary keys; no column is an identity column.
PRAGMA foreign_keys = OFF;

CREATE TABLE IF NOT EXISTS [UnionInfo] (
    [UnionName]        NVARCHAR(100) COLLATE NOCASE NOT NULL,
    [SecPerHour]       INT           NULL,
    [UnlockKey]        NVARCHAR(100) COLLATE NOCASE NULL,
    [UnionAbrev]       NVARCHAR(40)  COLLATE NOCASE NULL,
    [DarkHoursLat]     NUMERIC       NULL,
    [DarkHoursLong]    NUMERIC       NULL,
    [MinAfterSunset]   INT           NULL,
    [MinBeforeSunrise] INT           NULL,
    [UTCtime]          NUMERIC       NULL,
    [Pool1]            NVARCHAR(5)   COLLATE NOCASE NULL,
    [Pool2]            NVARCHAR(5)   COLLATE NOCASE NULL,
    [Pool3]            NVARCHAR(5)   COLLATE NOCASE NULL,
    [Pool4]            NVARCHAR(5)   COLLATE NOCASE NULL,
    [Pool5]            NVARCHAR(5)   COLLATE NOCASE NULL,
    CONSTRAINT [PK_UnionInfo] PRIMARY KEY ([UnionName])
);

CREATE TABLE IF NOT EXISTS [Clubs] (
    [ClubName]     NVARCHAR(100) COLLATE NOCASE NOT NULL,
    [Union]        NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [Fed]          NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [Combine1]     NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [Combine2]     NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [ClubFullName] NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [UnlockKey]    NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    CONSTRAINT [PK_Clubs] PRIMARY KEY ([ClubName])
);

CREATE TABLE IF NOT EXISTS [Federations] (
    [FedName] NVARCHAR(100) COLLATE NOCASE NOT NULL,
    CONSTRAINT [PK_Federations] PRIMARY KEY ([FedName])
);

CREATE TABLE IF NOT EXISTS [Combines] (
    [CombineName] NVARCHAR(100) COLLATE NOCASE NOT NULL,
    CONSTRAINT [PK_Combines] PRIMARY KEY ([CombineName])
);

CREATE TABLE IF NOT EXISTS [Members] (
    [MemberNo]            NVARCHAR(5)   COLLATE NOCASE NOT NULL,
    [Surname]             NVARCHAR(30)  COLLATE NOCASE NULL DEFAULT '',
    [FullNames]           NVARCHAR(50)  COLLATE NOCASE NULL DEFAULT '',
    [Initials]            NVARCHAR(10)  COLLATE NOCASE NULL DEFAULT '',
    [IdNo]                NVARCHAR(15)  COLLATE NOCASE NULL DEFAULT '',
    [LoftName]            NVARCHAR(50)  COLLATE NOCASE NOT NULL DEFAULT '',
    [LoftAddress1]        NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [LoftAddress2]        NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [LoftAddress3]        NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [LoftZip]             NVARCHAR(10)  COLLATE NOCASE NULL DEFAULT '',
    [PostalAdr1]          NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [PostalAdr2]          NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [PostalAdr3]          NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [PostalZip]           NVARCHAR(10)  COLLATE NOCASE NULL DEFAULT '',
    [ClockUsed]           NVARCHAR(50)  COLLATE NOCASE NULL DEFAULT '',
    [ClubFullName]        NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [ClubAbrev]           NVARCHAR(20)  COLLATE NOCASE NULL DEFAULT '',
    [OrgFullName]         NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [OrgAbrev]            NVARCHAR(20)  COLLATE NOCASE NULL DEFAULT '',
    [League]              NVARCHAR(10)  COLLATE NOCASE NULL DEFAULT '',
    [TelH]                NVARCHAR(15)  COLLATE NOCASE NULL DEFAULT '',
    [TelW]                NVARCHAR(15)  COLLATE NOCASE NULL DEFAULT '',
    [Cell]                NVARCHAR(15)  COLLATE NOCASE NULL DEFAULT '',
    [Fax]                 NVARCHAR(15)  COLLATE NOCASE NULL DEFAULT '',
    [Email]               NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [Position]            NVARCHAR(50)  COLLATE NOCASE NULL DEFAULT '',
    [Latitude]            NUMERIC       NULL DEFAULT 0,
    [Longitude]           NUMERIC       NULL DEFAULT 0,
    [BenzingLiveUserName] NVARCHAR(50)  COLLATE NOCASE NULL DEFAULT '',
    [BenzingLivePW]       NVARCHAR(30)  COLLATE NOCASE NULL DEFAULT '',
    CONSTRAINT [PK_Members] PRIMARY KEY ([MemberNo], [LoftName]),
    CONSTRAINT [UQ_Members_MemberNo] UNIQUE ([MemberNo]),
    CONSTRAINT [UQ_Members_LoftName] UNIQUE ([LoftName])
);

CREATE TABLE IF NOT EXISTS [Birds] (
    [MemberNo]  NVARCHAR(5)  COLLATE NOCASE NOT NULL,
    [RingNo]    NVARCHAR(10) COLLATE NOCASE NULL,
    [RingNoVal] INT          NOT NULL,
    [Letters]   NVARCHAR(10) COLLATE NOCASE NOT NULL,
    [Year]      NVARCHAR(10) COLLATE NOCASE NOT NULL,
    [Colour]    NVARCHAR(10) COLLATE NOCASE NULL,
    [Sex]       NVARCHAR(5)  COLLATE NOCASE NULL,
    CONSTRAINT [PK_Birds] PRIMARY KEY ([MemberNo], [RingNoVal], [Letters], [Year])
    -- relation FK_Members_Birds: [MemberNo] -> [Members]([MemberNo]) (relation only in DataSet1, not enforced here)
);

CREATE TABLE IF NOT EXISTS [RacePoints] (
    [RacePointName] NVARCHAR(100) COLLATE NOCASE NOT NULL,
    [Latitude]      NUMERIC       NULL DEFAULT 0,
    [Longitude]     NUMERIC       NULL DEFAULT 0,
    CONSTRAINT [PK_RacePoints] PRIMARY KEY ([RacePointName])
);

CREATE TABLE IF NOT EXISTS [RaceProgram] (
    [RaceName]  NVARCHAR(100) COLLATE NOCASE NOT NULL,
    [RacePoint] NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [Category]  NVARCHAR(50)  COLLATE NOCASE NULL DEFAULT '',
    [RaceType]  NVARCHAR(20)  COLLATE NOCASE NULL,
    [RaceNo]    INT           NULL,
    [S1]        NVARCHAR(30)  COLLATE NOCASE NULL DEFAULT '',
    [S2]        NVARCHAR(30)  COLLATE NOCASE NULL DEFAULT '',
    [S3]        NVARCHAR(30)  COLLATE NOCASE NULL DEFAULT '',
    [S4]        NVARCHAR(30)  COLLATE NOCASE NULL DEFAULT '',
    CONSTRAINT [PK_RaceProgram] PRIMARY KEY ([RaceName])
);

CREATE TABLE IF NOT EXISTS [Schemes] (
    [Organisation]    NVARCHAR(100) COLLATE NOCASE NOT NULL,
    [MaxPoints]       INT           NULL,
    [FirstBirdCounts] BIT           NULL DEFAULT 0,
    [AllBird]         BIT           NULL DEFAULT 0,
    [SingleBird]      BIT           NULL DEFAULT 0,
    CONSTRAINT [PK_Schemes] PRIMARY KEY ([Organisation])
);

CREATE TABLE IF NOT EXISTS [Participants] (
    [RaceName] NVARCHAR(100) COLLATE NOCASE NOT NULL,
    [Club]     NVARCHAR(50)  COLLATE NOCASE NOT NULL,
    [Members]  INT           NULL,
    [Birds]    INT           NULL,
    CONSTRAINT [PK_Participants] PRIMARY KEY ([RaceName], [Club])
    -- relation FK_RaceProgram_Participants: [RaceName] -> [RaceProgram]([RaceName]) (not enforced)
);

CREATE TABLE IF NOT EXISTS [ClockDetail] (
    [RaceName]      NVARCHAR(100) COLLATE NOCASE NOT NULL,
    [ReleaseDT]     DATETIME      NOT NULL,
    [ClockStartDT]  DATETIME      NOT NULL,
    [ClockStopDT]   DATETIME      NOT NULL,
    [BirdClockDate] DATETIME      NOT NULL,
    [NightHours]    DATETIME      NOT NULL,
    CONSTRAINT [PK_ClockDetail] PRIMARY KEY ([RaceName], [ReleaseDT], [ClockStartDT], [ClockStopDT], [BirdClockDate], [NightHours])
    -- relation FK_RaceProgram_ClockDetail: [RaceName] -> [RaceProgram]([RaceName]) (not enforced)
);

CREATE TABLE IF NOT EXISTS [RaceResults] (
    [RaceName]     NVARCHAR(100) COLLATE NOCASE NOT NULL,
    [MemberNo]     NVARCHAR(5)   COLLATE NOCASE NOT NULL,
    [LoftName]     NVARCHAR(50)  COLLATE NOCASE NULL,
    [RingNo]       NVARCHAR(10)  COLLATE NOCASE NOT NULL,
    [Letters]      NVARCHAR(10)  COLLATE NOCASE NOT NULL,
    [Year]         NVARCHAR(10)  COLLATE NOCASE NOT NULL,
    [Colour]       NVARCHAR(10)  COLLATE NOCASE NULL,
    [Sex]          NVARCHAR(5)   COLLATE NOCASE NULL,
    [Club]         NVARCHAR(20)  COLLATE NOCASE NULL,
    [Union]        NVARCHAR(100) COLLATE NOCASE NULL,
    [Fed]          NVARCHAR(100) COLLATE NOCASE NULL,
    [Combine1]     NVARCHAR(100) COLLATE NOCASE NULL,
    [Combine2]     NVARCHAR(100) COLLATE NOCASE NULL,
    [League]       NVARCHAR(20)  COLLATE NOCASE NULL,
    [Velocity]     NUMERIC       NULL,
    [Distance]     INT           NULL,
    [Variation]    INT           NULL,
    [ReleaseDT]    DATETIME      NULL,
    [ClockStartDT] DATETIME      NULL,
    [ClockStopDT]  DATETIME      NULL,
    [BirdClockDT]  DATETIME      NULL,
    [DarkHours]    DATETIME      NULL,
    [ClubPools]    NVARCHAR(50)  COLLATE NOCASE NULL,
    [FedPools]     NVARCHAR(50)  COLLATE NOCASE NULL,
    [UnionPools]   NVARCHAR(50)  COLLATE NOCASE NULL,
    [Special1]     BIT           NULL,
    [Special2]     BIT           NULL,
    [Special3]     BIT           NULL,
    [Special4]     BIT           NULL,
    [ClubSpecial]  BIT           NULL,
    CONSTRAINT [PK_RaceResults] PRIMARY KEY ([RaceName], [MemberNo], [RingNo], [Letters], [Year])
    -- relation FK_RaceProgram_RaceResults: [RaceName] -> [RaceProgram]([RaceName]) (not enforced)
);

CREATE TABLE IF NOT EXISTS [TruckRaceProgram] (
    [RaceName]  NVARCHAR(100) COLLATE NOCASE NOT NULL,
    [RacePoint] NVARCHAR(100) COLLATE NOCASE NULL DEFAULT '',
    [Category]  NVARCHAR(50)  COLLATE NOCASE NULL DEFAULT '',
    [ReleaseDT] DATETIME      NULL,
    [RaceNo]    INT           NULL,
    [Race1]     NVARCHAR(30)  COLLATE NOCASE NULL DEFAULT '',
    [Race2]     NVARCHAR(30)  COLLATE NOCASE NULL DEFAULT '',
    [S3]        NVARCHAR(30)  COLLATE NOCASE NULL DEFAULT '',
    [S4]        NVARCHAR(30)  COLLATE NOCASE NULL DEFAULT '',
    CONSTRAINT [PK_TruckRaceProgram] PRIMARY KEY ([RaceName])
);

CREATE TABLE IF NOT EXISTS [ClubLimits] (
    [ClubName] NVARCHAR(100) COLLATE NOCASE NOT NULL,
    [Limit]    SMALLINT      NULL,
    CONSTRAINT [PK_ClubLimits] PRIMARY KEY ([ClubName])
);

-- UnionInfo holds one row: the program reads its first row all over. A placeholder until the union name is set;
-- the columns that the program reads get plain values, not NULL.
INSERT OR IGNORE INTO [UnionInfo] ([UnionName], [SecPerHour], [UnionAbrev], [DarkHoursLat], [DarkHoursLong], [MinAfterSunset], [MinBeforeSunrise], [UTCtime], [Pool1], [Pool2], [Pool3], [Pool4], [Pool5])
    VALUES ('Not Set', 0, '', 0, 0, 0, 0, 0, '', '', '', '', '');
