-- SLANG.mdb, the program's database, as SQLite: the tables and columns the forms' SQL names.
CREATE TABLE Slang_in (ID INTEGER PRIMARY KEY, Förnamn TEXT, Efternamn TEXT, Generation INTEGER,
  Födelsedatum TEXT, Födelseort TEXT, Far TEXT, Mor TEXT,
  Barn1 TEXT, Barn2 TEXT, Barn3 TEXT, Barn4 TEXT, Barn5 TEXT, Barn6 TEXT, Barn7 TEXT, Barn8 TEXT, Barn9 TEXT, Barn10 TEXT, Barn11 TEXT, Barn12 TEXT, Barn13 TEXT, Barn14 TEXT, Barn15 TEXT, Barn16 TEXT, Barn17 TEXT, Barn18 TEXT, Barn19 TEXT, Barn20 TEXT);
CREATE TABLE Ftg (Make TEXT, Maka TEXT, Hemort TEXT, Benämning TEXT, ID INTEGER PRIMARY KEY);
CREATE TABLE Användare (Anv TEXT, Lösen TEXT, ID INTEGER PRIMARY KEY);
