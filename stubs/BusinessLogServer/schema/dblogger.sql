-- Stands in for the BusinessLog server (not part of this project): tables of the database
-- dblogger, applied when its file is new. Dates are DATETIME stored as 'yyyy-MM-dd HH:mm:ss',
-- check boxes INTEGER 0/1.

-- FrmElencoLog: events of the Windows logs.
CREATE TABLE LOGGER (ID_EVENTO TEXT, NOME TEXT, CATEGORIA TEXT, TIPO TEXT, ORIGINE TEXT,
    PC TEXT, UTENTE TEXT, DATAORA DATETIME, MESSAGGIO TEXT, ISLOGIN INTEGER, ISADMIN INTEGER,
    NOME_ADMIN TEXT, IDACCESSO TEXT, ISALLARME INTEGER, CODESTAMP TEXT, ML_UTENTE TEXT,
    RECORDID INTEGER);

-- FrmInventarioSoftware (GRUPPI 'Programmi' or 'Aggiornamenti') and FrmInfoExtra (other GRUPPI);
-- NOME is the PC.
CREATE TABLE PROGRAMMI (ID INTEGER PRIMARY KEY, CONTROLLO TEXT, NOME TEXT, PROGRAMMA TEXT,
    VERSIONE TEXT, GRUPPI TEXT, INSERIMENTO DATETIME, AGGIORNAMENTO DATETIME);
