-- KinsenSekou.mdb: 緊線施工, the lines (dsDataMainte.KinsenSekouMaster) and their towers (KinsenSekou).
CREATE TABLE Master (
  [Key] INTEGER PRIMARY KEY AUTOINCREMENT,
  [LineName] TEXT,
  [ControlCode] TEXT
);
CREATE TABLE KinsenSekou (
  [Key] INTEGER PRIMARY KEY AUTOINCREMENT,
  [No] SMALLINT,
  [TettouNo] TEXT,
  [L1] NUMERIC,
  [L2] NUMERIC,
  [L3] NUMERIC,
  [L4] NUMERIC,
  [L5] NUMERIC,
  [L6] NUMERIC,
  [L7] NUMERIC,
  [e] NUMERIC,
  [B1] NUMERIC,
  [B2] NUMERIC,
  [B3] NUMERIC,
  [gaishi] INT,
  [curve] INT,
  [Shita1] INT,
  [Shita2] INT,
  [I1] NUMERIC,
  [I2] NUMERIC,
  [NoToNo] TEXT,
  [S] TEXT,
  [H] TEXT,
  [ControlCode] TEXT
);
