-- The tables and columns the program reads, for an SQLite file that stands for the Jet database:
--   sqlite3 pms1.mdb < schema.sql
CREATE TABLE company (regno TEXT DEFAULT '');
CREATE TABLE mailsms (smsurl TEXT DEFAULT '', frommail TEXT DEFAULT '', mailpassword TEXT DEFAULT '', smtpserver TEXT DEFAULT '', smtpportno TEXT DEFAULT '', ssl TEXT DEFAULT '');
CREATE TABLE mailsmslist (msgno INTEGER PRIMARY KEY);
