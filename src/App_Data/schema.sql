-- Schema and sample data of the password database, applied when the database file is new.
CREATE TABLE Users (UserID INTEGER PRIMARY KEY, UserName TEXT NOT NULL, DisplayName TEXT NOT NULL);
CREATE TABLE Sites (SiteID INTEGER PRIMARY KEY, SiteLocation TEXT NOT NULL);
CREATE TABLE PasswordLists (PasswordListID INTEGER PRIMARY KEY, PasswordList TEXT NOT NULL, TreePath TEXT NOT NULL, SiteID INTEGER NOT NULL REFERENCES Sites);
CREATE TABLE PasswordListPermissions (PasswordListID INTEGER NOT NULL REFERENCES PasswordLists, UserID INTEGER NOT NULL REFERENCES Users);
CREATE TABLE AccountTypes (AccountTypeID INTEGER PRIMARY KEY, AccountType TEXT NOT NULL, ImageFileName TEXT NOT NULL DEFAULT '');
CREATE TABLE Hosts (HostID INTEGER PRIMARY KEY, HostName TEXT NOT NULL);
CREATE TABLE ADDomains (ADDomainID INTEGER PRIMARY KEY, ADDomainName TEXT NOT NULL);
CREATE TABLE Passwords (PasswordID INTEGER PRIMARY KEY, PasswordListID INTEGER NOT NULL REFERENCES PasswordLists, Title TEXT NOT NULL,
    UserName TEXT NOT NULL DEFAULT '', Description TEXT NOT NULL DEFAULT '', AccountTypeID INTEGER REFERENCES AccountTypes,
    HostID INTEGER REFERENCES Hosts, ADDomainID INTEGER REFERENCES ADDomains, LastUpdated DATETIME,
    ResetEnabled INTEGER NOT NULL DEFAULT 0, HeartbeatEnabled INTEGER NOT NULL DEFAULT 0);
CREATE TABLE PasswordResetDependencies (DependencyID INTEGER PRIMARY KEY, PasswordID INTEGER NOT NULL REFERENCES Passwords, Name TEXT NOT NULL);
CREATE TABLE Auditing (AuditingID INTEGER PRIMARY KEY, UserID INTEGER NOT NULL REFERENCES Users, PasswordID INTEGER NOT NULL REFERENCES Passwords,
    ActivityDate DATETIME NOT NULL, Activity TEXT NOT NULL);
CREATE TABLE ResetTaskQueue (ResetTaskQueueID INTEGER PRIMARY KEY, PasswordID INTEGER NOT NULL REFERENCES Passwords, QueuedAt DATETIME NOT NULL);

INSERT INTO Users VALUES (1, 'alice', 'Alice Admin'), (2, 'bob', 'Bob Leaver'), (3, 'carol', 'Carol Contractor'), (4, 'dave', 'Dave Newcomer');
INSERT INTO Sites VALUES (1, 'Head Office'), (2, 'Branch Office');
INSERT INTO PasswordLists VALUES (1, 'Servers', '\Infrastructure\Servers', 1), (2, 'Network', '\Infrastructure\Network', 2), (3, 'Applications', '\Applications', 1);
INSERT INTO PasswordListPermissions VALUES (1, 1), (3, 1), (1, 2), (2, 2), (3, 2), (2, 3);
INSERT INTO AccountTypes VALUES (1, 'Active Directory', 'ad.png'), (2, 'Windows', 'windows.png'), (3, 'Linux', 'linux.png'), (4, 'Web Site', '');
INSERT INTO Hosts VALUES (1, 'srv-file01'), (2, 'srv-db01'), (3, 'rtr-core01');
INSERT INTO ADDomains VALUES (1, 'corp.example');
INSERT INTO Passwords VALUES
    (1, 1, 'Domain Admin', 'administrator', 'Domain administrator', 1, NULL, 1, '2026-10-01 09:00:00', 1, 1),
    (2, 1, 'File Server Local Admin', 'admin', 'Local administrator of the file server', 2, 1, NULL, '2026-09-15 14:30:00', 1, 0),
    (3, 1, 'Database Server Root', 'root', '', 3, 2, NULL, '2026-08-20 08:15:00', 0, 1),
    (4, 1, 'Backup Service Account', 'svc-backup', 'Runs the nightly backups', 1, NULL, 1, '2026-07-04 22:00:00', 1, 0),
    (5, 2, 'Core Router', 'netadmin', 'Core router console', 3, 3, NULL, '2026-11-02 11:45:00', 0, 0),
    (6, 2, 'Branch Wi-Fi', 'wifi-admin', 'Branch office wireless controller', 4, NULL, NULL, '2026-06-30 16:20:00', 0, 0),
    (7, 2, 'Branch Domain Join', 'svc-join', '', 1, NULL, 1, '2026-05-12 10:10:00', 1, 1),
    (8, 3, 'Payroll Web Site', 'payroll', 'Payroll portal', 4, NULL, NULL, '2026-04-01 12:00:00', 0, 0),
    (9, 3, 'CRM Service Account', 'svc-crm', 'CRM application pool', 1, NULL, 1, '2026-03-18 09:30:00', 1, 1),
    (10, 3, 'Intranet Admin', 'intranet', '', 2, 1, NULL, '2026-02-25 15:00:00', 0, 1),
    (11, 3, 'Mail Relay', 'relay', 'SMTP relay account', 3, 2, NULL, '2026-01-10 07:45:00', 1, 0),
    (12, 3, 'Support Desk', 'helpdesk', 'Support desk portal', NULL, NULL, NULL, '2025-12-05 13:15:00', 0, 0);
INSERT INTO PasswordResetDependencies VALUES (1, 1, 'Scheduled task on srv-file01'), (2, 1, 'IIS application pool'), (3, 4, 'Backup service'), (4, 9, 'CRM application pool');
INSERT INTO Auditing VALUES
    (1, 2, 1, '2026-11-20 09:00:00', 'View Password'), (2, 2, 2, '2026-11-21 10:00:00', 'Copy Password'), (3, 2, 5, '2026-11-22 11:00:00', 'View Password'),
    (4, 2, 9, '2026-11-23 12:00:00', 'View Password'), (5, 2, 1, '2026-11-24 13:00:00', 'Copy Password'), (6, 3, 6, '2026-11-25 14:00:00', 'View Password');
INSERT INTO ResetTaskQueue VALUES (1, 3, '2026-12-20 18:00:00');
