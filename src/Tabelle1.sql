-- Customer table that Form2 reads over the ODBC DSN C1Combobox, with sample customers.
CREATE TABLE Tabelle1 (
    ID INTEGER PRIMARY KEY,
    CustomerName TEXT,
    CustomerShortName TEXT,
    CStreet TEXT,
    CZipCode TEXT,
    CDistrict TEXT,
    CRegion TEXT,
    CCodeCountry TEXT,
    CCountry TEXT,
    CInfo TEXT,
    CStatus TEXT,
    CStatusInfo TEXT
);
INSERT INTO Tabelle1 VALUES (1, 'Meier Maschinenbau GmbH', 'MEIER', 'Hauptstrasse 12', '80331', 'Altstadt', 'Bayern', 'DE', 'Germany', 'Pays by invoice', 'Active', 'Customer since 2009');
INSERT INTO Tabelle1 VALUES (2, 'Alpen Holz AG', 'ALPEN', 'Seeweg 3', '6020', 'Innsbruck', 'Tirol', 'AT', 'Austria', NULL, 'Active', NULL);
INSERT INTO Tabelle1 VALUES (3, 'Zeltbau Schmidt KG', 'SCHMIDT', 'Ringstrasse 40', '50667', 'Innenstadt', 'Nordrhein-Westfalen', 'DE', 'Germany', 'Delivery only on Mondays', 'Blocked', 'Open invoices');
INSERT INTO Tabelle1 VALUES (4, 'Bergmeister Kaese AG', 'BERG', 'Dorfplatz 7', '3800', 'Interlaken', 'Bern', 'CH', 'Switzerland', NULL, 'Active', NULL);
INSERT INTO Tabelle1 VALUES (5, 'Dupont et Fils SARL', 'DUPONT', '5 Rue de la Paix', '75002', 'Paris 2e', 'Ile-de-France', 'FR', 'France', 'French invoices', 'Prospect', 'Visit planned');
INSERT INTO Tabelle1 VALUES (6, 'Weinmeier OHG', 'WEIN', 'Kellergasse 21', '3470', 'Kirchberg', 'Niederoesterreich', 'AT', 'Austria', NULL, 'Active', 'Wine trade');
