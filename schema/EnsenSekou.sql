-- EnsenSekou.mdb: 延線施工, the lines (dsDataMainte.EnsenSekouMaster) and their towers (EnsenSekou).
CREATE TABLE Master (
  [Key] INTEGER PRIMARY KEY AUTOINCREMENT,
  [LineName] TEXT,
  [ControlCode] TEXT
);
CREATE TABLE EnsenSekou (
  [Key] INTEGER PRIMARY KEY AUTOINCREMENT,
  [No] SMALLINT,
  [TettouNo] TEXT,
  [L1] TEXT,
  [L2] TEXT,
  [L3] TEXT,
  [Shita1] TEXT,
  [Shita2] TEXT,
  [NoToNo] TEXT,
  [H] TEXT,
  [S] TEXT,
  [a] TEXT,
  [b] TEXT,
  [ControlCode] TEXT
);
