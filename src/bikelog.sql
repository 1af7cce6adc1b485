-- The tables of bikelog.mdb. Off Windows the OleDb stand-in (../stubs) runs this once to create
-- the database when the file is absent. The column types are the ones Jet would report, and the
-- stand-in reads them back typed: DATETIME as Date (stored as text yyyy-MM-dd HH:mm:ss), BIT as
-- Boolean, DOUBLE and REAL as Double, INTEGER and SMALLINT as whole numbers.

-- The display choices: one row, written by frmOptions. Initialized False sends the first start to
-- setup; the other values match the defaults in clsOptions.
CREATE TABLE tblWhat2Show (
    Imperial BIT,
    Gender TEXT(6),
    Weather BIT,
    Personal BIT,
    Terrain BIT,
    Power BIT,
    Cadence BIT,
    HeartRate BIT,
    Bike BIT,
    Calories BIT,
    Route BIT,
    Notes BIT,
    Initialized BIT
);
INSERT INTO tblWhat2Show VALUES (True, 'Male', False, False, False, False, False, False, False, False, False, False, False);

-- Road rides (RoadDataSet).
CREATE TABLE tblLogRoad (
    RideDate DATETIME,
    Distance DOUBLE,
    AvgSpeed REAL,
    Purpose TEXT(10),
    Tempurature SMALLINT,
    Wind TEXT(10),
    Weather TEXT(50),
    Health TEXT(10),
    Effort TEXT(10),
    Weight DOUBLE,
    RestHr INTEGER,
    Terrain TEXT(10),
    Climb INTEGER,
    Descent INTEGER,
    Altitude INTEGER,
    PowerAvg INTEGER,
    PowerMax INTEGER,
    CadenceAvg INTEGER,
    CadenceMax INTEGER,
    hrAvg INTEGER,
    hrMax INTEGER,
    hr90 DOUBLE,
    hr80 DOUBLE,
    hrLT80 DOUBLE,
    hr80Time TEXT(6),
    hr90Time TEXT(6),
    Bike TEXT(50),
    Calories SMALLINT,
    Route TEXT,
    Notes TEXT,
    KeyOrder INTEGER PRIMARY KEY AUTOINCREMENT,
    RideTime TEXT(8)
);

-- Off-road rides (OffRoadDataSet).
CREATE TABLE tblLogMountain (
    RideDate DATETIME,
    Distance DOUBLE,
    RideTime TEXT(8),
    AvgSpeed REAL,
    Purpose TEXT(10),
    Tempurature SMALLINT,
    Wind TEXT(10),
    Weather TEXT(50),
    Health TEXT(10),
    Effort TEXT(10),
    Weight DOUBLE,
    RestHr INTEGER,
    Terrain TEXT(10),
    Climb INTEGER,
    Descent INTEGER,
    Altitude INTEGER,
    PowerAvg INTEGER,
    PowerMax INTEGER,
    CadenceAvg INTEGER,
    CadenceMax INTEGER,
    hrAvg INTEGER,
    hrMax INTEGER,
    hr90 DOUBLE,
    hr80 DOUBLE,
    hrLT80 DOUBLE,
    hr80Time TEXT(8),
    hr90Time TEXT(8),
    Bike TEXT(50),
    Calories SMALLINT,
    Route TEXT,
    Notes TEXT,
    KeyOrder INTEGER PRIMARY KEY AUTOINCREMENT
);

-- Trainer sessions (TrainersDataSet).
CREATE TABLE trainers (
    RideDate DATETIME,
    Distance DOUBLE,
    RideTime TEXT(8),
    AvgSpeed DOUBLE,
    Purpose TEXT(10),
    Health TEXT(4),
    Effort TEXT(8),
    hrAvg INTEGER,
    hrLT80 INTEGER,
    hr80 INTEGER,
    hr90 INTEGER,
    Comments TEXT,
    hr90Time TEXT(6),
    hr80Time TEXT(6),
    Calories INTEGER,
    KeyOrder INTEGER PRIMARY KEY AUTOINCREMENT,
    hrMax INTEGER
);

-- Weight, pulse and blood pressure (PersonalDataSet).
CREATE TABLE personal (
    EnterDate DATETIME,
    Weight DOUBLE,
    Pulse DOUBLE,
    BloodPressure TEXT(7),
    KeyOrder INTEGER PRIMARY KEY AUTOINCREMENT
);

-- Routes (bikelogDataSet). No key: frmRoutes and the table adapter find a row by all three columns.
CREATE TABLE tblRoutes (
    DateAdded DATETIME,
    Miles DOUBLE,
    Route TEXT
);

-- Bicycles and their gearing (frmGearing). A bike's name may be saved again, replacing its row.
CREATE TABLE tblBikes (
    bike TEXT(50),
    WheelSize INTEGER,
    Chain1 INTEGER,
    Chain2 INTEGER,
    Chain3 INTEGER,
    Cog1 INTEGER,
    Cog2 INTEGER,
    Cog3 INTEGER,
    Cog4 INTEGER,
    Cog5 INTEGER,
    Cog6 INTEGER,
    Cog7 INTEGER,
    Cog8 INTEGER,
    Cog9 INTEGER,
    Cog10 INTEGER,
    Cog11 INTEGER
);
