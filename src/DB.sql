CREATE TABLE Factor2 (
    no2 INTEGER PRIMARY KEY AUTOINCREMENT,
    NameK TEXT(50) CHECK (length(NameK) <= 50),
    Tedad TEXT(50) CHECK (length(Tedad) <= 50),
    Vahed TEXT(50) CHECK (length(Vahed) <= 50),
    Fi TEXT(50) CHECK (length(Fi) <= 50),
    Sum2 TEXT(50) CHECK (length(Sum2) <= 50)
);
