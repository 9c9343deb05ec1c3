-- Schema of the page's SQLite database (App_Data/hosts.db), made from this file when absent.

CREATE TABLE SiteLocations (
    SiteID INTEGER PRIMARY KEY,
    SiteLocation TEXT NOT NULL,
    MaintenanceStart INTEGER NULL,
    MaintenanceFinish INTEGER NULL
);

CREATE TABLE ADDomains (
    ADDomainID INTEGER PRIMARY KEY,
    FQDN TEXT NOT NULL,
    SiteID INTEGER NOT NULL DEFAULT 0,
    DefaultDomain BIT NOT NULL DEFAULT 0
);

CREATE TABLE PrivilegedAccounts (
    PrivilegedAccountID INTEGER PRIMARY KEY,
    Description TEXT NOT NULL,
    UserName TEXT NOT NULL,
    SiteID INTEGER NOT NULL DEFAULT 0
);

CREATE TABLE PrivilegedAccountPermissions (
    PrivilegedAccountID INTEGER NOT NULL REFERENCES PrivilegedAccounts (PrivilegedAccountID),
    UserID TEXT NOT NULL,
    PRIMARY KEY (PrivilegedAccountID, UserID)
);

CREATE TABLE OperatingSystems (
    OperatingSystemID INTEGER PRIMARY KEY,
    OperatingSystem TEXT NOT NULL,
    Platform TEXT NOT NULL
);

CREATE TABLE HostDiscoveryJobs (
    DiscoveryJobID INTEGER PRIMARY KEY,
    JobName TEXT NOT NULL,
    Description TEXT NOT NULL,
    ADDomainID INTEGER NULL,
    DiscoveryHour TEXT NOT NULL,
    DiscoveryMinute TEXT NOT NULL,
    Interval TEXT NOT NULL,
    DayOfWeek TEXT NULL,
    DayOfMonth TEXT NULL,
    LastLoggedOnDate DATETIME NULL,
    OperatingSystems TEXT NOT NULL,
    PrivilegedAccountID INTEGER NOT NULL,
    PopulateTagWithOU TEXT NOT NULL,
    SimulationMode BIT NOT NULL,
    RemoteConnectionType TEXT NOT NULL,
    RemoteConnectionPortNumber TEXT NOT NULL,
    HostNotFound TEXT NOT NULL,
    SiteID INTEGER NOT NULL,
    NextRunTime DATETIME NOT NULL
);

-- An OU row belongs either to a saved job (DiscoveryJobID) or to an adding page's GUID.
CREATE TABLE DiscoveryJobOUs (
    OUID INTEGER PRIMARY KEY,
    DiscoveryJobID INTEGER NULL REFERENCES HostDiscoveryJobs (DiscoveryJobID),
    GUID TEXT NULL,
    ADOU TEXT NOT NULL,
    RecurseChildOUs BIT NOT NULL DEFAULT 0
);

CREATE TABLE CSSStyling (
    StyleID INTEGER PRIMARY KEY,
    Selector TEXT NOT NULL,
    Declarations TEXT NOT NULL
);

INSERT INTO OperatingSystems (OperatingSystem, Platform) VALUES
    ('Windows Server 2016', 'Windows'),
    ('Windows Server 2019', 'Windows'),
    ('Windows Server 2022', 'Windows'),
    ('Windows 10', 'Windows'),
    ('Windows 11', 'Windows'),
    ('Red Hat Enterprise Linux', 'Linux'),
    ('Ubuntu', 'Linux'),
    ('Debian', 'Linux');

INSERT INTO CSSStyling (Selector, Declarations) VALUES
    ('body', 'font-family: Segoe UI, Arial, sans-serif; font-size: 13px; color: #333333;'),
    ('.title', 'font-size: 18px; font-weight: bold;'),
    ('.requiredField', 'color: #cc0000;'),
    ('a.stLink2', 'padding: 4px 12px; border: 1px solid #999999; color: #333333; text-decoration: none;'),
    ('a.stLink2_Disabled', 'padding: 4px 12px; border: 1px solid #cccccc; color: #aaaaaa; text-decoration: none; pointer-events: none;');
