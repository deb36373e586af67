-- The empty YleisLastu database: the tables and queries of DataSet1 and the rows a first
-- start needs. The program creates its database from this file where the file is missing.
-- tblLaskut has no Hyvitys column: the start-up upgrade (PaivitaKanta) adds it.
CREATE TABLE tblAsentajat (Tunnus TEXT(50));
CREATE TABLE tblAsiakkaat (Rivi INTEGER PRIMARY KEY AUTOINCREMENT, AsiakkaanNimi TEXT(255), Laskutusosoite TEXT(255), Postinumero TEXT(10), Postitoimipaikka TEXT(100), Puhelin TEXT(50), GSM TEXT(50), Sähköpostiosoite TEXT(100), Ytunnus TEXT(20));
CREATE TABLE tblLaskunbAsiakkaat (LaskuRivi INT, AsiakasRivi INT, Rooli TEXT(5), AsiakkaanNimi TEXT(255), Laskutusosoite TEXT(255), Postinumero TEXT(10), Postitoimipaikka TEXT(100), Puhelin TEXT(50), GSM TEXT(50), Sähköposti TEXT(100), Ytunnus TEXT(20));
CREATE TABLE tblLaskut (Rivi INTEGER PRIMARY KEY AUTOINCREMENT, Asiakasnumero INT, Valmis BIT, Laskunpvm DATETIME, Viitenumero TEXT(25), Eräpvm DATETIME, Yhteensä_eur CURRENCY, ALV_eur CURRENCY, Asiakasviite TEXT(255), Laskutuslisä CURRENCY, PAlisä CURRENCY, ALV_nolla BIT, Maksettu BIT, Laskunumero INT, Maksutapa TEXT(50), Lisätiedot TEXT, AsentajaTunnus TEXT(50), OmRivi INT, Pientarvike TEXT(50), Maksaja TEXT(5), MaRivi INT);
CREATE TABLE tblMaksutavat (Tapa TEXT(50));
CREATE TABLE tblPostinumerot (Postinumero TEXT(10), Postitoimipaikka TEXT(100), Postitoimipaikka_sw TEXT(100), Kieli TINYINT);
CREATE TABLE tblTyöerittely (Rivi INT, Laskurivi INT, Alkupvm DATETIME, Loppupvm DATETIME, Kuvaus TEXT(255), Määrä CURRENCY, Yksikkö TEXT(10), Veloitus CURRENCY, Yhteensä CURRENCY, AleProsentti CURRENCY, ALV CURRENCY, YhteensäALV CURRENCY);
CREATE TABLE tblYritys (Rivi INTEGER PRIMARY KEY AUTOINCREMENT, Nimi TEXT(255), Osoite TEXT(255), Postinumero TEXT(10), Postitoimipaikka TEXT(100), Puhelin TEXT(50), Faxi TEXT(50), Ytunnus TEXT(20), Tuntiveloitus CURRENCY, KplVeloitus CURRENCY, PainoVeloitus CURRENCY, MatkaVeloitus CURRENCY, Tilavuusveloitus CURRENCY, LavametriVeloitus CURRENCY, Polttoainelisa CURRENCY, ALVpros CURRENCY, Pankki TEXT(100), Pankkitili1 TEXT(50), Pankkitili2 TEXT(50), Kotipaikka TEXT(100), Maksuehto TINYINT, Huomautusaika TINYINT, Viivastyskorko CURRENCY, Maksukehoitus CURRENCY, Tulosteita TINYINT, Laskutuslisa CURRENCY, Demopvm DATETIME, Tunnus TEXT(255), Lisenssi TEXT(255), Sähköposti TEXT(100), Logo TEXT(255), Seuraavanro INT, IBAN TEXT(50), BIC TEXT(20), TekstitIsolla TEXT(255), AleSarake BIT, SMTP TEXT(100), Demopvm2 TEXT(255));

CREATE VIEW taHallinta AS SELECT tblLaskut.Rivi, tblLaskut.Laskunumero, tblAsiakkaat.AsiakkaanNimi, tblLaskut.Laskunpvm, tblLaskut.Viitenumero, tblLaskut.Yhteensä_eur, tblLaskut.Eräpvm, tblLaskut.Maksettu, tblLaskut.OmRivi, tblLaskut.Maksutapa FROM tblLaskut LEFT JOIN tblAsiakkaat ON tblLaskut.OmRivi = tblAsiakkaat.Rivi;
CREATE VIEW qryAsiakkaanTyöt AS SELECT tblAsiakkaat.Rivi AS AsiakasRivi, tblAsiakkaat.AsiakkaanNimi, tblLaskut.Laskunpvm, tblTyöerittely.Kuvaus, tblLaskut.Laskunumero FROM (tblTyöerittely INNER JOIN tblLaskut ON tblTyöerittely.Laskurivi = tblLaskut.Rivi) INNER JOIN tblAsiakkaat ON tblLaskut.OmRivi = tblAsiakkaat.Rivi;
CREATE VIEW AsentajanTunnit AS SELECT tblLaskut.Laskunpvm, tblLaskut.AsentajaTunnus, tblTyöerittely.Määrä, tblTyöerittely.Yksikkö, tblTyöerittely.Yhteensä, CAST(strftime('%m', tblLaskut.Laskunpvm) AS INTEGER) AS Kuu, CAST(strftime('%Y', tblLaskut.Laskunpvm) AS INTEGER) AS Vuosi FROM tblTyöerittely INNER JOIN tblLaskut ON tblTyöerittely.Laskurivi = tblLaskut.Rivi;
CREATE VIEW qryMyyntiraportti AS SELECT Maksutapa, Yhteensä_eur AS KaikkiYhteensä, ALV_eur AS ALV, Yhteensä_eur - ALV_eur AS Veroton, CAST(strftime('%m', Laskunpvm) AS INTEGER) AS Kuu, CAST(strftime('%Y', Laskunpvm) AS INTEGER) AS Vuosi FROM tblLaskut;

INSERT INTO tblYritys (Nimi, Osoite, Postinumero, Postitoimipaikka, Puhelin, Faxi, Ytunnus, Tuntiveloitus, KplVeloitus, PainoVeloitus, MatkaVeloitus, Tilavuusveloitus, LavametriVeloitus, Polttoainelisa, ALVpros, Pankki, Pankkitili1, Pankkitili2, Kotipaikka, Maksuehto, Huomautusaika, Viivastyskorko, Maksukehoitus, Tulosteita, Laskutuslisa, Tunnus, Lisenssi, Sähköposti, Logo, Seuraavanro, IBAN, BIC, TekstitIsolla, AleSarake, SMTP, Demopvm2)
VALUES ('Oma Yritys', '', '', '', '', '', '', 50, 10, 10, 1, 10, 10, 0, 24, '', '', '', '', 14, 7, 8, 5, 1, 0, '', '', '', '', 1001, '', '', '0', 0, '', '');
INSERT INTO tblMaksutavat (Tapa) VALUES ('Lasku');
INSERT INTO tblMaksutavat (Tapa) VALUES ('Käteinen');
INSERT INTO tblMaksutavat (Tapa) VALUES ('Pankkikortti');
INSERT INTO tblAsentajat (Tunnus) VALUES ('Ei');
INSERT INTO tblPostinumerot (Postinumero, Postitoimipaikka, Postitoimipaikka_sw, Kieli) VALUES ('00100', 'HELSINKI', 'HELSINGFORS', 1);
INSERT INTO tblPostinumerot (Postinumero, Postitoimipaikka, Postitoimipaikka_sw, Kieli) VALUES ('02100', 'ESPOO', 'ESBO', 1);
INSERT INTO tblPostinumerot (Postinumero, Postitoimipaikka, Postitoimipaikka_sw, Kieli) VALUES ('20100', 'TURKU', 'ÅBO', 1);
INSERT INTO tblPostinumerot (Postinumero, Postitoimipaikka, Postitoimipaikka_sw, Kieli) VALUES ('33100', 'TAMPERE', 'TAMMERFORS', 1);
INSERT INTO tblPostinumerot (Postinumero, Postitoimipaikka, Postitoimipaikka_sw, Kieli) VALUES ('40100', 'JYVÄSKYLÄ', 'JYVÄSKYLÄ', 1);
INSERT INTO tblPostinumerot (Postinumero, Postitoimipaikka, Postitoimipaikka_sw, Kieli) VALUES ('70100', 'KUOPIO', 'KUOPIO', 1);
INSERT INTO tblPostinumerot (Postinumero, Postitoimipaikka, Postitoimipaikka_sw, Kieli) VALUES ('90100', 'OULU', 'ULEÅBORG', 1);
