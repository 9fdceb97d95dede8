-- WelneVan database for SQLite: dates as 'YYYY-MM-DD', Valmis as Access stores it (-1 true, 0 false).
CREATE TABLE tblYritys (Nimi TEXT, Osoite TEXT, Postinumero TEXT, Postitoimipaikka TEXT, Puhelin TEXT,
    Ytunnus TEXT, Tilinumero TEXT, Sähköposti TEXT, SMTP TEXT);
CREATE TABLE tblAsiakkaat (Rivi INTEGER PRIMARY KEY AUTOINCREMENT, AsiakkaanNimi TEXT, Laskutusosoite TEXT,
    Postinumero TEXT, Postitoimipaikka TEXT, Puhelin TEXT, GSM TEXT, Sähköpostiosoite TEXT, Ytunnus TEXT);
CREATE TABLE tblAsentajat (Tunnus TEXT PRIMARY KEY);
CREATE TABLE tblLaskut (Rivi INTEGER PRIMARY KEY AUTOINCREMENT, Laskunumero INTEGER, Laskunpvm DATE, Eräpvm DATE,
    OmRivi INTEGER, MaRivi INTEGER, Viitenumero TEXT, Maksutapa TEXT, ALV_eur CURRENCY, Yhteensä_eur CURRENCY,
    Valmis BOOLEAN DEFAULT 0, Lisätiedot TEXT);
CREATE TABLE tblTyöerittely (Rivi INTEGER PRIMARY KEY AUTOINCREMENT, Laskurivi INTEGER, Pvm DATE, Asentaja TEXT,
    Selite TEXT, Tunnit DOUBLE, Hinta_eur CURRENCY);
CREATE TABLE tblLaskunAutot (Rivi INTEGER PRIMARY KEY AUTOINCREMENT, Laskurivi INTEGER, Rekisterinumero TEXT);

INSERT INTO tblYritys VALUES ('Welne Van Oy', 'Satamatie 3', '20100', 'Turku', '02 123 4567', '1234567-8',
    'FI21 1234 5600 0007 85', 'laskutus@welnevan.fi', 'localhost');

INSERT INTO tblAsiakkaat (AsiakkaanNimi, Laskutusosoite, Postinumero, Postitoimipaikka, Puhelin, GSM, Sähköpostiosoite, Ytunnus)
VALUES ('Muuttopalvelu Virtanen', 'Kauppakatu 5', '20100', 'Turku', '02 765 4321', '040 123 4567', 'virtanen@example.com', '2345678-9'),
       ('Rakennus Laine Oy', 'Tehtaantie 12', '21200', 'Raisio', '02 555 1234', '050 765 4321', 'laine@example.com', '3456789-0');

INSERT INTO tblAsentajat VALUES ('Matti'), ('Pekka');

INSERT INTO tblLaskut (Laskunumero, Laskunpvm, Eräpvm, OmRivi, MaRivi, Viitenumero, Maksutapa, ALV_eur, Yhteensä_eur, Valmis, Lisätiedot)
VALUES (1001, date('now', 'start of month', '-1 month', '+4 days'), date('now', 'start of month', '-1 month', '+18 days'),
        1, 1, '10016', '14 päivää netto', 38.71, 200.00, -1, 'Muutto Kauppakatu 5 - Linnankatu 20.'),
       (1002, date('now', 'start of month', '-1 month', '+19 days'), date('now', 'start of month', '+2 days'),
        2, 1, '10029', '14 päivää netto', 58.06, 300.00, -1, 'Tavarakuljetus työmaalle, tilaajana Laine.'),
       (1003, date('now', 'start of month'), date('now', 'start of month', '+14 days'),
        2, 2, '10032', '14 päivää netto', 19.35, 100.00, 0, 'Kesken.');

INSERT INTO tblTyöerittely (Laskurivi, Pvm, Asentaja, Selite, Tunnit, Hinta_eur)
VALUES (1, date('now', 'start of month', '-1 month', '+3 days'), 'Matti', 'Muuttokuorma', 4, 161.29),
       (2, date('now', 'start of month', '-1 month', '+18 days'), 'Pekka', 'Tavarakuljetus', 6, 241.94),
       (3, date('now', 'start of month'), 'Matti', 'Kuljetus Raisioon', 2, 80.65);

INSERT INTO tblLaskunAutot (Laskurivi, Rekisterinumero) VALUES (1, 'VAN-101'), (2, 'VAN-101'), (2, 'VAN-202'), (3, 'VAN-202');
