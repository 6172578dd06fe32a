CREATE TABLE Bakhsh (idBakhsh INTEGER PRIMARY KEY AUTOINCREMENT, name TEXT, comment TEXT);
CREATE TABLE Type (idType INTEGER PRIMARY KEY AUTOINCREMENT, name TEXT);
-- STRICT: as Jet does, a number that is not whole is refused, not kept as text.
CREATE TABLE Segment (idSegment INTEGER PRIMARY KEY AUTOINCREMENT, nameSegment TEXT, price TEXT, number INTEGER, company TEXT, comment TEXT) STRICT;
CREATE TABLE System (idSystem INTEGER PRIMARY KEY AUTOINCREMENT, idType INTEGER, idBakhsh INTEGER, model TEXT, comment TEXT);
CREATE TABLE System_Segment (idSys_Segment INTEGER PRIMARY KEY AUTOINCREMENT, idSystem INTEGER, idSegment INTEGER);
CREATE TABLE Work (idWork INTEGER PRIMARY KEY AUTOINCREMENT, idSystem INTEGER, Comment TEXT, hazine TEXT);
