CREATE TABLE Documents (
    Project TEXT,
    FileName TEXT,
    Revision TEXT,
    Owner TEXT,
    Modified DATETIME,
    Description TEXT,
    FileNumber TEXT
);
