-- The tables and columns that the count report reads, with the Oracle names that
-- clsSystemTableBase_Oracle and clsSystemFieldBase_Oracle give them. No rows.
CREATE TABLE i_Database (Name VARCHAR2(255));
CREATE TABLE i_Box (ID NUMBER(10));
CREATE TABLE i_FileFolder (ID NUMBER(10), RecFindDatabase VARCHAR2(255));
CREATE TABLE i_DocumentProfile (ID NUMBER(10), RecFindDatabase VARCHAR2(255));
CREATE TABLE i_Attachment (ID NUMBER(10), RecFindDatabase VARCHAR2(255));
CREATE TABLE i_Version (ID NUMBER(10), RecFindDatabase VARCHAR2(255));
CREATE TABLE Type (ID NUMBER(10) PRIMARY KEY, ExternalID VARCHAR2(255), TableID NUMBER(10));
CREATE TABLE K1Table (ID NUMBER(10) PRIMARY KEY, DatabaseName VARCHAR2(255));
CREATE TABLE MDP (ID NUMBER(10) PRIMARY KEY, TypeID NUMBER(10));
CREATE TABLE EDOC (ID NUMBER(10) PRIMARY KEY, MDPID NUMBER(10), iSize NUMBER(10), VersionNumber NUMBER(10));
