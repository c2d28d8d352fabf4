CREATE TABLE [Reports] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ReportName] nvarchar(100),
    [ReportAddress] nvarchar(500),
    [ReportShowInterval] int,
    [Notes] nvarchar(500),
    [Param1] nvarchar(100),
    [Param2] nvarchar(100),
    [Param3] nvarchar(100),
    [Param4] nvarchar(100),
    [Order] int
);
