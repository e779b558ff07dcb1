-- NursesDB: the tables that NursesDBDataSet and its two TableAdapters read and write.
CREATE TABLE [dbo].[AddNewPatient] (
    [CardNumber]        varchar(50)  NOT NULL,
    [FullName]          varchar(100) NOT NULL,
    [StateofOrigin]     char(20)     NOT NULL,
    [Sex]               char(7)      NOT NULL,
    [Religion]          char(15)     NOT NULL,
    [MaritalStatus]     char(10)     NOT NULL,
    [TelephoneNo]       bigint       NULL,
    [Occupation]        char(20)     NOT NULL,
    [OccupationAddress] varchar(350) NULL,
    [HomeAddress]       varchar(400) NOT NULL,
    [EmailAddress]      varchar(30)  NULL,
    [NextOfKin]         varchar(50)  NULL,
    [KinsAddress]       varchar(400) NULL,
    [Date]              datetime     NOT NULL,
    [Dateof Diagnosis]  varchar(30)  NOT NULL,
    CONSTRAINT [PK_AddNewPatient] PRIMARY KEY ([CardNumber])
);

CREATE TABLE [dbo].[NLogin] (
    [NurseID]   int         NOT NULL,
    [Nusename]  varchar(50) NOT NULL,
    [Npassword] varchar(50) NOT NULL,
    [logintime] datetime    NULL
);
