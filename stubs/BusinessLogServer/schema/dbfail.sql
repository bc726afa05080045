-- Stands in for the BusinessLog server (not part of this project): tables of the database
-- dbfail, applied when its file is new. Dates are DATETIME stored as 'yyyy-MM-dd HH:mm:ss',
-- check boxes INTEGER 0/1.

-- FrmElencoFails: failed accesses.
CREATE TABLE LOGGER (ID_EVENTO TEXT, NOME TEXT, CATEGORIA TEXT, TIPO TEXT, ORIGINE TEXT,
    PC TEXT, UTENTE TEXT, DATAORA DATETIME, MESSAGGIO TEXT, ISLOGIN INTEGER, ISADMIN INTEGER,
    NOME_ADMIN TEXT, IDACCESSO TEXT, ISALLARME INTEGER, CODESTAMP TEXT, STATUS TEXT,
    ML_UTENTE TEXT, RECORDID INTEGER);
