-- Schema of the program's own database (DB2), created by OleDbConnection.Open when the file does not exist yet.

CREATE TABLE Djelatnici (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, Imeiprezime TEXT
);
CREATE TABLE Periodi (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, Period TEXT
);
CREATE TABLE Statusifinancija (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, Status TEXT
);
CREATE TABLE Statusiugovora (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, Status TEXT
);
CREATE TABLE Vrsteobjekta (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, Vrstaobjekta TEXT
);
CREATE TABLE Vrsteprojekta (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, Vrstaprojekta TEXT
);
CREATE TABLE Vrstetroskova (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, Vrstetroskova TEXT
);
CREATE TABLE Partneri (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, Naziv TEXT, Adresa TEXT, Grad TEXT, Županija TEXT, Tel TEXT, Fax TEXT,
    email TEXT, mob TEXT, Kontaktosoba TEXT, OIBMB TEXT
);
CREATE TABLE kontaktosobe (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, idpartnera INT REFERENCES Partneri (ID), Imeiprezime TEXT, Tel TEXT,
    Mob TEXT, Fax TEXT, Napomena TEXT, Zaduzenje TEXT, Adresa TEXT
);
CREATE TABLE Osnovnipodaci (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, Brojprojekta TEXT, Investitor INT, Vrstaprojekta INT, Tipobjekta INT,
    Period INT, ZOP TEXT, Brojugovora TEXT, Statusugovora INT, Idejniugovor DECIMAL, Glavniugovor DECIMAL,
    Izvedbeniugovor DECIMAL, Vrijednostugovora DECIMAL, Brojponude TEXT, Cijenagradnje DECIMAL, Povrsina DECIMAL,
    Vrijednostinvesticije DECIMAL, Postotak DECIMAL, Cijenapom2 DECIMAL, Opis TEXT, Isplativost DECIMAL, Rez2 TEXT,
    Rez3 TEXT, Rez4 TEXT, Rez5 TEXT, Rez6 TEXT, Rez7 TEXT, troskovaprojekta DECIMAL, troskovadjelatnika DECIMAL
);
CREATE TABLE FIN (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, ProjektID INT REFERENCES Osnovnipodaci (ID), Struka INT, Naziv INT,
    Sit1 TEXT, Sit2 TEXT, Sit3 TEXT, Sit4 TEXT, Sit5 TEXT, Sit6 TEXT, Sit7 TEXT, Sit8 TEXT, Sit9 TEXT, Sit10 TEXT,
    Sit11 TEXT, Sit12 TEXT, Sit13 TEXT, Sit14 TEXT, Sit15 TEXT, Sit16 TEXT, Sit17 TEXT, Sit18 TEXT, Sit19 TEXT,
    Sit20 TEXT, Iznos1 DECIMAL, Iznos2 DECIMAL, Iznos3 DECIMAL, Iznos4 DECIMAL, Iznos5 DECIMAL, Iznos6 DECIMAL,
    Iznos7 DECIMAL, Iznos8 DECIMAL, Iznos9 DECIMAL, Iznos10 DECIMAL, Iznos11 DECIMAL, Iznos12 DECIMAL,
    Iznos13 DECIMAL, Iznos14 DECIMAL, Iznos15 DECIMAL, Iznos16 DECIMAL, Iznos17 DECIMAL, Iznos18 DECIMAL,
    Iznos19 DECIMAL, Iznos20 DECIMAL, Status1 INT, Status2 INT, Status3 INT, Status4 INT, Status5 INT, Status6 INT,
    Status7 INT, Status8 INT, Status9 INT, Status10 INT, Status11 INT, Status12 INT, Status13 INT, Status14 INT,
    Status15 INT, Status16 INT, Status17 INT, Status18 INT, Status19 INT, Status20 INT, Ukupnoplaceno DECIMAL,
    Fakturiranoneplaceno DECIMAL, Razlika DECIMAL, Rez1 TEXT, Rez2 TEXT, Rez3 TEXT, Rez4 TEXT, Rez5 TEXT, Rez6 TEXT,
    Obav1 BIT DEFAULT 0, Obav2 BIT DEFAULT 0, Obav3 BIT DEFAULT 0, Obav4 BIT DEFAULT 0, Obav5 BIT DEFAULT 0,
    Obav6 BIT DEFAULT 0, Obav7 BIT DEFAULT 0, Obav8 BIT DEFAULT 0, Obav9 BIT DEFAULT 0, Obav10 BIT DEFAULT 0,
    Obav11 BIT DEFAULT 0, Obav12 BIT DEFAULT 0, Obav13 BIT DEFAULT 0, Obav14 BIT DEFAULT 0, Obav15 BIT DEFAULT 0,
    Iznos21 DECIMAL, Iznos22 DECIMAL
);
CREATE TABLE UG (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, ProjektID INT REFERENCES Osnovnipodaci (ID), Struka INT, Naziv INT,
    Predujam DECIMAL, Predujamplaceno BIT DEFAULT 0, Idejni DECIMAL, Idejnipl BIT DEFAULT 0, Glavni DECIMAL,
    Glavnipl BIT DEFAULT 0, Izvedbeni DECIMAL, Izvedbenipl BIT DEFAULT 0, Ukupno DECIMAL, Ukupnopl BIT DEFAULT 0,
    Napomena TEXT, Rez1 TEXT, Rez2 TEXT, Rez3 TEXT, Rez4 TEXT, Rez5 TEXT
);
CREATE TABLE Primljenepodloge (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, ProjektID INT REFERENCES Osnovnipodaci (ID), Podloga TEXT, Podloga2 TEXT,
    Podloga3 TEXT, Podloga4 TEXT, Podloga5 TEXT, Podloga6 TEXT, Podloga7 TEXT, Podloga8 TEXT, Podloga9 TEXT,
    Podloga10 TEXT, Podloga11 TEXT, Podloga12 TEXT, Podloga13 TEXT, Podloga14 TEXT, Podloga15 TEXT, Podloga16 TEXT,
    Podloga17 TEXT, Podloga18 TEXT, Podloga19 TEXT, Podloga20 TEXT, Podloga21 TEXT, Podloga22 TEXT, Podloga23 TEXT,
    Podloga24 TEXT, Podloga25 TEXT, Podloga26 TEXT, Podloga27 TEXT, Podloga28 TEXT, Podloga29 TEXT, Podloga30 TEXT
);
CREATE TABLE Troskovidjelatnika (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, ProjektID INT REFERENCES Osnovnipodaci (ID), Djelatnik1 INT,
    Djelatnik2 INT, Djelatnik3 INT, Djelatnik4 INT, Djelatnik5 INT, Djelatnik6 INT, Djelatnik7 INT, Djelatnik8 INT,
    Djelatnik9 INT, Djelatnik10 INT, Djelatnik11 INT, Djelatnik12 INT, Djelatnik13 INT, Djelatnik14 INT,
    Djelatnik15 INT, Djelatnik16 INT, Djelatnik17 INT, Djelatnik18 INT, Djelatnik19 INT, Djelatnik20 INT,
    Iznos1 DECIMAL, Iznos2 DECIMAL, Iznos3 DECIMAL, Iznos4 DECIMAL, Iznos5 DECIMAL, Iznos6 DECIMAL, Iznos7 DECIMAL,
    Iznos8 DECIMAL, Iznos9 DECIMAL, Iznos10 DECIMAL, Iznos11 DECIMAL, Iznos12 DECIMAL, Iznos13 DECIMAL,
    Iznos14 DECIMAL, Iznos15 DECIMAL, Iznos16 DECIMAL, Iznos17 DECIMAL, Iznos18 DECIMAL, Iznos19 DECIMAL,
    Iznos20 DECIMAL, Ukupno DECIMAL, Brojdana1 DECIMAL, Brojdana2 DECIMAL, Brojdana3 DECIMAL, Brojdana4 DECIMAL,
    Brojdana5 DECIMAL, Brojdana6 DECIMAL, Brojdana7 DECIMAL, Brojdana8 DECIMAL, Brojdana9 DECIMAL,
    Brojdan10 DECIMAL, Brojdana11 DECIMAL, Brojdana12 DECIMAL, Brojdana13 DECIMAL, Brojdana14 DECIMAL,
    Brojdana15 DECIMAL, Brojdana16 DECIMAL, Brojdana17 DECIMAL, Brojdana18 DECIMAL, Brojdana19 DECIMAL,
    Brojdana20 DECIMAL
);
CREATE TABLE Troskoviprojekta (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, ProjektID INT REFERENCES Osnovnipodaci (ID), Vrsta1 INT, Iznos1 DECIMAL,
    Datum1 DATETIME, Ukupno DECIMAL, Napomena TEXT
);
CREATE TABLE dokumentacija (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, idprojekta INT REFERENCES Osnovnipodaci (ID), path TEXT, opis TEXT
);
CREATE TABLE trosdjel2 (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, idprojekta INT REFERENCES Osnovnipodaci (ID), datum DATETIME, sati INT,
    djelatnik INT, opis TEXT
);
CREATE TABLE djelatnicinaprojektu (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, idprojekta INT REFERENCES Osnovnipodaci (ID), djelatnika INT,
    brojsati INT, vrijednostsata INT, ukupnodjelatnik INT
);
CREATE TABLE aplic (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, Instbroj TEXT, Instkey TEXT, Status INT
);
CREATE TABLE verbaze (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, Field1 TEXT
);
CREATE TABLE korisnici (
    ID INTEGER PRIMARY KEY AUTOINCREMENT, Login TEXT, password TEXT
);

INSERT INTO korisnici (Login, password) VALUES ('korisnik', 'korisnik');
INSERT INTO verbaze (Field1) VALUES ('1.0');
INSERT INTO Vrsteprojekta (ID, Vrstaprojekta) VALUES (1, 'Projektiranje'), (2, 'Nadzor');
INSERT INTO Statusiugovora (ID, Status) VALUES (1, 'Aktivan'), (2, 'Završen');
INSERT INTO Periodi (ID, Period) VALUES (1, '2026'), (2, '2027');
INSERT INTO Statusifinancija (ID, Status) VALUES (1, 'Fakturirano'), (2, 'Plaćeno');
