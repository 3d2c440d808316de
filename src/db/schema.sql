-- The program's SQL Server tables, spelled as the code reads and writes them.
CREATE TABLE admin (
    ID int IDENTITY(1,1) PRIMARY KEY,
    adminname nvarchar(50) NOT NULL,
    adminpwd nvarchar(50) NOT NULL,
    username nvarchar(50) NULL,
    email nvarchar(100) NULL,
    zhufu nvarchar(100) NULL,
    images int NULL,
    addate datetime NULL
)
GO
CREATE TABLE xiangmu (
    ID int IDENTITY(1,1) PRIMARY KEY,
    xiangmu nvarchar(50) NULL,
    shouzhi int NULL,
    username nvarchar(50) NULL
)
GO
CREATE TABLE shouzhi (
    ID int IDENTITY(1,1) PRIMARY KEY,
    nameID nvarchar(50) NULL,
    userdate datetime NULL,
    shouru float NOT NULL DEFAULT 0,
    zhichu float NOT NULL DEFAULT 0,
    xiangmu nvarchar(50) NULL,
    memo nvarchar(max) NULL
)
GO
CREATE TABLE riji (
    ID int IDENTITY(1,1) PRIMARY KEY,
    nameID nvarchar(50) NULL,
    daterj datetime NULL,
    title nvarchar(100) NULL,
    neirong nvarchar(max) NULL,
    flat int NULL
)
GO
CREATE TABLE tixing (
    ID int IDENTITY(1,1) PRIMARY KEY,
    tx_nameid nvarchar(50) NULL,
    tx_title nvarchar(100) NULL,
    tx_date datetime NULL,
    tx_ce nvarchar(max) NULL,
    tx_tjdate datetime NULL,
    tx_enddate datetime NULL
)
GO
