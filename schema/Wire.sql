-- Wire.mdb: ワイヤ・ロープ (dsDataMainte.WireRopeData).
CREATE TABLE WireData (
  [Key] INTEGER PRIMARY KEY AUTOINCREMENT,
  [No] INT,
  [種別] TEXT,
  [線種] INT,
  [径] NUMERIC,
  [上層素線径] NUMERIC,
  [計算断面積] NUMERIC,
  [切断荷重_SI] NUMERIC,
  [切断荷重_CGS] NUMERIC,
  [単位重量] NUMERIC
);
