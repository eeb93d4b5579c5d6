-- The program's database, edb.sdf: SQLite, the format of the SQL Server Compact stand-in in
-- stubs/SqlServerCe. Make it again with: sqlite3 edb.sdf < edb.sql
-- Column types keep SQL Server Compact's names, from which Mono.Data.Sqlite picks the .NET type.
CREATE TABLE [leads] (
    [id] integer PRIMARY KEY AUTOINCREMENT,
    [status] ntext NOT NULL,
    [title] ntext NOT NULL,
    [desc] ntext NOT NULL,
    [jobwebsite] nvarchar(1000) NOT NULL,
    [orgname] nvarchar(100) NOT NULL,
    [orgaddress1] nvarchar(100) NOT NULL,
    [orgaddress2] nvarchar(100) NOT NULL,
    [orgcity] nvarchar(100) NOT NULL,
    [orgstate] nvarchar(100) NOT NULL,
    [orgzip] nvarchar(100) NOT NULL,
    [orgcountry] nvarchar(100) NOT NULL,
    [orgwebsite] nvarchar(1000) NOT NULL,
    [contactname] nvarchar(100) NOT NULL,
    [contacttitle] nvarchar(100) NOT NULL,
    [contactemail] nvarchar(100) NOT NULL,
    [contactphone] nvarchar(100) NOT NULL,
    [contactphoneext] nvarchar(100) NOT NULL,
    [contactfax] nvarchar(100) NOT NULL,
    [contactfaxext] nvarchar(100) NOT NULL,
    [leadnotes] ntext NOT NULL,
    [resumepath] nvarchar(1000) NOT NULL,
    [coverpath] nvarchar(1000) NOT NULL,
    [dateadded] datetime NOT NULL,
    [datemodified] datetime NOT NULL,
    [recommendpath] nvarchar(1000) NOT NULL,
    [referencepath] nvarchar(1000) NOT NULL
);

CREATE TABLE [calendar] (
    [calid] integer PRIMARY KEY AUTOINCREMENT,
    [caltype] tinyint NOT NULL,
    [caldatedue] datetime NOT NULL,
    [caldateremind] datetime NOT NULL,
    [calremind] tinyint NOT NULL,
    [caltitle] nvarchar(100) NOT NULL,
    [caldetails] nvarchar(4000) NOT NULL,
    [calleadlink] int NOT NULL,
    [calremindnum] int NOT NULL,
    [calremindtnumtype] tinyint NOT NULL
);

CREATE TABLE [jobwebsites] (
    [siteid] integer PRIMARY KEY AUTOINCREMENT,
    [sitename] nvarchar(100) NOT NULL,
    [siteurl] nvarchar(100) NOT NULL,
    [sitedefault] tinyint NOT NULL,
    [siteenabled] tinyint NOT NULL
);

-- One row: the demo registration code, the EULA not yet agreed to. Dates are stored as text in
-- the form the stand-in binds them, yyyy-MM-dd HH:mm:ss.FFFFFFF.
CREATE TABLE [misc] (
    [installdate] datetime NOT NULL PRIMARY KEY,
    [username] nvarchar(100) NOT NULL,
    [regcode] nvarchar(100) NOT NULL,
    [agreeeula] tinyint NOT NULL
);
INSERT INTO [misc] ([installdate], [username], [regcode], [agreeeula])
    VALUES ('2000-01-01 00:00:00', '', '00000-00000-00000-00000-00000', 0);
