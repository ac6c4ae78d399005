-- Schema of the contacts database (SQLite): table Clienti with DataSet1's columns.
CREATE TABLE Clienti (
    "ID" INTEGER PRIMARY KEY,
    "Società" TEXT(50),
    "Cognome" TEXT(50),
    "Nome" TEXT(50),
    "Indirizzo di posta elettronica" TEXT(50),
    "Posizione" TEXT(50),
    "Telefono (uff)" TEXT(25),
    "Telefono domicilio" TEXT(25),
    "Tel cellulare" TEXT(25),
    "Fax" TEXT(25),
    "Indirizzo" TEXT,
    "Città" TEXT(50),
    "Stato/Provincia" TEXT(50),
    "CAP" TEXT(15),
    "Paese" TEXT(50),
    "Pagina Web" TEXT,
    "Note" TEXT,
    "Allegati" TEXT
);
