-- The tables and columns that the count report reads, with the SQL Server names that
-- clsSystemTableBase and clsSystemFieldBase give them. No rows.
CREATE TABLE i_Database (Name NVARCHAR(255));
CREATE TABLE i_Box (ID INT);
CREATE TABLE i_FileFolder (ID INT, RecFindDatabase NVARCHAR(255));
CREATE TABLE i_DocumentProfile (ID INT, RecFindDatabase NVARCHAR(255));
CREATE TABLE i_Attachment (ID INT, RecFindDatabase NVARCHAR(255));
CREATE TABLE i_Version (ID INT, RecFindDatabase NVARCHAR(255));
CREATE TABLE [Type] (ID INT PRIMARY KEY, ExternalID NVARCHAR(255), TableID INT);
CREATE TABLE [Table] (ID INT PRIMARY KEY, DatabaseName NVARCHAR(255));
CREATE TABLE MetadataProfile (ID INT PRIMARY KEY, TypeID INT);
CREATE TABLE EDOC (ID INT PRIMARY KEY, MetadataProfileID INT, [Size] INT, VersionNumber INT);
