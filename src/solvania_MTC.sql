-- solvania_MTC.mdb (setting ATLASConnectionString): the tables of welreVelv2DataSet.
-- The atlas content (meridians, points, diseases) is the user's data: no rows here.

CREATE TABLE [Busca] (
  [Código] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Doença] VARCHAR(255),
  [Sintomas] TEXT,
  [Protocolo] TEXT,
  [Obs1] TEXT,
  [Obs2] TEXT,
  [Obs3] TEXT
);

CREATE TABLE [MeridianoGERAL] (
  [Código] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Nome] VARCHAR(50),
  [Meridiano] VARCHAR(50),
  [FiguraGeral] BLOB,
  [FigDOGgeral] BLOB,
  [FigCATgeral] BLOB,
  [Obs1] TEXT,
  [Obs2] TEXT,
  [Obs3] TEXT,
  [Obs4] TEXT
);

CREATE TABLE [Pontos] (
  [Código] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Ponto] VARCHAR(10),
  [NomeChines] VARCHAR(50),
  [FigDOG] BLOB,
  [FiguraPonto] BLOB,
  [Localização] TEXT,
  [Função] TEXT,
  [FigCAT] BLOB,
  [LocalPET] TEXT,
  [FunçãoPET] TEXT,
  [InserçãoPET] TEXT,
  [ObsPET] TEXT,
  [Obs1] TEXT,
  [Obs2] TEXT,
  [Obs3] TEXT,
  [Obs4] TEXT,
  [Cód meridiano] INTEGER REFERENCES [MeridianoGERAL] ([Código])
);
