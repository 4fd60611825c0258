-- Template database: the build turns this file into Initialize\newdb.cat (a SQLite file), which
-- basDatabase.issCreateNewDatabase copies to Data.mdb. The System.Data.OleDb stand-in in stubs/OleDb
-- reads it. Column types follow the Access ones: AutoNumber keys first, Long Integer (INTEGER),
-- Double (DOUBLE), Text (TEXT, compared without regard to case as Jet does), Yes/No (BIT, stored
-- as -1 and 0) and Date/Time (DATETIME, stored as 'yyyy-MM-dd HH:mm:ss'). Number and Yes/No
-- fields default to 0, as new Access fields do.

CREATE TABLE tblBowlers (
  BowlerID INTEGER PRIMARY KEY AUTOINCREMENT,
  BowlerName TEXT(50) COLLATE NOCASE,
  NickName TEXT(50) COLLATE NOCASE,
  Address TEXT(50) COLLATE NOCASE,
  City TEXT(50) COLLATE NOCASE,
  State TEXT(50) COLLATE NOCASE,
  Zip TEXT(50) COLLATE NOCASE,
  Phone TEXT(50) COLLATE NOCASE,
  Email TEXT(50) COLLATE NOCASE,
  CertificationNumber TEXT(50) COLLATE NOCASE,
  Average DOUBLE DEFAULT 0,
  Hand TEXT(50) COLLATE NOCASE,
  Skill TEXT(50) COLLATE NOCASE,
  Bowler BIT DEFAULT 0,
  AddressBook BIT DEFAULT 0
);

CREATE TABLE tblHouses (
  HouseID INTEGER PRIMARY KEY AUTOINCREMENT,
  HouseName TEXT(50) COLLATE NOCASE,
  Address TEXT(50) COLLATE NOCASE,
  City TEXT(50) COLLATE NOCASE,
  State TEXT(50) COLLATE NOCASE,
  Zip TEXT(50) COLLATE NOCASE,
  NumberLanes INTEGER DEFAULT 0,
  Owner TEXT(50) COLLATE NOCASE,
  Manager TEXT(50) COLLATE NOCASE,
  Phone TEXT(50) COLLATE NOCASE,
  WebPage TEXT(255) COLLATE NOCASE,
  AddressBook BIT DEFAULT 0
);

CREATE TABLE tblBowlerBalls (
  BowlerBallID INTEGER PRIMARY KEY AUTOINCREMENT,
  BowlerID INTEGER DEFAULT 0,
  Manufacturer TEXT(50) COLLATE NOCASE,
  DateDrilled TEXT(25) COLLATE NOCASE,
  Model TEXT(50) COLLATE NOCASE,
  DrillerName TEXT(50) COLLATE NOCASE,
  Color TEXT(50) COLLATE NOCASE,
  DrillingCost DOUBLE DEFAULT 0,
  FingerType TEXT(50) COLLATE NOCASE,
  BallCost DOUBLE DEFAULT 0,
  Weight DOUBLE DEFAULT 0,
  SerialNumber TEXT(50) COLLATE NOCASE,
  PurchasedAt TEXT(50) COLLATE NOCASE
);

CREATE TABLE tblPatterns (
  PatternID INTEGER PRIMARY KEY AUTOINCREMENT,
  PatternName TEXT(50) COLLATE NOCASE,
  Description TEXT(50) COLLATE NOCASE,
  OilLength TEXT(50) COLLATE NOCASE,
  OilWeight TEXT(50) COLLATE NOCASE
);

CREATE TABLE tblPractices (
  PracticeID INTEGER PRIMARY KEY AUTOINCREMENT,
  HouseID INTEGER DEFAULT 0,
  BowlerID INTEGER DEFAULT 0,
  BallID INTEGER DEFAULT 0,
  PracticeDate DATETIME,
  Description TEXT(50) COLLATE NOCASE,
  Status TEXT(50) COLLATE NOCASE,
  LaneNos TEXT(50) COLLATE NOCASE,
  LaneCondition TEXT(50) COLLATE NOCASE,
  WantedAvg DOUBLE DEFAULT 0,
  NumberOfGames INTEGER DEFAULT 0,
  EntryFeeCost DOUBLE DEFAULT 0,
  EntryFeeWon DOUBLE DEFAULT 0,
  BracketsCost DOUBLE DEFAULT 0,
  BracketsWon DOUBLE DEFAULT 0,
  SidePotsCost DOUBLE DEFAULT 0,
  SidePotsWon DOUBLE DEFAULT 0,
  Comments TEXT(255) COLLATE NOCASE,
  PatternID INTEGER DEFAULT 0,
  OilLength TEXT(50) COLLATE NOCASE,
  MotelCosts DOUBLE DEFAULT 0,
  ScoreStyle INTEGER DEFAULT 0,
  FoodCosts DOUBLE DEFAULT 0,
  DryCleaning DOUBLE DEFAULT 0,
  Gas DOUBLE DEFAULT 0,
  Equipment DOUBLE DEFAULT 0,
  OtherCosts DOUBLE DEFAULT 0
);

CREATE TABLE tblLeagues (
  LeagueID INTEGER PRIMARY KEY AUTOINCREMENT,
  BowlerID INTEGER DEFAULT 0,
  HouseID INTEGER DEFAULT 0,
  LeagueName TEXT(50) COLLATE NOCASE,
  Status TEXT(50) COLLATE NOCASE,
  StartDate DATETIME,
  EndDate DATETIME,
  WantedAvg DOUBLE DEFAULT 0,
  GamesPerSet INTEGER DEFAULT 0,
  TeamName TEXT(50) COLLATE NOCASE,
  Member1 TEXT(50) COLLATE NOCASE,
  Member2 TEXT(50) COLLATE NOCASE,
  Member3 TEXT(50) COLLATE NOCASE,
  Member4 TEXT(50) COLLATE NOCASE
);

CREATE TABLE tblLeagueDays (
  LeagueDayID INTEGER PRIMARY KEY AUTOINCREMENT,
  LeagueID INTEGER DEFAULT 0,
  BallID INTEGER DEFAULT 0,
  PlayDate DATETIME,
  Lanes TEXT(50) COLLATE NOCASE,
  LaneCondition TEXT(50) COLLATE NOCASE,
  Comments TEXT(255) COLLATE NOCASE,
  PointsWon DOUBLE DEFAULT 0,
  PointsLost DOUBLE DEFAULT 0,
  EntryFeeCost DOUBLE DEFAULT 0,
  EntryFeeWon DOUBLE DEFAULT 0,
  BracketsCost DOUBLE DEFAULT 0,
  BracketsWon DOUBLE DEFAULT 0,
  SidePotsCost DOUBLE DEFAULT 0,
  SidePotsWon DOUBLE DEFAULT 0,
  PatternID INTEGER DEFAULT 0,
  ScoreStyle INTEGER DEFAULT 0,
  OilLength TEXT(50) COLLATE NOCASE,
  MotelCosts DOUBLE DEFAULT 0,
  FoodCosts DOUBLE DEFAULT 0,
  DryCleaning DOUBLE DEFAULT 0,
  Gas DOUBLE DEFAULT 0,
  Equipment DOUBLE DEFAULT 0,
  OtherCosts DOUBLE DEFAULT 0
);

CREATE TABLE tblTournaments (
  TournamentID INTEGER PRIMARY KEY AUTOINCREMENT,
  BowlerID INTEGER DEFAULT 0,
  TournamentName TEXT(50) COLLATE NOCASE,
  Status TEXT(50) COLLATE NOCASE,
  StartDate DATETIME,
  EndDate DATETIME,
  WantedAvg DOUBLE DEFAULT 0,
  GamesPerSet INTEGER DEFAULT 0,
  TeamName TEXT(50) COLLATE NOCASE,
  Member1 TEXT(50) COLLATE NOCASE,
  Member2 TEXT(50) COLLATE NOCASE,
  Member3 TEXT(50) COLLATE NOCASE,
  Member4 TEXT(50) COLLATE NOCASE
);

CREATE TABLE tblTournamentDays (
  TournamentDayID INTEGER PRIMARY KEY AUTOINCREMENT,
  TournamentID INTEGER DEFAULT 0,
  HouseID INTEGER DEFAULT 0,
  BallID INTEGER DEFAULT 0,
  PlayDate DATETIME,
  Lanes TEXT(50) COLLATE NOCASE,
  LaneCondition TEXT(50) COLLATE NOCASE,
  Comments TEXT(255) COLLATE NOCASE,
  PointsWon DOUBLE DEFAULT 0,
  PointsLost DOUBLE DEFAULT 0,
  EntryFeeCost DOUBLE DEFAULT 0,
  EntryFeeWon DOUBLE DEFAULT 0,
  BracketsCost DOUBLE DEFAULT 0,
  BracketsWon DOUBLE DEFAULT 0,
  SidePotsCost DOUBLE DEFAULT 0,
  SidePotsWon DOUBLE DEFAULT 0,
  NumberOfGames INTEGER DEFAULT 0,
  PatternID INTEGER DEFAULT 0,
  ScoreStyle INTEGER DEFAULT 0,
  OilLength TEXT(50) COLLATE NOCASE,
  MotelCosts DOUBLE DEFAULT 0,
  FoodCosts DOUBLE DEFAULT 0,
  DryCleaning DOUBLE DEFAULT 0,
  Gas DOUBLE DEFAULT 0,
  Equipment DOUBLE DEFAULT 0,
  OtherCosts DOUBLE DEFAULT 0
);

-- LeagueID holds a LeagueDayID and TournamentID a TournamentDayID.
CREATE TABLE tblGames (
  GameID INTEGER PRIMARY KEY AUTOINCREMENT,
  GameNo INTEGER DEFAULT 0,
  PracticeID INTEGER DEFAULT 0,
  LeagueID INTEGER DEFAULT 0,
  TournamentID INTEGER DEFAULT 0,
  ScoreStyle INTEGER DEFAULT 0,
  Frame1x1 TEXT(1) COLLATE NOCASE, Frame1x2 TEXT(1) COLLATE NOCASE, Frame1Pins TEXT(50) COLLATE NOCASE,
  Frame2x1 TEXT(1) COLLATE NOCASE, Frame2x2 TEXT(1) COLLATE NOCASE, Frame2Pins TEXT(50) COLLATE NOCASE,
  Frame3x1 TEXT(1) COLLATE NOCASE, Frame3x2 TEXT(1) COLLATE NOCASE, Frame3Pins TEXT(50) COLLATE NOCASE,
  Frame4x1 TEXT(1) COLLATE NOCASE, Frame4x2 TEXT(1) COLLATE NOCASE, Frame4Pins TEXT(50) COLLATE NOCASE,
  Frame5x1 TEXT(1) COLLATE NOCASE, Frame5x2 TEXT(1) COLLATE NOCASE, Frame5Pins TEXT(50) COLLATE NOCASE,
  Frame6x1 TEXT(1) COLLATE NOCASE, Frame6x2 TEXT(1) COLLATE NOCASE, Frame6Pins TEXT(50) COLLATE NOCASE,
  Frame7x1 TEXT(1) COLLATE NOCASE, Frame7x2 TEXT(1) COLLATE NOCASE, Frame7Pins TEXT(50) COLLATE NOCASE,
  Frame8x1 TEXT(1) COLLATE NOCASE, Frame8x2 TEXT(1) COLLATE NOCASE, Frame8Pins TEXT(50) COLLATE NOCASE,
  Frame9x1 TEXT(1) COLLATE NOCASE, Frame9x2 TEXT(1) COLLATE NOCASE, Frame9Pins TEXT(50) COLLATE NOCASE,
  Frame10x1 TEXT(1) COLLATE NOCASE, Frame10x2 TEXT(1) COLLATE NOCASE, Frame10x3 TEXT(1) COLLATE NOCASE,
  Frame10Pins TEXT(50) COLLATE NOCASE,
  Score INTEGER DEFAULT 0,
  Pin1Perc DOUBLE DEFAULT 0, Pin2Perc DOUBLE DEFAULT 0, Pin3Perc DOUBLE DEFAULT 0, Pin4Perc DOUBLE DEFAULT 0,
  Pin5Perc DOUBLE DEFAULT 0, Pin6Perc DOUBLE DEFAULT 0, Pin7Perc DOUBLE DEFAULT 0, Pin8Perc DOUBLE DEFAULT 0,
  Pin9Perc DOUBLE DEFAULT 0, Pin10Perc DOUBLE DEFAULT 0
);

CREATE TABLE tblFrames (
  FrameID INTEGER PRIMARY KEY AUTOINCREMENT,
  GameID INTEGER DEFAULT 0,
  BallID INTEGER DEFAULT 0,
  FrameNo INTEGER DEFAULT 0,
  Ball1 TEXT(50) COLLATE NOCASE,
  Ball2 TEXT(50) COLLATE NOCASE,
  Ball3 TEXT(50) COLLATE NOCASE,
  FrameScore INTEGER,
  Ball1PinsMissed INTEGER DEFAULT 0,
  Ball2PinsMissed INTEGER DEFAULT 0,
  Ball3PinsMissed INTEGER DEFAULT 0,
  Split BIT DEFAULT 0,
  Ball1Speed DOUBLE DEFAULT 0,
  Ball2Speed DOUBLE DEFAULT 0,
  TargetArea INTEGER DEFAULT 0,
  TargetBoard INTEGER DEFAULT 0,
  TargetResult INTEGER DEFAULT 0,
  FeetBoard INTEGER DEFAULT 0,
  Notes TEXT(255) COLLATE NOCASE,
  LaneNo INTEGER DEFAULT 0,
  PocketHit BIT DEFAULT 0,
  UseTargetArea BIT DEFAULT 0,
  UseFeetStart BIT DEFAULT 0,
  UseBallSpeed BIT DEFAULT 0,
  UseBallSelection BIT DEFAULT 0
);

CREATE TABLE tblNotes (
  NoteID INTEGER PRIMARY KEY AUTOINCREMENT,
  Note TEXT(255) COLLATE NOCASE
);

CREATE TABLE tblAwardScores (
  AwardScoreID INTEGER PRIMARY KEY AUTOINCREMENT,
  AwardScore INTEGER DEFAULT 0,
  GameOrSeries INTEGER DEFAULT 0,
  AwardText TEXT(255) COLLATE NOCASE
);

CREATE TABLE tblGlobalSettings (
  GlobalSettingID INTEGER PRIMARY KEY AUTOINCREMENT,
  Type TEXT(50) COLLATE NOCASE,
  TypeName TEXT(50) COLLATE NOCASE,
  Label TEXT(50) COLLATE NOCASE,
  ValueString TEXT(255) COLLATE NOCASE,
  ValueLong INTEGER,
  ValueDouble DOUBLE,
  ValueDate DATETIME,
  ValueBoolean BIT DEFAULT 0,
  ValueObject TEXT COLLATE NOCASE
);

CREATE TABLE tblReports (
  ReportID INTEGER PRIMARY KEY AUTOINCREMENT,
  ReportName TEXT(50) COLLATE NOCASE,
  Description TEXT(50) COLLATE NOCASE,
  DisplayName TEXT(50) COLLATE NOCASE,
  Practice BIT DEFAULT 0,
  League BIT DEFAULT 0,
  Tournament BIT DEFAULT 0
);

CREATE TABLE tblReportFields (
  ReportFieldID INTEGER PRIMARY KEY AUTOINCREMENT,
  ReportID INTEGER DEFAULT 0,
  FieldName TEXT(50) COLLATE NOCASE,
  DisplayName TEXT(50) COLLATE NOCASE,
  OrderNo INTEGER DEFAULT 0
);

CREATE TABLE tblReportSelections (
  ReportSelectionID INTEGER PRIMARY KEY AUTOINCREMENT,
  ReportID INTEGER DEFAULT 0,
  FieldName TEXT(50) COLLATE NOCASE,
  Operator TEXT(50) COLLATE NOCASE,
  FieldValue TEXT(50) COLLATE NOCASE
);

CREATE TABLE tblReportSorts (
  ReportSortID INTEGER PRIMARY KEY AUTOINCREMENT,
  ReportID INTEGER DEFAULT 0,
  FieldName TEXT(50) COLLATE NOCASE,
  SortType BIT DEFAULT 0
);

-- The fields the report designer (frmReports) offers. FieldType picks how a criterion's value
-- is quoted; SQLSelect, when set, fills the criterion's value list (key column, then text).
CREATE TABLE tblReportFieldSelects (
  ReportFieldSelectID INTEGER PRIMARY KEY AUTOINCREMENT,
  DisplayName TEXT(50) COLLATE NOCASE,
  FieldName TEXT(50) COLLATE NOCASE,
  FieldType TEXT(50) COLLATE NOCASE,
  OrdNo INTEGER DEFAULT 0,
  SQLSelect TEXT(255) COLLATE NOCASE
);

INSERT INTO tblAwardScores (AwardScore, GameOrSeries, AwardText) VALUES
  (300, 1, 'Perfect Game'), (299, 1, 'Almost'), (298, 1, 'Almost'), (297, 1, '11 in a row'),
  (296, 1, '11 in a row'), (295, 1, '11 in a row'), (294, 1, '11 in a row'), (293, 1, '11 in a row'),
  (292, 1, '11 in a row'), (291, 1, '11 in a row'), (290, 1, '11 in a row'), (800, 1, ' Award Series'),
  (900, 1, 'Perfect Series');

-- Machine settings read through their 'Default' row until this machine has its own.
INSERT INTO tblGlobalSettings (Type, TypeName, Label, ValueString, ValueBoolean) VALUES
  ('Machine', 'Default', 'RegCode', NULL, 0),
  ('Machine', 'Default', 'RegName', NULL, 0),
  ('Machine', 'Default', 'RegAddress', NULL, 0),
  ('Machine', 'Default', 'ActivationCode', NULL, 0),
  ('Machine', 'Default', 'RegKey', NULL, 0),
  ('Machine', 'Default', 'ShowReportMsg', NULL, -1);

INSERT INTO tblReportFieldSelects (DisplayName, FieldName, FieldType, OrdNo, SQLSelect) VALUES
  ('Bowler', 'tblBowlers.BowlerID', 'INTEGER', 1, 'SELECT BowlerID, BowlerName FROM tblBowlers ORDER BY BowlerName'),
  ('Date', 'PlayDate', 'DATE', 2, NULL),
  ('Session', 'SessionName', 'VARCHAR', 3, NULL),
  ('Bowling Center', 'BowlingCenter', 'INTEGER', 4, 'SELECT HouseID, HouseName FROM tblHouses ORDER BY HouseName'),
  ('Ball', 'BowlerBallID', 'INTEGER', 5, 'SELECT BowlerBallID, Model FROM tblBowlerBalls ORDER BY Model'),
  ('Lanes', 'LaneNos', 'VARCHAR', 6, NULL),
  ('Status', 'Status', 'VARCHAR', 7, NULL),
  ('Wanted Average', 'WantedAvg', 'DOUBLE', 8, NULL),
  ('Number of Games', 'NumberOfGames', 'INTEGER', 9, NULL),
  ('Series', 'Series', 'INTEGER', 10, NULL),
  ('Average', 'Average', 'DOUBLE', 11, NULL),
  ('Points Won', 'PointsWon', 'DOUBLE', 12, NULL),
  ('Points Lost', 'PointsLost', 'DOUBLE', 13, NULL),
  ('Entry Fee Cost', 'EntryFeeCost', 'DOUBLE', 14, NULL),
  ('Entry Fee Won', 'EntryFeeWon', 'DOUBLE', 15, NULL),
  ('Brackets Cost', 'BracketsCost', 'DOUBLE', 16, NULL),
  ('Brackets Won', 'BracketsWon', 'DOUBLE', 17, NULL),
  ('Side Pots Cost', 'SidePotsCost', 'DOUBLE', 18, NULL),
  ('Side Pots Won', 'SidePotsWon', 'DOUBLE', 19, NULL),
  ('Total Spent', 'TotalSpent', 'DOUBLE', 20, NULL),
  ('Total Won', 'TotalWon', 'DOUBLE', 21, NULL),
  ('Comments', 'Comments', 'VARCHAR', 22, NULL),
  ('1 Pin %', 'Pin1Perc', 'DOUBLE', 23, NULL),
  ('2 Pin %', 'Pin2Perc', 'DOUBLE', 24, NULL),
  ('3 Pin %', 'Pin3Perc', 'DOUBLE', 25, NULL),
  ('4 Pin %', 'Pin4Perc', 'DOUBLE', 26, NULL),
  ('5 Pin %', 'Pin5Perc', 'DOUBLE', 27, NULL),
  ('6 Pin %', 'Pin6Perc', 'DOUBLE', 28, NULL),
  ('7 Pin %', 'Pin7Perc', 'DOUBLE', 29, NULL),
  ('8 Pin %', 'Pin8Perc', 'DOUBLE', 30, NULL),
  ('9 Pin %', 'Pin9Perc', 'DOUBLE', 31, NULL),
  ('10 Pin %', 'Pin10Perc', 'DOUBLE', 32, NULL);
