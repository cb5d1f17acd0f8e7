-- Host database table read by the container report (columns and types of the table adapter's commands).
CREATE TABLE [dbo].[CurrentTagLocation] (
    [ContainerID]       VARCHAR (50)  NOT NULL PRIMARY KEY,
    [LocationName]      VARCHAR (100) NULL,
    [LastSeenTimestamp] DATETIME      NOT NULL,
    [EPCRaw]            VARCHAR (64)  NOT NULL,
    [ReaderID]          CHAR (20)     NOT NULL,
    [Antenna]           INT           NOT NULL,
    [RSSI]              INT           NOT NULL
);
