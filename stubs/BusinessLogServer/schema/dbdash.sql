-- Stands in for the BusinessLog server (not part of this project): tables of the database
-- dbdash, applied when its file is new. Dates are DATETIME stored as 'yyyy-MM-dd HH:mm:ss',
-- check boxes INTEGER 0/1.

-- FrmSoc: security notices (LIVELLO 0, 1, 2; MESSAGGIO may hold HTML).
CREATE TABLE SOC (ID INTEGER PRIMARY KEY, LIVELLO INTEGER, ISALLARME INTEGER, AREA TEXT,
    OGGETTO TEXT, MESSAGGIO TEXT, DATA_CREAZIONE DATETIME, DATA_INSERIMENTO DATETIME,
    INVIATO INTEGER, DATA_INVIO DATETIME);
