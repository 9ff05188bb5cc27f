CREATE TABLE [dbo].[advertisment] (
    [adv_id]      int          NOT NULL,
    [create_date] datetime     NULL,
    [no_day]      int          NULL,
    [subject]     nvarchar(50) NULL,
    [source_id]   int          NOT NULL,
    [visible]     int          NULL,
    [type]        int          NULL,
    PRIMARY KEY ([adv_id])
);

CREATE TABLE [dbo].[adv_contant] (
    [counter]   int         NOT NULL,
    [type]      int         NULL,
    [adv_id]    int         NULL,
    [path]      text        NULL,
    [text]      text        NULL,
    [type_name] varchar(50) NULL,
    PRIMARY KEY ([counter])
);

CREATE TABLE [dbo].[devices] (
    [id]                 int          NOT NULL,
    [xml_id]             varchar(128) NOT NULL,
    [user_agent]         varchar(255) NULL,
    [fallback]           varchar(128) NULL,
    [actual_device_root] int          NULL,
    PRIMARY KEY ([id])
);
