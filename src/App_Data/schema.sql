-- The host page's database. The page makes the database file from this schema when it is missing.
CREATE TABLE Hosts (
    HostID INTEGER PRIMARY KEY,
    HostName TEXT NOT NULL,
    SiteLocation TEXT NOT NULL DEFAULT 'Internal',
    Notes TEXT NOT NULL DEFAULT '',
    HostType TEXT NOT NULL DEFAULT '',
    OperatingSystem TEXT NOT NULL DEFAULT '',
    VirtualMachine TEXT NOT NULL DEFAULT '',
    VirtualMachineType TEXT NOT NULL DEFAULT '',
    InternalIP TEXT NOT NULL DEFAULT '',
    ExternalIP TEXT NOT NULL DEFAULT '',
    MACAddress TEXT NOT NULL DEFAULT '',
    DatabaseServer TEXT NOT NULL DEFAULT '',
    SQLInstanceName TEXT NOT NULL DEFAULT '',
    DatabasePort TEXT NOT NULL DEFAULT '',
    RemoteConnectionType TEXT NOT NULL DEFAULT 'RDP',
    RemoteConnectionPort INTEGER NOT NULL DEFAULT 3389
);

CREATE TABLE Documents (
    DocumentID INTEGER PRIMARY KEY,
    HostID INTEGER NOT NULL REFERENCES Hosts (HostID),
    DocumentName TEXT NOT NULL,
    DocumentDescription TEXT NOT NULL DEFAULT '',
    Modified DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
    ModifiedBy TEXT NOT NULL DEFAULT '',
    FileSize TEXT NOT NULL DEFAULT '',
    DocumentData BLOB NOT NULL
);

CREATE TABLE ExternalLinks (
    LinkID INTEGER PRIMARY KEY,
    HostID INTEGER NOT NULL REFERENCES Hosts (HostID),
    URL TEXT NOT NULL,
    Description TEXT NOT NULL DEFAULT ''
);

-- The credentials linked to a host for its remote sessions; the first one is used by Launch.
CREATE TABLE LinkedCredentials (
    CredentialID INTEGER PRIMARY KEY,
    HostID INTEGER NOT NULL REFERENCES Hosts (HostID),
    UserName TEXT NOT NULL
);

CREATE TABLE RemoteSessions (
    SessionID INTEGER PRIMARY KEY,
    HostID INTEGER NOT NULL REFERENCES Hosts (HostID),
    UserName TEXT NOT NULL DEFAULT '',
    Launched DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);

-- A grid's saved page size (0 for all rows) and sort, for each user name.
CREATE TABLE GridLayouts (
    UserName TEXT NOT NULL,
    GridName TEXT NOT NULL,
    PageSize INTEGER NOT NULL,
    SortExpression TEXT NOT NULL DEFAULT '',
    PRIMARY KEY (UserName, GridName)
);
