-- The table Kupac of Baza.db (SQLite through ODBC, in place of the Access database), as KupacDataTable declares it.
CREATE TABLE IF NOT EXISTS Kupac (
    KupacID INTEGER PRIMARY KEY,
    Ime VARCHAR(50),
    Prezime VARCHAR(50),
    Telefon VARCHAR(50),
    Adresa VARCHAR(50),
    Mjesto VARCHAR(50),
    Drzava VARCHAR(50),
    Putanja VARCHAR(255),
    Cijena REAL,
    Datum DATETIME
);
