-- The Cottages database for SQLite, with a few sample rooms and guests.
CREATE TABLE Rooms (Room TEXT PRIMARY KEY, BedCode TEXT, Jacuzzi bit, [Private Access] bit, Fireplace bit);
CREATE TABLE Guests ([Last Name] TEXT, [First Name] TEXT, State TEXT, email TEXT, Room TEXT REFERENCES Rooms (Room));
INSERT INTO Rooms VALUES ('Bayview', 'K', 1, 1, 0);
INSERT INTO Rooms VALUES ('Garden', 'Q', 0, 1, 1);
INSERT INTO Rooms VALUES ('Loft', 'D', 0, 0, 0);
INSERT INTO Guests VALUES ('Alvarez', 'Maria', 'CA', 'maria@example.com', 'Bayview');
INSERT INTO Guests VALUES ('Brown', 'Tom', 'OR', 'tom@example.com', 'Bayview');
INSERT INTO Guests VALUES ('Chen', 'Lily', 'WA', 'lily@example.com', 'Garden');
