-- The VentLog samples that frmVentLogDataView lists (through frmTranView): one row a sample of a
-- station's location, eight columns as the view's grid shows them.
CREATE DATABASE IF NOT EXISTS VentLog;
USE VentLog;

CREATE TABLE IF NOT EXISTS VentLogSamples (
    IdIndex1 INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    RecordedBy VARCHAR(64),
    TimeStamp DATETIME NOT NULL,
    IdIndex2 VARCHAR(64),
    Value DOUBLE,
    Units VARCHAR(32),
    Comments VARCHAR(255),
    LocationID INT NOT NULL
);
