-- The Location database: one row per fishing mark.
CREATE TABLE [dbo].[location] (
    [Record No]        INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [Country]          TEXT NULL,
    [County]           TEXT NULL,
    [Name of area]     TEXT NULL,
    [Sat Nav Position] TEXT NULL,
    [Grid Reference]   TEXT NULL,
    [Notes]            TEXT NULL,
    [Image]            IMAGE NULL,
    [Shore or Boat]    TEXT NULL,
    [Bottom]           TEXT NULL,
    [Depth]            TEXT NULL
);
