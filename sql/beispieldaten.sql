-- Sample data for a fresh schema (sql/schema.sql): the identity keys count from 1 in the order below.
-- DOKUMENTENPFAD names /tmp/dokumente, the folder that ./start.sh creates.

INSERT INTO [dbo].[tblParameter] ([parBeschreibung], [parBereich], [parName], [parStringValue1], [parStringValue2], [parint1], [parint2], [parfloat1], [parfloat2], [parbool1], [parbool2], [parDefault], [parvisible]) VALUES
    ('Ordner der Dokumente (Text 1)', 'SYSTEM', 'DOKUMENTENPFAD', '/tmp/dokumente', NULL, 0, 0, 0, 0, 0, 0, 0, 1),
    ('Vorlage Arztbrief (Text 1) und Versicherungsbrief (Text 2)', 'SYSTEM', 'ARZTBRIEFVORLAGENPFAD', '/tmp/dokumente/Vorlagen/Arztbrief.dotx', '/tmp/dokumente/Vorlagen/KV.dotx', 0, 0, 0, 0, 0, 0, 0, 1);

INSERT INTO [dbo].[tblanreden] ([anranrede], [anrtext]) VALUES
    ('Herr', 'Sehr geehrter Herr'),
    ('Frau', 'Sehr geehrte Frau');

INSERT INTO [dbo].[tbllaender] ([lndname], [lndaktiv]) VALUES ('Deutschland', 1), ('Österreich', 1);

INSERT INTO [dbo].[tbltitel] ([tittitel]) VALUES ('Dr.'), ('Prof. Dr.');

INSERT INTO [dbo].[tblpersonen] ([perName1], [perName2], [perfirma1], [perstr], [perplz], [perort], [per_lndid], [per_adaid], [per_anrid], [per_titid], [perinsertdate], [perinsertuser]) VALUES
    ('Schmidt', 'Gertrud', NULL, 'Lindenstraße 12', '50667', 'Köln', 1, 1, 2, NULL, '2026-01-05T09:00:00', 'Admin'),
    ('Schmidt', 'Klaus', NULL, 'Rheinallee 3', '50679', 'Köln', 1, 1, 1, NULL, '2026-01-05T09:05:00', 'Admin'),
    ('Wagner', 'Heinrich', NULL, 'Poppelsdorfer Allee 40', '53115', 'Bonn', 1, 1, 1, NULL, '2026-02-10T10:00:00', 'Admin'),
    ('Wagner', 'Monika', NULL, 'Poppelsdorfer Allee 40', '53115', 'Bonn', 1, 1, 2, NULL, '2026-02-10T10:05:00', 'Admin'),
    ('Becker', 'Thomas', 'Hausarztpraxis Dr. Becker', 'Domstraße 8', '50668', 'Köln', 1, 1, 1, 1, '2025-11-20T08:30:00', 'Admin'),
    ('Hoffmann', 'Sabine', 'Ambulanter Pflegedienst Rheinland', 'Bonner Straße 77', '50677', 'Köln', 1, 1, 2, NULL, '2025-11-20T08:40:00', 'Admin'),
    ('Müller', 'Anna', NULL, 'Goethestraße 5', '50858', 'Köln', 1, 1, 2, NULL, '2025-10-01T08:00:00', 'Admin'),
    ('Fischer', 'Jan', NULL, 'Kaiserstraße 19', '53113', 'Bonn', 1, 1, 1, NULL, '2025-10-01T08:10:00', 'Admin'),
    ('Weber', 'Ingrid', NULL, 'Am Markt 2', '51465', 'Bergisch Gladbach', 1, 1, 2, NULL, '2026-03-02T11:00:00', 'Admin');

INSERT INTO [dbo].[tblMitarbeiter] ([mit_perid], [mitgeburtstag], [mitkommentar], [mitistweiblich], [mitaktivab], [mitaktivbis], [mitdbuser], [mitIsAdmin]) VALUES
    (7, '1982-04-17T00:00:00', 'Palliativpflege', 1, '2020-01-01T00:00:00', NULL, 'amueller', 1),
    (8, '1990-09-03T00:00:00', 'Sozialdienst', 0, '2022-07-01T00:00:00', NULL, 'jfischer', 0);

INSERT INTO [dbo].[tblfachdienste] ([fdi_perid], [fdiKommentar], [fdiBetriebsstaettenNr], [fdiArztNr], [fdiaktiv], [fdiIstKooperationspartner]) VALUES
    (5, 'Hausarzt', '381234500', '123456701', 1, 1),
    (6, 'Ambulanter Pflegedienst', NULL, NULL, 1, 0);

INSERT INTO [dbo].[tblPatienten] ([patNummer], [pat_perid], [pat_gkvid], [pat_kstid], [patIstWeiblich], [patGeburtstag], [patErstkontakt], [patInsertUser], [patInsertDate], [pat_mitid], [pataktiv], [patVersichertennummer], [pat_vmaidVV], [pat_vmaidPV]) VALUES
    ('P-0001', 1, 1, 1, 1, '1938-06-21T00:00:00', '2026-01-05T00:00:00', 'Admin', '2026-01-05T09:00:00', 1, 1, 'A123456789', 0, 0),
    ('P-0002', 3, 1, 1, 0, '1941-11-02T00:00:00', '2026-02-10T00:00:00', 'Admin', '2026-02-10T10:00:00', 2, 1, 'B987654321', 0, 0);

INSERT INTO [dbo].[tblAngehoerigenBeziehung] ([astText], [astaktiv]) VALUES ('Sohn', 1), ('Tochter', 1), ('Ehefrau', 1), ('Ehemann', 1);

INSERT INTO [dbo].[tblAngehoerige] ([ang_Perid], [ang_astid], [ang_patid], [angKommentar], [angaktiv]) VALUES
    (2, 1, 1, 'Hauptansprechpartner', 1),
    (4, 3, 2, NULL, 1);

INSERT INTO [dbo].[tblEvents] ([evtText], [evtDate], [evtOrt], [evtBemerkung], [evtUser]) VALUES
    ('Angehörigentreffen', '2027-01-20T18:00:00', 'Gemeindesaal St. Georg, Köln', 'Austausch und Beratung für Angehörige', 'Admin'),
    ('Fortbildung Schmerztherapie', '2027-02-17T14:00:00', 'Seminarraum, Bonn', NULL, 'Admin');

INSERT INTO [dbo].[tblEventsPersons] ([evp_perID], [evp_evtid], [evp_angid], [evp_fdiid], [evp_mitid], [evpZugesagtAm], [evpUser]) VALUES
    (2, 1, 1, NULL, NULL, '2026-12-01T00:00:00', 'Admin'),
    (4, 1, 2, NULL, NULL, NULL, 'Admin'),
    (5, 1, NULL, 1, NULL, '2026-12-03T00:00:00', 'Admin'),
    (7, 1, NULL, NULL, 1, NULL, 'Admin'),
    (9, 1, NULL, NULL, NULL, NULL, 'Admin');
