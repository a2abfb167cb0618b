-- bdLOCATIONVIDEO.mdb: video rentals per month, by category (twelve months).
CREATE TABLE [tableLocationMois] ([mois] TEXT PRIMARY KEY, [drame] INTEGER, [comédie] INTEGER, [action] INTEGER);
INSERT INTO [tableLocationMois] VALUES ('Jan', 420, 510, 380);
INSERT INTO [tableLocationMois] VALUES ('Fév', 390, 470, 350);
INSERT INTO [tableLocationMois] VALUES ('Mar', 350, 430, 400);
INSERT INTO [tableLocationMois] VALUES ('Avr', 300, 380, 420);
INSERT INTO [tableLocationMois] VALUES ('Mai', 260, 350, 470);
INSERT INTO [tableLocationMois] VALUES ('Juin', 220, 400, 560);
INSERT INTO [tableLocationMois] VALUES ('Juil', 200, 460, 640);
INSERT INTO [tableLocationMois] VALUES ('Aoû', 210, 480, 610);
INSERT INTO [tableLocationMois] VALUES ('Sep', 280, 390, 450);
INSERT INTO [tableLocationMois] VALUES ('Oct', 360, 410, 390);
INSERT INTO [tableLocationMois] VALUES ('Nov', 450, 440, 360);
INSERT INTO [tableLocationMois] VALUES ('Déc', 520, 600, 480);
