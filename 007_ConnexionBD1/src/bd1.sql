-- bd1_V2000.mdb: the Access database of ConnexionBD1, as SQLite.
CREATE TABLE [Employés] (
    [N° employé] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Nom] VARCHAR(20) NOT NULL,
    [Prénom] VARCHAR(10) NOT NULL,
    [Date d'embauche] DATETIME,
    [Date de naissance] DATETIME,
    [Fonction] VARCHAR(30)
);
INSERT INTO [Employés] ([Nom], [Prénom], [Date d'embauche], [Date de naissance], [Fonction]) VALUES
    ('Davolio', 'Nancy', '1992-05-01 00:00:00', '1968-12-08 00:00:00', 'Représentante'),
    ('Fuller', 'Andrew', '1992-08-14 00:00:00', '1952-02-19 00:00:00', 'Vice-Président'),
    ('Leverling', 'Janet', '1992-04-01 00:00:00', '1963-08-30 00:00:00', 'Représentante'),
    ('Peacock', 'Margaret', '1993-05-03 00:00:00', NULL, NULL);
