-- The VMS database that frmVMS reads. Each model has a table named after the model (its file
-- name without folder and extension) and a matching <model>_Events table; VMSModel and
-- VMSModel_Events are the shape of both, for a model's tables to be made LIKE them.
-- CTRLTYPE and CTRLSTAT hold their codes as text (frmVMS reads them as strings); 0 is unknown.
CREATE DATABASE IF NOT EXISTS selectionRegions;
USE selectionRegions;

CREATE TABLE IF NOT EXISTS VMSModel (
    ID INT NOT NULL PRIMARY KEY,
    LOGTIME DATETIME,
    CTRLNAME VARCHAR(255),
    X DOUBLE,
    Y DOUBLE,
    Z DOUBLE,
    CTRLSTAT VARCHAR(16) NOT NULL DEFAULT '0',
    CTRLTYPE VARCHAR(16) NOT NULL DEFAULT '0',
    CTRLSTATDESC VARCHAR(255),
    CTRLTYPEDESC VARCHAR(255),
    COMMENT VARCHAR(255),
    DESCR VARCHAR(255),
    Region VARCHAR(255)
);

CREATE TABLE IF NOT EXISTS VMSModel_Events (
    PrimaryID INT NOT NULL,
    Description VARCHAR(255),
    RegionType VARCHAR(255),
    RegionNo INT,
    Dist DOUBLE,
    StartTime DATETIME,
    EndTime DATETIME,
    VMSLocation VARCHAR(255),
    EventProperty VARCHAR(16),
    EventVariable DOUBLE,
    CaseID INT
);

-- The VentLog readings that frmVentLogGraph charts: one row a reading of a station's location.
CREATE DATABASE IF NOT EXISTS VentLog;
USE VentLog;

CREATE TABLE IF NOT EXISTS VentLogData (
    LocationID INT NOT NULL,
    RecordTime DATETIME NOT NULL,
    RecordType VARCHAR(64) NOT NULL,
    Value DOUBLE
);
