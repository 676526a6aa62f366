-- BPO: call log, issue categories, companies and users, with sample data (T-SQL).
-- The SQL Server stand-in (stubs/SqlServer) creates the BPO catalog from this script.

CREATE TABLE tblGSCompInfo (
    CompID nvarchar(20) NOT NULL PRIMARY KEY,
    Name nvarchar(100) NOT NULL
);

CREATE TABLE tblGSUserSetup (
    [User] nvarchar(50) NOT NULL PRIMARY KEY,
    Name nvarchar(100) NOT NULL,
    Email nvarchar(100) NULL,
    CompID nvarchar(20) NOT NULL,
    Manager bit NOT NULL DEFAULT 0,
    DepartmentId int NULL,
    AC30GUID uniqueidentifier NULL
);

CREATE TABLE tblSrvAssistants (
    ManagerEmail nvarchar(100) NOT NULL,
    assistant nvarchar(100) NOT NULL
);

CREATE TABLE tblSrvIssueCategory (
    IssueID bigint IDENTITY(1,1) PRIMARY KEY,
    IssueName nvarchar(50) NOT NULL,
    IssueDescription nvarchar(200) NOT NULL
);

CREATE TABLE tblSrvCallLog (
    ID bigint IDENTITY(1,1) PRIMARY KEY,
    CustomerName nvarchar(max) NULL,
    CompID nvarchar(10) NOT NULL,
    OtherCust nvarchar(max) NULL,
    CustomerEmail nvarchar(max) NULL,
    Contact nvarchar(max) NULL,
    OtherContact nvarchar(max) NULL,
    Manager nvarchar(max) NULL,
    ManagerEmail nvarchar(max) NULL,
    Reason nvarchar(max) NULL,
    Category nvarchar(max) NULL,
    IssueCategory nvarchar(max) NULL,
    Solution nvarchar(max) NULL,
    TransferZENBEVIA nvarchar(max) NULL,
    Department nvarchar(max) NULL,
    StartTime datetime NULL,
    EndTime datetime NULL,
    [User] nvarchar(max) NULL,
    TaskID nvarchar(200) NULL
);

INSERT INTO tblGSCompInfo (CompID, Name) VALUES
    ('ACME', 'Acme Corp'),
    ('GLOBEX', 'Globex Inc');

-- Customer contacts (their company's CompID) and corporate staff (CompID 'ZENBEVIA'); the sign-in
-- users agent1 and agent2 are staff with their AC30 guids.
INSERT INTO tblGSUserSetup ([User], Name, Email, CompID, Manager, DepartmentId, AC30GUID) VALUES
    ('pboss', 'Pat Boss', 'pat.boss@acme.example', 'ACME', 1, NULL, NULL),
    ('wcoyote', 'Wile Coyote', 'wile.coyote@acme.example', 'ACME', 0, NULL, NULL),
    ('rrunner', 'Road Runner', 'road.runner@acme.example', 'ACME', 0, NULL, NULL),
    ('hscorpio', 'Hank Scorpio', 'hank.scorpio@globex.example', 'GLOBEX', 1, NULL, NULL),
    ('fgrimes', 'Frank Grimes', 'frank.grimes@globex.example', 'GLOBEX', 0, NULL, NULL),
    ('agent1', 'Ann Agent', 'ann.agent@company.example', 'ZENBEVIA', 0, 1, 'A1B2C3D4-0001-4000-8000-000000000001'),
    ('agent2', 'Bob Builder', 'bob.builder@company.example', 'ZENBEVIA', 0, 2, 'A1B2C3D4-0002-4000-8000-000000000002'),
    ('jsample', 'Jane Sample', 'jane.sample@company.example', 'ZENBEVIA', 0, 1, 'A1B2C3D4-0003-4000-8000-000000000003'),
    ('cclerk', 'Carl Clerk', 'carl.clerk@company.example', 'ZENBEVIA', 0, 3, NULL);

INSERT INTO tblSrvAssistants (ManagerEmail, assistant) VALUES
    ('pat.boss@acme.example', 'amy.aide@acme.example');

INSERT INTO tblSrvIssueCategory (IssueName, IssueDescription) VALUES
    ('Billing', 'Billing question'),
    ('Login', 'Cannot sign in'),
    ('Hardware', 'Hardware problem');

INSERT INTO tblSrvCallLog (CustomerName, CompID, OtherCust, CustomerEmail, Contact, OtherContact, Manager, ManagerEmail, Reason, Category, IssueCategory, Solution, TransferZENBEVIA, Department, StartTime, EndTime, [User], TaskID) VALUES
    ('Acme Corp', 'ACME', '', 'wile.coyote@acme.example', 'Wile Coyote', '', 'Pat Boss', 'pat.boss@acme.example', 'Invoice shows the wrong amount', 'Customer Serv - Included', 'Billing question', 'Corrected the invoice', 'Select', 'Select', '2024-03-04 09:10:00', '2024-03-04 09:25:00', 'agent1', '5000'),
    ('Globex Inc', 'GLOBEX', '', 'frank.grimes@globex.example', 'Frank Grimes', '', 'Hank Scorpio', 'hank.scorpio@globex.example', 'Password reset', 'Customer Serv - Additional', 'Cannot sign in', 'Transfer', 'Bob Builder', 'Engineering', '2024-03-05 14:00:00', '2024-03-05 14:20:00', 'agent2', ''),
    ('Acme Corp', 'ACME', '', 'road.runner@acme.example', 'Road Runner', '', 'Pat Boss', 'pat.boss@acme.example', 'Printer does not start', 'Customer Serv - Included', 'Hardware problem', 'Sent a technician', 'Select', 'Select', '2024-03-06 11:00:00', '2024-03-06 11:05:00', 'agent1', '');
