-- Table of each crawler database (AddressBook.mdb, crawl2.mdb, crawl3.mdb, crawl4.mdb), read by column
-- position and written by name. The start creates each missing database from this file.
CREATE TABLE tblContacts (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    FirstName TEXT, Surname TEXT, Address1 TEXT, Address2 TEXT, Address3 TEXT,
    Postcode TEXT, Phone TEXT, Email TEXT, Notes TEXT,
    ex1 TEXT, ex2 TEXT, ex3 TEXT, ex4 TEXT, ex5 TEXT, ex6 TEXT,
    ex7 TEXT, ex8 TEXT, ex9 TEXT, ex10 TEXT, ex11 TEXT
);
