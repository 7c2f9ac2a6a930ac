-- solvania_MTC_S.mdb (setting ATLAS_MTC_SConnectionString): the table of _ATLAS_MTC_SDataSet.
-- All columns are text; DTI is hashed as its displayed text, so it must come back exactly as it was written.
CREATE TABLE [Usuario] (
  [Código] INTEGER PRIMARY KEY AUTOINCREMENT,
  [NomeUsuario] TEXT(255),
  [S1] TEXT(255),
  [S2] TEXT(255),
  [S3] TEXT(255),
  [S4] TEXT(255),
  [S5] TEXT(255),
  [DV] TEXT(255),
  [DVH] TEXT(255),
  [DTU] TEXT(255),
  [DTI] TEXT(255),
  [DTH1] TEXT(255)
);
-- The one row every form binds at position 0. S1 "." = the password was never set; S5 and S3 are the forms'
-- hashes of the empty password with DTI empty. DV, DVH and DTU stay empty (not activated).
INSERT INTO [Usuario] ([S1], [S3], [S5], [DV], [DVH], [DTU], [DTI])
  VALUES ('.', '2iu9I2HkRim3Dk3gBSXrow==', '1B2M2Y8AsgTpgAmY7PhCfg==', '', '', '', '');
