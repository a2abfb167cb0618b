-- Base de données de l'Entreprise Modèle ltée (entreprise.mdb): sept tables et quatre requêtes.
CREATE TABLE [clients] ([N° client] INTEGER PRIMARY KEY, [Nom] VARCHAR(30), [Ville] VARCHAR(30));
CREATE TABLE [vendeurs] ([N° vendeur] INTEGER PRIMARY KEY, [Nom] VARCHAR(30), [Prénom] VARCHAR(30));
CREATE TABLE [produits] ([N° produit] INTEGER PRIMARY KEY, [Description] VARCHAR(50), [Prix coûtant] DOUBLE);
CREATE TABLE [calibration] ([N° calibration] INTEGER PRIMARY KEY, [Description] VARCHAR(50), [Coût] DOUBLE);
CREATE TABLE [produits calibrés] ([N° produit calibré] INTEGER PRIMARY KEY,
  [N° produit] INTEGER REFERENCES [produits], [N° calibration] INTEGER REFERENCES [calibration]);
CREATE TABLE [commandes] ([N° commande] INTEGER PRIMARY KEY, [N° client] INTEGER REFERENCES [clients],
  [N° vendeur] INTEGER REFERENCES [vendeurs], [Date commande] DATETIME);
CREATE TABLE [détails commande] ([N° commande] INTEGER REFERENCES [commandes], [N° produit] INTEGER REFERENCES [produits],
  [Quantité] INTEGER, [Prix de vente] DOUBLE, PRIMARY KEY ([N° commande], [N° produit]));

INSERT INTO [clients] VALUES (1, 'Dupuis', 'Montréal'), (2, 'Tremblay', 'Québec'), (3, 'Gagnon', 'Sherbrooke');
INSERT INTO [vendeurs] VALUES (1, 'Roy', 'Marc'), (2, 'Côté', 'Julie');
INSERT INTO [produits] VALUES (1, 'Vis', 0.25), (2, 'Écrou', 0.5), (3, 'Boulon', 1.5);
INSERT INTO [calibration] VALUES (1, 'Standard', 0.25), (2, 'Précision', 1);
INSERT INTO [produits calibrés] VALUES (1, 3, 1), (2, 3, 2), (3, 1, 2);
INSERT INTO [commandes] VALUES (1, 1, 1, '2024-03-04'), (2, 2, 2, '2024-03-11'), (3, 1, 2, '2024-04-02');
INSERT INTO [détails commande] VALUES (1, 1, 100, 0.5), (1, 3, 10, 2.75), (2, 2, 40, 1), (3, 3, 4, 3);

CREATE VIEW [Commandes des clients] AS
  SELECT c.[N° client], c.[Nom], o.[N° commande], o.[Date commande]
  FROM [clients] AS c INNER JOIN [commandes] AS o ON o.[N° client] = c.[N° client]
  ORDER BY c.[Nom], o.[N° commande];
CREATE VIEW [Profits selon les commandes] AS
  SELECT d.[N° commande], SUM(d.[Quantité] * d.[Prix de vente]) AS [Ventes],
    SUM(d.[Quantité] * p.[Prix coûtant]) AS [Coûts],
    SUM(d.[Quantité] * (d.[Prix de vente] - p.[Prix coûtant])) AS [Profit]
  FROM [détails commande] AS d INNER JOIN [produits] AS p ON p.[N° produit] = d.[N° produit]
  GROUP BY d.[N° commande];
CREATE VIEW [Prix coûtant des commandes détaillées] AS
  SELECT d.[N° commande], p.[Description], d.[Quantité], p.[Prix coûtant],
    d.[Quantité] * p.[Prix coûtant] AS [Prix coûtant total]
  FROM [détails commande] AS d INNER JOIN [produits] AS p ON p.[N° produit] = d.[N° produit]
  ORDER BY d.[N° commande], d.[N° produit];
CREATE VIEW [Coût unitaire de chaque produit calibré] AS
  SELECT pc.[N° produit calibré], p.[Description] AS [Produit], c.[Description] AS [Calibration],
    p.[Prix coûtant] + c.[Coût] AS [Coût unitaire]
  FROM ([produits calibrés] AS pc INNER JOIN [produits] AS p ON p.[N° produit] = pc.[N° produit])
    INNER JOIN [calibration] AS c ON c.[N° calibration] = pc.[N° calibration]
  ORDER BY pc.[N° produit calibré];
