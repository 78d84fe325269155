-- The Species database: one row per species of fish.
CREATE TABLE [dbo].[Speciestable] (
    [Record Number]              INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [Species Name]               TEXT NULL,
    [Shore Caught Record Weight] TEXT NULL,
    [Boat Caught Record Weight]  TEXT NULL,
    [Image]                      IMAGE NULL,
    [Description]                TEXT NULL,
    [Habitat]                    TEXT NULL,
    [Tackle]                     TEXT NULL,
    [Bait]                       TEXT NULL,
    [Image2]                     IMAGE NULL
);
