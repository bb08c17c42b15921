-- The ZaldaLin database (SQLite): the five tables of the business layer.
CREATE TABLE [PropertyType] (
    [Id] INTEGER NOT NULL PRIMARY KEY,
    [Type] VARCHAR(80)
);

CREATE TABLE [PropertyGarageType] (
    [Id] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Type] VARCHAR(80)
);

CREATE TABLE [Property] (
    [Id] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Description] VARCHAR(100) NOT NULL,
    [LongDescription] TEXT,
    [Date] DATETIME,
    [PropertyTypeId] INTEGER NOT NULL REFERENCES [PropertyType]([Id]),
    [GarageTypeId] INTEGER REFERENCES [PropertyGarageType]([Id]),
    [AddressLine1] VARCHAR(100),
    [AddressLine2] VARCHAR(100),
    [City] VARCHAR(50),
    [State] CHAR(2),
    [Zip] VARCHAR(10),
    [SellerID] SMALLINT,
    [SellerTitle] VARCHAR(50),
    [SellerAddress1] VARCHAR(100),
    [SellerAddress2] VARCHAR(100),
    [SellerCity] VARCHAR(50),
    [SellerState] VARCHAR(50),
    [SellerZip] VARCHAR(10),
    [SellerCountry] VARCHAR(50),
    [SellerTelephone] VARCHAR(20),
    [SellerTelephone2] VARCHAR(20),
    [SellerFax] VARCHAR(20),
    [SellerEmail] VARCHAR(100),
    [SellerWebPage] VARCHAR(255),
    [AgentID] SMALLINT,
    [AgentTitle] VARCHAR(50),
    [AgentAddress1] VARCHAR(100),
    [AgentAddress2] VARCHAR(100),
    [AgentCity] VARCHAR(50),
    [AgentState] VARCHAR(50),
    [AgentZip] VARCHAR(10),
    [AgentCountry] VARCHAR(50),
    [AgentTelephone] VARCHAR(20),
    [AgentTelephone2] VARCHAR(20),
    [AgentFax] VARCHAR(20),
    [AgentEmail] VARCHAR(100),
    [AgentWebPage] VARCHAR(255),
    [Currency] VARCHAR(10),
    [ListPrice] MONEY,
    [RepairCosts] MONEY,
    [SalesPrice] MONEY,
    [Style] VARCHAR(50),
    [SiteView] VARCHAR(50),
    [SquareFeet] FLOAT,
    [Rooms] SMALLINT,
    [Bathrooms] SMALLINT,
    [Bedrooms] SMALLINT,
    [YearBuilt] SMALLINT,
    [Heat] VARCHAR(50),
    [Pool] BIT,
    [AirConditioning] BIT,
    [CompactorTrash] BIT,
    [Dishwasher] BIT,
    [Disposal] BIT,
    [Dryer] BIT,
    [Fireplace] BIT,
    [Freezer] BIT,
    [Intercom] BIT,
    [Microwave] BIT,
    [OvenRange] BIT,
    [Refrigerator] BIT,
    [StorageRoom] BIT,
    [TVCableDish] BIT,
    [Washer] BIT,
    [WasherSoftener] BIT,
    [Active] BIT,
    [Image1] BLOB,
    [Image2] BLOB,
    [Image3] BLOB,
    [Image4] BLOB,
    [Image5] BLOB,
    [SmallImage] BLOB
);

CREATE TABLE [PropertyPicture] (
    [Id] INTEGER NOT NULL PRIMARY KEY REFERENCES [Property]([Id]),
    [Picture1] BLOB,
    [Picture2] BLOB,
    [Picture3] BLOB,
    [Picture4] BLOB,
    [Picture5] BLOB,
    [Address] BLOB
);

CREATE TABLE [PropertyTask] (
    [Id] INTEGER NOT NULL REFERENCES [Property]([Id]),
    [TaskId] INTEGER PRIMARY KEY AUTOINCREMENT,
    [TaskDescription] VARCHAR(255),
    [Date] DATETIME
);
