-- The tables of SignatureData.accdb and the rows that a new database needs.
CREATE TABLE Login (
    Login_ID TEXT PRIMARY KEY NOT NULL,
    User_Type INTEGER NOT NULL,
    Password TEXT NOT NULL
);

CREATE TABLE UserType (
    User_Type TEXT PRIMARY KEY NOT NULL
);

CREATE TABLE UserInformation (
    Login_ID TEXT,
    UserName TEXT,
    SSN TEXT,
    eMail TEXT,
    Phone TEXT,
    Address1 TEXT,
    Address2 TEXT,
    City TEXT,
    State TEXT,
    Zip TEXT,
    Country TEXT,
    CreditCardNo TEXT,
    ExpirationDate TEXT,
    SignatureData TEXT,
    SignatureImageBinary BLOB
);

INSERT INTO UserType (User_Type) VALUES ('Admin');
INSERT INTO UserType (User_Type) VALUES ('User');

INSERT INTO Login (Login_ID, User_Type, Password) VALUES ('admin', 2, 'admin');
