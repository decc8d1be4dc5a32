CREATE TABLE TabClienti (
    idAzienda INTEGER PRIMARY KEY AUTOINCREMENT,
    Nome TEXT(50),
    Cognome TEXT(50),
    ArchiviaCome TEXT(50),
    DataDiNascita DATETIME
);
