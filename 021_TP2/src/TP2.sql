-- TP2.mdb: furniture boxes (ordinary and with doors), their production lots, the lots' contents
-- and times, and TP2's three calculation queries (as views). Dimensions in millimetres.
CREATE TABLE [Dimensions caisses ordinaires] (
  [Numéro du meuble] TEXT(8) PRIMARY KEY NOT NULL,
  [Nombre de tiroirs] SMALLINT,
  [Longueur] INTEGER,
  [Profondeur] INTEGER,
  [Hauteur] INTEGER,
  [Facteur de correction] DECIMAL
);
CREATE TABLE [Dimensions caisses à porte] (
  [Numéro du meuble] TEXT(8) PRIMARY KEY NOT NULL,
  [Nombre de tiroirs] SMALLINT,
  [Nombre de portes] SMALLINT,
  [Longueur] INTEGER,
  [Profondeur] INTEGER,
  [Hauteur] INTEGER,
  [Facteur de correction] DECIMAL,
  [Hauteur de la porte] INTEGER,
  [Longueur de la porte] INTEGER,
  [Nombre de surfaces finies] SMALLINT,
  [Longueur des tablettes] INTEGER,
  [Profondeur des tablettes] INTEGER
);
CREATE TABLE [Numéro lot caisses ordi] (
  [Numéro de lot] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Date désirée] DATETIME
);
CREATE TABLE [Numéro lot caisses portes] (
  [Numéro du lot] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Date désirée] DATETIME
);
CREATE TABLE [Efficacité production lots ordinaires] (
  [Numéro de lot] INTEGER PRIMARY KEY NOT NULL,
  [Temps réel] INTEGER
);
CREATE TABLE [Efficacité production lots portes] (
  [Numéro lot] INTEGER PRIMARY KEY NOT NULL,
  [Temps réel] INTEGER
);
CREATE TABLE [Description des lots ordinaires] (
  [Numéro de lot] INTEGER NOT NULL,
  [Numéro de meuble] TEXT(8) NOT NULL,
  [Quantité groupe 1] SMALLINT,
  [Quantité groupe 2] SMALLINT,
  [Quantité groupe 3] SMALLINT,
  [Quantité groupe 4] SMALLINT,
  PRIMARY KEY ([Numéro de lot], [Numéro de meuble])
);
CREATE TABLE [Description des lots portes] (
  [Numéro lot] INTEGER NOT NULL,
  [Numéro meuble] TEXT(8) NOT NULL,
  [Quantité groupe 1] SMALLINT,
  [Quantité groupe 2] SMALLINT,
  [Quantité groupe 3] SMALLINT,
  [Quantité groupe 4] SMALLINT,
  PRIMARY KEY ([Numéro lot], [Numéro meuble])
);

-- Outer surface of a box: its six faces, times the correction factor.
CREATE VIEW [Calcul surface caisses ordinaires] AS
SELECT [Numéro du meuble], [Longueur], [Profondeur], [Hauteur], [Facteur de correction],
  ROUND(2.0 * ([Longueur] * [Profondeur] + [Longueur] * [Hauteur] + [Profondeur] * [Hauteur])
        / 1000000 * [Facteur de correction], 3) AS [SurfaceExt (m2)]
FROM [Dimensions caisses ordinaires];

-- Boxes with a door: outer surface plus both faces of the door, times the correction factor;
-- inner surface: the finished shelf surfaces.
CREATE VIEW [Calcul surfaces caisses à porte] AS
SELECT [Numéro du meuble], [Longueur], [Profondeur], [Hauteur], [Facteur de correction],
  [Hauteur de la porte], [Longueur de la porte], [Nombre de surfaces finies],
  [Longueur des tablettes], [Profondeur des tablettes],
  ROUND((2.0 * ([Longueur] * [Profondeur] + [Longueur] * [Hauteur] + [Profondeur] * [Hauteur])
         + 2.0 * [Hauteur de la porte] * [Longueur de la porte])
        / 1000000 * [Facteur de correction], 3) AS [SurfaceExt (m2)],
  ROUND(1.0 * [Nombre de surfaces finies] * [Longueur des tablettes] * [Profondeur des tablettes]
        / 1000000, 3) AS [SurfaceInt (m2)]
FROM [Dimensions caisses à porte];

-- Time of an ordinary lot: for each of its boxes, the quantities of the four groups times the
-- box's outer surface, summed per lot.
CREATE VIEW [Calcul temps lot ordinaire] AS
SELECT [Numéro de lot], ROUND(SUM([Temps total]), 3) AS [SommeDeTemps total]
FROM (SELECT d.[Numéro de lot],
        (d.[Quantité groupe 1] + d.[Quantité groupe 2] + d.[Quantité groupe 3] + d.[Quantité groupe 4])
        * s.[SurfaceExt (m2)] AS [Temps total]
      FROM [Description des lots ordinaires] AS d
      JOIN [Calcul surface caisses ordinaires] AS s ON s.[Numéro du meuble] = d.[Numéro de meuble])
GROUP BY [Numéro de lot];

INSERT INTO [Dimensions caisses ordinaires] VALUES ('10000001', 2, 600, 500, 700, 1.1);
INSERT INTO [Dimensions caisses ordinaires] VALUES ('10000002', 3, 800, 450, 900, 1);
INSERT INTO [Dimensions caisses ordinaires] VALUES ('10000003', 4, 1200, 500, 800, 1.25);

INSERT INTO [Dimensions caisses à porte] VALUES ('20000001', 0, 2, 900, 400, 1800, 1.2, 1700, 850, 4, 860, 380);
INSERT INTO [Dimensions caisses à porte] VALUES ('20000002', 2, 1, 600, 450, 900, 1, 700, 550, 2, 560, 420);

INSERT INTO [Numéro lot caisses ordi] VALUES (1, '2006-03-15');
INSERT INTO [Numéro lot caisses ordi] VALUES (2, '2006-04-01');
INSERT INTO [Numéro lot caisses ordi] VALUES (3, '2006-04-20');

INSERT INTO [Numéro lot caisses portes] VALUES (1, '2006-03-20');
INSERT INTO [Numéro lot caisses portes] VALUES (2, '2006-05-02');

INSERT INTO [Efficacité production lots ordinaires] VALUES (1, 120);
INSERT INTO [Efficacité production lots ordinaires] VALUES (2, 95);

INSERT INTO [Efficacité production lots portes] VALUES (1, 210);
INSERT INTO [Efficacité production lots portes] VALUES (2, 150);

INSERT INTO [Description des lots ordinaires] VALUES (1, '10000001', 5, 3, 0, 2);
INSERT INTO [Description des lots ordinaires] VALUES (1, '10000002', 2, 0, 1, 0);
INSERT INTO [Description des lots ordinaires] VALUES (2, '10000003', 4, 4, 2, 1);
INSERT INTO [Description des lots ordinaires] VALUES (3, '10000001', 1, 1, 1, 1);

INSERT INTO [Description des lots portes] VALUES (1, '20000001', 2, 1, 0, 0);
INSERT INTO [Description des lots portes] VALUES (2, '20000002', 3, 2, 1, 1);
