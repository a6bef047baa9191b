-- terminal.mdb, the till's local settings, in the form 003 reads it here: a SQLite file (Jet's OleDb is
-- Windows-only; stubs/JetOleDb hands the program's OleDb calls on to SQLite). Made with
--   sqlite3 terminal.mdb < terminal.sql
-- ayar: this terminal (register, warehouse, receipt printer and template, sound, full screen), read into
-- terminalDataSet.terminalayar; nbaayar: the fiscal cash register's address and login, read into
-- terminalDataSet.nbaayar. zetprinter is added by the program itself (TerminalPrinterSettings).
CREATE TABLE ayar (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    idkassa INT,
    idambar INT,
    cekprinter TEXT(255),
    ses BIT,
    qebzcixsin BIT,
    fulekran BIT,
    cek TEXT(255),
    zet TEXT(255),
    kassaad TEXT(255),
    ficsalstatus SINGLE
);
CREATE TABLE nbaayar (
    nbaid INTEGER PRIMARY KEY AUTOINCREMENT,
    ip TEXT(255),
    port TEXT(255),
    userad TEXT(255),
    userpin TEXT(255),
    cashseri TEXT(255),
    aktiv BIT
);
INSERT INTO ayar (idkassa, idambar, cekprinter, ses, qebzcixsin, fulekran, cek, zet, kassaad, ficsalstatus)
VALUES (1, 1, '', 0, 0, 0, 'Qebzler\Qebz.frx', '', 'Kassa 1', 0);
INSERT INTO nbaayar (ip, port, userad, userpin, cashseri, aktiv)
VALUES ('127.0.0.1', '6733', 'admin', '', '', 1);
