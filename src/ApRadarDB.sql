CREATE TABLE [Items] (
    [ItemPK] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Rare] BIT NOT NULL,
    [Ex] BIT NOT NULL,
    [ItemName] NVARCHAR NOT NULL,
    [LongName] NVARCHAR NOT NULL,
    [Description] NVARCHAR NOT NULL,
    [ItemLevel] INT NOT NULL,
    [Slots] NVARCHAR NOT NULL,
    [Races] NVARCHAR NOT NULL,
    [Jobs] NVARCHAR NOT NULL,
    [MaxCharges] INT,
    [CastingTime] NVARCHAR,
    [UseDelay] NVARCHAR,
    [ReuseDelay] NVARCHAR,
    [Icon] NTEXT,
    [ItemID] INT
);

CREATE TABLE [Mobs] (
    [MobPK] INT NOT NULL PRIMARY KEY,
    [MobName] NVARCHAR(100) NOT NULL,
    [Family] NVARCHAR(255),
    [Job] NVARCHAR(100),
    [Zone] INT,
    [Aggressive] BIT,
    [Links] BIT,
    [NM] BIT,
    [FishedUp] BIT,
    [MinLevel] INT,
    [MaxLevel] INT,
    [DetectsSight] BIT,
    [DetectsSound] BIT,
    [DetectsMagic] BIT,
    [DetectsLowHP] BIT,
    [DetectsHealing] BIT,
    [TrueSight] BIT,
    [TrueSound] BIT,
    [TracksScent] BIT,
    [Weaknesses] NTEXT,
    [Resistances] NTEXT,
    [Immunities] NTEXT,
    [Stolen] NTEXT,
    [NPC] BIT,
    [Notes] NTEXT
);

CREATE TABLE [PC] (
    [ServerID] INT NOT NULL PRIMARY KEY,
    [PCName] NVARCHAR(255) NOT NULL,
    [Notes] NTEXT
);

CREATE TABLE [Synths] (
    [SynthID] INT NOT NULL PRIMARY KEY,
    [SynthType] INT,
    [KeyItem] NVARCHAR(255),
    [Inscribe] BIT NOT NULL,
    [Alchemy] INT,
    [Bonecraft] INT,
    [Clothcraft] INT,
    [Cooking] INT,
    [Goldsmithing] INT,
    [Leathercraft] INT,
    [Smithing] INT,
    [Woodworking] INT,
    [Crystal] INT,
    [HQCrystal] INT,
    [Ingredient1] INT,
    [Ingredient2] INT,
    [Ingredient3] INT,
    [Ingredient4] INT,
    [Ingredient5] INT,
    [Ingredient6] INT,
    [Ingredient7] INT,
    [Ingredient8] INT,
    [HQ0] INT,
    [HQ1] INT,
    [HQ2] INT,
    [HQ3] INT,
    [HQ0Quantity] INT,
    [HQ1Quantity] INT,
    [HQ2Quantity] INT,
    [HQ3Quantity] INT
);

CREATE TABLE [ToD] (
    [ServerID] INT NOT NULL PRIMARY KEY,
    [IsDead] BIT NOT NULL,
    [ToD] DATETIME,
    [Zone] INT NOT NULL
);
