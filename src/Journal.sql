-- Journal.mdb: the organizer's tables and the saved queries its code runs by name.
-- A missing Journal.mdb is built from this file. Text compares without case, as in Jet.
-- Each saved query takes its values as ? parameters, in the order the code adds them.

CREATE TABLE Messages (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    DateX TEXT COLLATE NOCASE DEFAULT '',
    TimeX TEXT COLLATE NOCASE DEFAULT '',
    Subject TEXT COLLATE NOCASE DEFAULT '',
    Message TEXT COLLATE NOCASE DEFAULT '',
    Priority TEXT COLLATE NOCASE DEFAULT ''
);

CREATE TABLE People (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Firstname TEXT COLLATE NOCASE DEFAULT '',
    Lastname TEXT COLLATE NOCASE DEFAULT '',
    Email TEXT COLLATE NOCASE DEFAULT '',
    Mobilephone TEXT COLLATE NOCASE DEFAULT '',
    Homephone TEXT COLLATE NOCASE DEFAULT '',
    Workphone TEXT COLLATE NOCASE DEFAULT '',
    Address TEXT COLLATE NOCASE DEFAULT '',
    City TEXT COLLATE NOCASE DEFAULT '',
    State TEXT COLLATE NOCASE DEFAULT '',
    Zip TEXT COLLATE NOCASE DEFAULT '',
    Notes TEXT COLLATE NOCASE DEFAULT '',
    Pic BLOB
);

CREATE TABLE Images (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Email TEXT COLLATE NOCASE DEFAULT '',
    Image BLOB
);

CREATE TABLE Smtp (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Provider TEXT COLLATE NOCASE DEFAULT '',
    Server TEXT COLLATE NOCASE DEFAULT '',
    Port TEXT COLLATE NOCASE DEFAULT '',
    Username TEXT COLLATE NOCASE DEFAULT '',
    EmailAddress TEXT COLLATE NOCASE DEFAULT '',
    Password TEXT DEFAULT '',
    POP3 TEXT COLLATE NOCASE DEFAULT '',
    POP3Server TEXT COLLATE NOCASE DEFAULT ''
);

INSERT INTO Smtp (Provider) VALUES ('AOL'), ('Comcast'), ('Facebook'), ('Gmail'), ('HotMail'), ('Linkedin'),
    ('Pandora'), ('Plenty of Fish'), ('Twitter'), ('Verizon'), ('Yahoo Mail'), ('YouTube');

CREATE TABLE Queries (
    Name TEXT PRIMARY KEY COLLATE NOCASE,
    SQL TEXT NOT NULL
);

INSERT INTO Queries (Name, SQL) VALUES
    ('SelectDate', 'SELECT * FROM Messages WHERE DateX = ? ORDER BY ID'),
    ('SelectAll', 'SELECT * FROM Messages ORDER BY ID'),
    ('AddMessage', 'INSERT INTO Messages (DateX, Subject, Message, TimeX, Priority) VALUES (?, ?, ?, ?, ?)'),
    ('UpdateMessages', 'UPDATE Messages SET Message = ?, Subject = ?, DateX = ?, TimeX = ?, Priority = ? WHERE ID = ?'),
    ('DeleteMessage', 'DELETE FROM Messages WHERE ID = ?'),
    ('SelectMessage2', 'SELECT * FROM Messages WHERE ID = ?'),
    ('High', 'SELECT * FROM Messages WHERE Priority = ? ORDER BY ID'),
    ('UpdateSmtp', 'UPDATE Smtp SET Server = ?, Port = ?, Username = ?, EmailAddress = ?, Password = ?, POP3 = ?, POP3Server = ? WHERE ID = ?'),
    ('SelectSmtp', 'SELECT * FROM Smtp WHERE Provider = ?'),
    ('Lastname', 'SELECT * FROM People WHERE Lastname = ? ORDER BY ID'),
    ('LastnameX', 'SELECT ID, Lastname FROM People ORDER BY Lastname'),
    ('EmailX', 'SELECT * FROM People WHERE Email = ? ORDER BY ID'),
    ('SelectAllPeople', 'SELECT * FROM People ORDER BY ID'),
    ('ClipEmail', 'SELECT ID, Email FROM People WHERE ID = ?'),
    ('ID', 'SELECT * FROM People WHERE ID = ?'),
    ('GetImage', 'SELECT * FROM Images WHERE Email = ? OR ID = ?'),
    ('SelectEmail', 'SELECT ID, Email FROM People WHERE Email <> '''' ORDER BY Email'),
    ('TreePeople', 'SELECT * FROM People ORDER BY Lastname'),
    ('AddPeople', 'INSERT INTO People (Firstname, Lastname, Email, Mobilephone, Homephone, Workphone, Address, City, State, Zip, Notes) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)'),
    ('UpdatePeople', 'UPDATE People SET Firstname = ?, Lastname = ?, Email = ?, Mobilephone = ?, Homephone = ?, Workphone = ?, Address = ?, City = ?, State = ?, Zip = ?, Notes = ? WHERE ID = ?');
