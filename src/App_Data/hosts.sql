CREATE TABLE SiteLocations (SiteID INTEGER PRIMARY KEY, SiteLocation TEXT NOT NULL);
CREATE TABLE HostTypes (HostType TEXT PRIMARY KEY);
CREATE TABLE OperatingSystems (OperatingSystem TEXT PRIMARY KEY, HostType TEXT NOT NULL REFERENCES HostTypes (HostType));
CREATE TABLE Hosts (
    HostID INTEGER PRIMARY KEY,
    HostName TEXT NOT NULL,
    HostType TEXT NOT NULL,
    OperatingSystem TEXT NOT NULL,
    DatabaseServerTypes TEXT NOT NULL,
    SQLInstanceName TEXT NOT NULL,
    DatabasePortNumber TEXT NOT NULL,
    RemoteConnectionType TEXT NOT NULL,
    RemoteConnectionPortNumber TEXT NOT NULL,
    RemoteConnectionParameters TEXT NOT NULL,
    Tag TEXT NOT NULL,
    HeartbeatHour TEXT NOT NULL,
    HeartbeatMinute TEXT NOT NULL,
    SiteID TEXT NOT NULL,
    InternalIP TEXT NOT NULL,
    ExternalIP TEXT NOT NULL,
    MACAddress TEXT NOT NULL,
    VirtualMachine INTEGER NOT NULL,
    VirtualMachineType TEXT NOT NULL,
    Notes TEXT NOT NULL,
    Title TEXT NOT NULL
);

INSERT INTO HostTypes (HostType) VALUES ('Windows'), ('Linux');
INSERT INTO OperatingSystems (OperatingSystem, HostType) VALUES
    ('Windows Server 2016', 'Windows'),
    ('Windows Server 2019', 'Windows'),
    ('Windows Server 2022', 'Windows'),
    ('Debian 12', 'Linux'),
    ('Red Hat Enterprise Linux 9', 'Linux'),
    ('Ubuntu 24.04', 'Linux');
