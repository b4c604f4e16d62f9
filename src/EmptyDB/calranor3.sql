CREATE TABLE HospitalizacieHeader (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    charakter TEXT(1),
    datum INTEGER,
    poistovna TEXT(4),
    pzs TEXT(6),
    region TEXT(10),
    uzavreta DECIMAL,
    storno DECIMAL
);
CREATE TABLE HospitalizacieBody (
    id_davky INTEGER,
    id_riadku INTEGER PRIMARY KEY AUTOINCREMENT,
    cislo_poistenca TEXT(10),
    meno_poistenca TEXT(30),
    typ_hospitalizacie TEXT(1),
    datum_nastupu INTEGER,
    diagnoza TEXT(5),
    ukoncenie TEXT(4),
    oddelenie TEXT(6),
    typ_odosielatela TEXT(1),
    kod_odosielatela TEXT(12),
    cena_hospitalizacie REAL,
    eu_stat TEXT(3),
    eu_id TEXT(20),
    eu_sex TEXT(1),
    cas_nastupu TEXT(4)
);
