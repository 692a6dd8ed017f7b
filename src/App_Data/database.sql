-- Schema and seed data of the password reset options page's database (PostgreSQL). Loading it again
-- drops every table and starts from the same seed.
DROP TABLE IF EXISTS systemsettings, sites, users, passwordlists, passwordlistacl, accounttypes, resetscripts,
    validationscripts, privilegedaccounts, privilegedaccountpermissions, passwords, auditing, debuginfo CASCADE;

CREATE TABLE systemsettings (
    siteculture text NOT NULL,
    cssstyling text NOT NULL,
    passivenode boolean NOT NULL,
    showaccounttypelabel boolean NOT NULL
);

CREATE TABLE sites (
    siteid integer PRIMARY KEY,
    sitelocation text NOT NULL
);

CREATE TABLE users (
    userid text PRIMARY KEY,
    firstname text NOT NULL,
    surname text NOT NULL,
    siteid integer NOT NULL REFERENCES sites,
    userculture text NOT NULL DEFAULT ''
);

CREATE TABLE passwordlists (
    passwordlistid integer PRIMARY KEY,
    passwordlist text NOT NULL,
    siteid integer NOT NULL REFERENCES sites
);

CREATE TABLE passwordlistacl (
    passwordlistid integer NOT NULL REFERENCES passwordlists,
    userid text NOT NULL REFERENCES users,
    permissions char(1) NOT NULL,
    PRIMARY KEY (passwordlistid, userid)
);

CREATE TABLE accounttypes (
    accounttypeid integer PRIMARY KEY,
    accounttype text NOT NULL,
    imagefilename text NOT NULL DEFAULT ''
);

CREATE TABLE resetscripts (
    scriptid integer PRIMARY KEY,
    scriptname text NOT NULL,
    scriptdescription text NOT NULL DEFAULT ''
);

CREATE TABLE validationscripts (
    scriptid integer PRIMARY KEY,
    scriptname text NOT NULL,
    scriptdescription text NOT NULL DEFAULT ''
);

-- ID 0 stands for no privileged account.
CREATE TABLE privilegedaccounts (
    privilegedaccountid integer PRIMARY KEY,
    description text NOT NULL,
    username text NOT NULL DEFAULT '',
    siteid integer NOT NULL
);

CREATE TABLE privilegedaccountpermissions (
    privilegedaccountid integer NOT NULL REFERENCES privilegedaccounts,
    userid text NOT NULL REFERENCES users,
    PRIMARY KEY (privilegedaccountid, userid)
);

-- scriptid and validationscriptid 0 mean none.
CREATE TABLE passwords (
    passwordid integer PRIMARY KEY,
    passwordlistid integer NOT NULL REFERENCES passwordlists,
    title text NOT NULL,
    username text NOT NULL DEFAULT '',
    description text NOT NULL DEFAULT '',
    accounttypeid integer REFERENCES accounttypes,
    expirydate date,
    passwordresetenabled boolean NOT NULL DEFAULT false,
    heartbeatenabled boolean NOT NULL DEFAULT false,
    scriptid integer NOT NULL DEFAULT 0,
    privilegedaccountid integer NOT NULL DEFAULT 0 REFERENCES privilegedaccounts,
    enablepasswordresetschedule boolean NOT NULL DEFAULT false,
    resetschedulehour integer NOT NULL DEFAULT 0,
    resetscheduleminute integer NOT NULL DEFAULT 0,
    adddaystoexpirydate integer NOT NULL DEFAULT 90,
    validationscriptid integer NOT NULL DEFAULT 0,
    heartbeathour integer NOT NULL DEFAULT 0,
    heartbeatminute integer NOT NULL DEFAULT 0
);

CREATE TABLE auditing (
    auditid serial PRIMARY KEY,
    datetime timestamp NOT NULL,
    userid text NOT NULL,
    activity text NOT NULL,
    description text NOT NULL,
    passwordlistid integer NOT NULL,
    passwordid integer NOT NULL
);

CREATE TABLE debuginfo (
    debuginfoid serial PRIMARY KEY,
    datetime timestamp NOT NULL,
    category text NOT NULL,
    description text NOT NULL,
    level text NOT NULL
);

INSERT INTO systemsettings VALUES ('en-AU', '.title { font-size: 14px; font-weight: bold; }', false, true);

INSERT INTO sites VALUES (1, 'Head Office'), (2, 'Branch Office');

INSERT INTO users VALUES
    ('jsmith', 'John', 'Smith', 1, 'en-US'),
    ('mjones', 'Mary', 'Jones', 1, ''),
    ('bbrown', 'Bob', 'Brown', 2, '');

INSERT INTO passwordlists VALUES (1, 'Windows Servers', 1), (2, 'Network Devices', 1);

INSERT INTO passwordlistacl VALUES (1, 'jsmith', 'A'), (2, 'jsmith', 'A'), (1, 'mjones', 'V');

INSERT INTO accounttypes VALUES
    (1, 'Active Directory', 'activedirectory.png'),
    (2, 'Linux', 'linux.png'),
    (3, 'SQL Server', 'sqlserver.png'),
    (4, 'Cisco', 'cisco.png');

INSERT INTO resetscripts VALUES
    (1, 'Reset Windows Password', 'Resets a Windows account password'),
    (2, 'Reset Linux Password', 'Resets a Linux account password over SSH'),
    (3, 'Reset SQL Server Password', 'Resets a SQL Server login password');

INSERT INTO validationscripts VALUES
    (1, 'Heartbeat Windows', 'Checks a Windows account password'),
    (2, 'Heartbeat Linux', 'Checks a Linux account password over SSH');

INSERT INTO privilegedaccounts VALUES
    (0, '-- No Privileged Account --', '', 0),
    (1, 'Domain Reset Account', 'corp\svc-reset', 1),
    (2, 'Linux Root Account', 'root', 1),
    (3, 'Branch Reset Account', 'branch\svc-reset', 2),
    (4, 'Restricted Domain Account', 'corp\restricted', 1);

INSERT INTO privilegedaccountpermissions VALUES (1, 'jsmith'), (2, 'jsmith'), (3, 'jsmith'), (1, 'mjones');

INSERT INTO passwords (passwordid, passwordlistid, title, username, description, accounttypeid, expirydate,
                       passwordresetenabled, heartbeatenabled, scriptid, privilegedaccountid) VALUES
    (1, 1, 'Web Server 01', 'administrator', 'Production web server', 1, '2027-01-15', true, true, 1, 1),
    (2, 1, 'Web Server 02', 'administrator', 'Staging web server', 1, '2027-03-01', true, false, 1, 1),
    (3, 1, 'Database Server', 'sa', 'Production SQL Server', 3, '2027-02-10', true, true, 3, 0),
    (4, 1, 'Build Agent', 'builder', 'Linux build machine', 2, '2026-12-31', true, false, 2, 2),
    (5, 1, 'File Server', 'administrator', '', 1, NULL, true, false, 0, 0),
    (6, 1, 'Old Mail Server', 'mailadmin', 'Decommissioned', 1, '2027-01-20', false, false, 0, 0),
    (7, 1, 'Core Switch', 'cisco', 'Data centre switch', 4, '2027-06-30', false, true, 0, 0),
    (8, 1, 'Backup Server', 'backup', 'Nightly backups', 2, '2027-04-12', true, true, 2, 2),
    (9, 1, 'Monitoring', 'nagios', 'Monitoring host', 2, '2027-05-05', true, false, 2, 0),
    (10, 1, 'Print Server', 'administrator', 'Office printers', 1, '2027-02-28', true, false, 1, 1),
    (11, 1, 'Jump Host', 'ops', 'SSH bastion', 2, '2027-07-01', true, true, 2, 2),
    (12, 1, 'Reporting DB', 'report', 'Reporting SQL Server', 3, '2027-08-15', true, false, 3, 0),
    (13, 2, 'Edge Router', 'admin', 'Internet router', 4, '2027-01-15', true, false, 0, 0),
    (14, 2, 'Web Server 03', 'administrator', 'Web server in another list', 1, '2027-01-15', true, true, 1, 1),
    (15, 1, 'Domain Controller', 'administrator', 'Primary domain controller', 1, '2027-09-01', true, true, 1, 4),
    (16, 1, 'VPN Gateway', 'vpnadmin', 'Remote access', 4, '2027-10-10', true, false, 0, 0);
