-- COMPTOIR_V2000.MDB: the Access database of AppBDCOMPTOIRE (004/005) and connexionEmployeVS2015
-- (001/003), as SQLite. The two Access queries the forms read are views.
CREATE TABLE [Fournisseurs] (
    [N° fournisseur] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Société] VARCHAR(40) NOT NULL,
    [Contact] VARCHAR(30),
    [Fonction] VARCHAR(30),
    [Adresse] VARCHAR(60),
    [Ville] VARCHAR(15),
    [Région] VARCHAR(15),
    [Code postal] VARCHAR(10),
    [Pays] VARCHAR(15),
    [Téléphone] VARCHAR(24),
    [Fax] VARCHAR(24),
    [Page d'accueil] TEXT
);
INSERT INTO [Fournisseurs] ([Société], [Contact], [Fonction], [Adresse], [Ville], [Région], [Code postal], [Pays], [Téléphone], [Fax], [Page d'accueil]) VALUES
    ('Aux délices du Nord', 'Claire Martin', 'Directrice des achats', '12, rue des Moulins', 'Lille', NULL, '59000', 'France', '03.20.11.22.33', '03.20.11.22.34', NULL),
    ('Érablière Laurentienne', 'Jean Tremblay', 'Propriétaire', '45, chemin du Lac', 'Sainte-Adèle', 'Québec', 'J8B 1A1', 'Canada', '(450) 555-0199', NULL, NULL),
    ('Fromagerie des Alpes', 'Luc Favre', 'Représentant', '3, place du Marché', 'Annecy', NULL, '74000', 'France', '04.50.66.77.88', NULL, 'www.fromagerie-alpes.example');

CREATE TABLE [Messagers] (
    [N° messager] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Nom du messager] VARCHAR(40) NOT NULL,
    [Téléphone] VARCHAR(24)
);
INSERT INTO [Messagers] ([Nom du messager], [Téléphone]) VALUES
    ('Speedy Express', '(503) 555-9831'),
    ('United Package', '(503) 555-3199'),
    ('Federal Shipping', NULL);

CREATE TABLE [Catégories] (
    [Code catégorie] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Nom de catégorie] VARCHAR(15) NOT NULL,
    [Description] TEXT
);
INSERT INTO [Catégories] ([Nom de catégorie], [Description]) VALUES
    ('Boissons', 'Boissons, cafés, thés, bières'),
    ('Condiments', 'Sauces, assaisonnements et épices'),
    ('Produits laitiers', 'Fromages');

CREATE TABLE [Produits] (
    [Réf produit] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Nom du produit] VARCHAR(40) NOT NULL,
    [N° fournisseur] INTEGER,
    [Code catégorie] INTEGER,
    [Prix unitaire] CURRENCY
);
INSERT INTO [Produits] ([Nom du produit], [N° fournisseur], [Code catégorie], [Prix unitaire]) VALUES
    ('Sirop d''érable', 2, 2, 28.5),
    ('Bière du Nord', 1, 1, 14),
    ('Reblochon', 3, 3, 21),
    ('Moutarde à l''ancienne', 1, 2, 10);

CREATE TABLE [Employés] (
    [N° employé] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Nom] VARCHAR(20) NOT NULL,
    [Prénom] VARCHAR(10) NOT NULL,
    [Fonction] VARCHAR(30),
    [Titre de courtoisie] VARCHAR(25),
    [Date de naissance] DATETIME,
    [Date d'embauche] DATETIME,
    [Adresse] VARCHAR(60),
    [Ville] VARCHAR(15),
    [Région] VARCHAR(15),
    [Code postal] VARCHAR(10),
    [Pays] VARCHAR(15),
    [Tél domicile] VARCHAR(24),
    [Extension] VARCHAR(4),
    [Photo] BLOB,
    [Notes] TEXT,
    [Rend compte à] INTEGER
);
INSERT INTO [Employés] ([Nom], [Prénom], [Fonction], [Titre de courtoisie], [Date de naissance], [Date d'embauche], [Adresse], [Ville], [Région], [Code postal], [Pays], [Tél domicile], [Extension], [Photo], [Notes], [Rend compte à]) VALUES
    ('Dubois', 'Sophie', 'Directrice commerciale', 'Mme', '1960-03-14 00:00:00', '1992-05-01 00:00:00', '8, rue Nationale', 'Paris', NULL, '75013', 'France', '01.45.67.89.10', '3457', NULL, 'Responsable des ventes.', NULL),
    ('Lefèvre', 'Paul', 'Représentant', 'M.', '1971-07-02 00:00:00', '1993-10-17 00:00:00', '21, avenue Foch', 'Lyon', NULL, '69006', 'France', '04.78.12.34.56', '5176', NULL, NULL, 1),
    ('Gagnon', 'Marie', 'Représentante', 'Mlle', '1975-11-23 00:00:00', '1994-01-02 00:00:00', '300, rue Principale', 'Montréal', 'Québec', 'H2X 1Y4', 'Canada', '(514) 555-0123', '355', NULL, NULL, 1),
    ('Moreau', 'Henri', 'Assistant commercial', 'M.', '1968-01-30 00:00:00', '1994-11-15 00:00:00', '5, quai de la Loire', 'Nantes', NULL, '44000', 'France', '02.40.98.76.54', '428', NULL, NULL, 1);

CREATE TABLE [Commandes] (
    [N° commande] INTEGER PRIMARY KEY AUTOINCREMENT,
    [N° employé] INTEGER,
    [Date commande] DATETIME,
    [N° messager] INTEGER
);
INSERT INTO [Commandes] ([N° employé], [Date commande], [N° messager]) VALUES
    (2, '1996-07-04 00:00:00', 3),
    (3, '1996-07-05 00:00:00', 1),
    (2, '1996-07-08 00:00:00', 2);

CREATE TABLE [Détails commandes] (
    [N° commande] INTEGER NOT NULL,
    [Réf produit] INTEGER NOT NULL,
    [Prix unitaire] CURRENCY NOT NULL,
    [Quantité] INTEGER NOT NULL,
    [Remise (%)] REAL NOT NULL DEFAULT 0,
    PRIMARY KEY ([N° commande], [Réf produit])
);
INSERT INTO [Détails commandes] ([N° commande], [Réf produit], [Prix unitaire], [Quantité], [Remise (%)]) VALUES
    (1, 1, 28.5, 10, 0),
    (1, 3, 21, 4, 0.25),
    (2, 2, 14, 12, 0.05),
    (2, 1, 28.5, 2, 0),
    (3, 4, 10, 6, 0.1);

-- Access query: sales of each product, by category.
CREATE VIEW [Ventes par catégorie] AS
SELECT c.[Code catégorie] AS [Code catégorie], c.[Nom de catégorie] AS [Nom de catégorie],
       p.[Nom du produit] AS [Nom du produit],
       SUM(d.[Prix unitaire] * d.[Quantité] * (1 - d.[Remise (%)])) AS [VentesProduit]
FROM [Catégories] c
JOIN [Produits] p ON p.[Code catégorie] = c.[Code catégorie]
JOIN [Détails commandes] d ON d.[Réf produit] = p.[Réf produit]
GROUP BY c.[Code catégorie], c.[Nom de catégorie], p.[Nom du produit];

-- Access query: each order line with its product name and total price.
CREATE VIEW [Détails commandes complets] AS
SELECT d.[N° commande] AS [N° commande], d.[Réf produit] AS [Réf produit], p.[Nom du produit] AS [Nom du produit],
       d.[Prix unitaire] AS [Prix unitaire], d.[Quantité] AS [Quantité], d.[Remise (%)] AS [Remise (%)],
       d.[Prix unitaire] * d.[Quantité] * (1 - d.[Remise (%)]) AS [PrixTotal]
FROM [Détails commandes] d
JOIN [Produits] p ON p.[Réf produit] = d.[Réf produit];
