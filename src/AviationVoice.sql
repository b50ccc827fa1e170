CREATE TABLE stations (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Identifier VARCHAR(25),
    Type VARCHAR(25),
    Frequency VARCHAR(10),
    address VARCHAR(100),
    Lat VARCHAR(50),
    Lon VARCHAR(50)
);
