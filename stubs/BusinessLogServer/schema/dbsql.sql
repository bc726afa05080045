-- Stands in for the BusinessLog server (not part of this project): tables of the database
-- dbsql, applied when its file is new. Dates are DATETIME stored as 'yyyy-MM-dd HH:mm:ss',
-- check boxes INTEGER 0/1.

-- FrmLogSql: SQL Server audit, by DATA.
CREATE TABLE LOGGER (ISTANZA TEXT, ID_EVENTO TEXT, IDEVENTO TEXT, AZIONE TEXT, DB TEXT,
    SCH TEXT, OGGETTO TEXT, CLASSE TEXT, UTENTE TEXT, PC TEXT, DATA DATETIME,
    ISTRUZIONE TEXT, MESSAGGIO TEXT, ISADMIN INTEGER, NOME_ADMIN TEXT, CODESTAMP TEXT,
    RECORDID INTEGER);
