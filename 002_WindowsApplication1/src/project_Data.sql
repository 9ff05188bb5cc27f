CREATE TABLE [dbo].[student] (
    [stdno]      decimal(18,0) NOT NULL,
    [fname]      nvarchar(50)  NULL,
    [lname]      nvarchar(50)  NULL,
    [password]   nvarchar(50)  NOT NULL,
    [majorno]    int           NULL,
    [telno]      decimal(18,0) NULL,
    [city]       nvarchar(50)  NULL,
    [gender]     nvarchar(50)  NULL,
    [tawjehiavg] float         NULL,
    [twjehitype] nvarchar(50)  NULL,
    [enteryear]  int           NULL,
    PRIMARY KEY ([stdno])
);

CREATE TABLE [dbo].[regcuorses] (
    [stdno]    decimal(18,0) NOT NULL,
    [cno]      int           NULL,
    [mark]     float         NULL,
    [semester] nvarchar(50)  NOT NULL,
    [years]    decimal(18,0) NOT NULL,
    PRIMARY KEY ([stdno], [semester], [years])
);

CREATE TABLE [dbo].[acadamic situation] (
    [stdno]           decimal(18,0) NOT NULL,
    [semester]        int           NOT NULL,
    [years]           decimal(18,0) NOT NULL,
    [accavg]          float         NULL,
    [majoravg]        float         NOT NULL,
    [currlevel]       int           NULL,
    [siantaficdegree] nvarchar(50)  NULL,
    [adjorning]       bit           NULL,
    [honores]         bit           NULL,
    [stdstatus]       char(10)      NULL,
    [grade]           nvarchar(50)  NULL,
    PRIMARY KEY ([stdno], [semester], [years])
);

CREATE TABLE [dbo].[financial status] (
    [stdno]     decimal(18,0) NOT NULL,
    [semester]  nvarchar(50)  NOT NULL,
    [years]     int           NOT NULL,
    [balance]   float         NULL,
    [credit]    float         NULL,
    [debit]     float         NULL,
    [assistant] float         NULL,
    PRIMARY KEY ([stdno], [semester], [years])
);

CREATE TABLE [dbo].[convervion] (
    [stdno]      decimal(18,0) NULL,
    [semester]   nvarchar(50)  NULL,
    [years]      decimal(18,0) NULL,
    [newstdno]   int           NOT NULL,
    [newmajorno] int           NULL,
    [newcolleno] int           NULL,
    PRIMARY KEY ([newstdno])
);
