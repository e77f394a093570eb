CREATE TABLE Factor2 (
    no2 INTEGER PRIMARY KEY AUTOINCREMENT,
    NameK TEXT(50),
    Tedad TEXT(50),
    Vahed TEXT(50),
    Fi TEXT(50),
    Sum2 TEXT(50)
);
