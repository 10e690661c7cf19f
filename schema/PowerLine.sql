-- PowerLine.mdb: 電力線 (dsDataMainte.PowerLineData).
CREATE TABLE PowerLineData (
  [Key] INTEGER PRIMARY KEY AUTOINCREMENT,
  [No] INT,
  [種別] TEXT,
  [サイズ] INT,
  [弾性係数_CGS] NUMERIC,
  [弾性係数_SI] NUMERIC,
  [線膨張係数] NUMERIC,
  [合計断面積] NUMERIC,
  [直径] NUMERIC,
  [重量] NUMERIC,
  [張力_CGS] INT,
  [張力_SI] NUMERIC
);
