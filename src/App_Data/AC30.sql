-- AC30: task requests, tasks, task details, departments and task categories, with sample data
-- (T-SQL). The SQL Server stand-in (stubs/SqlServer) creates the AC30 catalog from this script.

CREATE TABLE tblPaDepartment (
    SystemId nvarchar(20) NOT NULL,
    DepartmentId int NOT NULL,
    Description nvarchar(100) NOT NULL,
    PRIMARY KEY (SystemId, DepartmentId)
);

CREATE TABLE tblZENBEVIATaskCategory (
    category nvarchar(50) NOT NULL PRIMARY KEY
);

CREATE TABLE TblZenbeviaTaskRequest (
    SystemId nvarchar(50) NULL,
    CompId nvarchar(50) NULL,
    RequestedByID uniqueidentifier NULL,
    RequestedBy nvarchar(50) NULL,
    TaskId nvarchar(200) NOT NULL PRIMARY KEY,
    Title nvarchar(200) NULL,
    DateRequested datetime NULL,
    Description nvarchar(max) NULL,
    Sr nvarchar(2) NULL,
    Status int NULL,
    ManagerID uniqueidentifier NULL,
    Manager nvarchar(50) NULL,
    Priority int NULL,
    DueDate datetime NULL,
    DateCompleted datetime NULL,
    Billed smallint NULL,
    CreatedUserID uniqueidentifier NOT NULL,
    CreatedDate datetime NOT NULL,
    ModifiedUserID uniqueidentifier NOT NULL,
    ModifiedDate datetime NOT NULL,
    AssignedTo nvarchar(50) NULL,
    AssignedToID uniqueidentifier NULL,
    GroupID int NULL,
    EstimatedDateCompletion datetime NULL
);

CREATE TABLE TblZenbeviaTask (
    TaskId nvarchar(200) NOT NULL PRIMARY KEY,
    SystemId nvarchar(50) NULL,
    TaskRequestId nvarchar(200) NOT NULL,
    GroupId int NULL,
    StatusId int NULL,
    Date datetime NULL,
    Title nvarchar(500) NULL,
    AssignedTo nvarchar(50) NULL,
    AssignedToID uniqueidentifier NULL,
    PriorityId int NULL,
    DueDate datetime NULL,
    DateCompleted datetime NULL,
    Description nvarchar(max) NULL,
    CreatedUserID uniqueidentifier NOT NULL,
    CreatedDate datetime NOT NULL,
    ModifiedUserID uniqueidentifier NOT NULL,
    ModifiedDate datetime NOT NULL,
    PreviousDueDate datetime NULL
);

CREATE TABLE TblZenbeviaTaskDetail (
    SystemId nvarchar(50) NULL,
    TaskId nvarchar(200) NULL,
    Date datetime NULL,
    Comments nvarchar(max) NULL,
    Spences decimal(18,2) NULL,
    TimeExpend int NULL,
    ServiceBy nvarchar(50) NULL,
    Category nvarchar(50) NULL,
    Billable smallint NULL,
    Show smallint NULL,
    SendEmailYN int NOT NULL,
    CreatedUserID uniqueidentifier NOT NULL,
    CreatedDate datetime NOT NULL,
    ModifiedUserID uniqueidentifier NOT NULL,
    ModifiedDate datetime NOT NULL,
    ServiceByID uniqueidentifier NULL,
    DueDate datetime NULL,
    PreviousDueDate datetime NULL,
    DateCompleted datetime NULL,
    Status int NULL,
    PreviousStatusID int NULL
);

INSERT INTO tblPaDepartment (SystemId, DepartmentId, Description) VALUES
    ('ZENBEVIA', 1, 'Customer Service'),
    ('ZENBEVIA', 2, 'Engineering'),
    ('ZENBEVIA', 3, 'Accounting'),
    ('Xacct', 9, 'Archive');

INSERT INTO tblZENBEVIATaskCategory (category) VALUES
    ('Customer Serv - Included'),
    ('Customer Serv - Additional'),
    ('Development');

-- ACME has the included-service task 5000 (request 1000); GLOBEX has only an ordinary task.
INSERT INTO TblZenbeviaTaskRequest (SystemId, CompId, RequestedByID, RequestedBy, TaskId, Title, DateRequested, Description, Sr, Status, ManagerID, Manager, Priority, DueDate, DateCompleted, Billed, CreatedUserID, CreatedDate, ModifiedUserID, ModifiedDate, AssignedTo, AssignedToID, GroupID, EstimatedDateCompletion) VALUES
    ('Xacct', 'ACME', 'A1B2C3D4-0003-4000-8000-000000000003', 'Jane Sample', '1000', 'Customer Serv - Included', '2024-01-02 08:00:00', 'Customer service included in the contract', 'OT', 1, NULL, 'Pat Boss', 2, '2024-12-31 00:00:00', NULL, 1, 'A1B2C3D4-0003-4000-8000-000000000003', '2024-01-02 08:00:00', 'A1B2C3D4-0003-4000-8000-000000000003', '2024-01-02 08:00:00', 'Jane Sample', 'A1B2C3D4-0003-4000-8000-000000000003', 1, '2024-12-31 00:00:00'),
    ('Xacct', 'GLOBEX', 'A1B2C3D4-0002-4000-8000-000000000002', 'Bob Builder', '1001', 'Website update', '2024-02-01 10:00:00', 'Update the contact page', 'OT', 1, NULL, 'Hank Scorpio', 2, '2024-02-15 00:00:00', NULL, 1, 'A1B2C3D4-0002-4000-8000-000000000002', '2024-02-01 10:00:00', 'A1B2C3D4-0002-4000-8000-000000000002', '2024-02-01 10:00:00', 'Bob Builder', 'A1B2C3D4-0002-4000-8000-000000000002', 1, '2024-02-15 00:00:00');

INSERT INTO TblZenbeviaTask (TaskId, SystemId, TaskRequestId, GroupId, StatusId, Date, Title, AssignedTo, AssignedToID, PriorityId, DueDate, DateCompleted, Description, CreatedUserID, CreatedDate, ModifiedUserID, ModifiedDate, PreviousDueDate) VALUES
    ('5000', 'Xacct', '1000', 1, 1, '2024-01-02 08:00:00', 'Customer Serv - Included', 'Jane Sample', 'A1B2C3D4-0003-4000-8000-000000000003', 2, '2024-12-31 00:00:00', NULL, 'Included customer service calls', 'A1B2C3D4-0003-4000-8000-000000000003', '2024-01-02 08:00:00', 'A1B2C3D4-0003-4000-8000-000000000003', '2024-01-02 08:00:00', '2024-12-31 00:00:00'),
    ('5001', 'Xacct', '1001', 1, 1, '2024-02-01 10:00:00', 'Website update', 'Bob Builder', 'A1B2C3D4-0002-4000-8000-000000000002', 2, '2024-02-15 00:00:00', NULL, 'Update the contact page', 'A1B2C3D4-0002-4000-8000-000000000002', '2024-02-01 10:00:00', 'A1B2C3D4-0002-4000-8000-000000000002', '2024-02-01 10:00:00', '2024-02-15 00:00:00');

INSERT INTO TblZenbeviaTaskDetail (SystemId, TaskId, Date, Comments, Spences, TimeExpend, ServiceBy, Category, Billable, Show, SendEmailYN, CreatedUserID, CreatedDate, ModifiedUserID, ModifiedDate, ServiceByID, DueDate, PreviousDueDate, DateCompleted, Status, PreviousStatusID) VALUES
    ('Xacct', '5000', '2024-03-04 09:25:00', 'Corrected the invoice', 12.50, 15, 'Ann Agent', 'Customer Serv - Included', 1, 0, 1, 'A1B2C3D4-0001-4000-8000-000000000001', '2024-03-04 09:25:00', 'A1B2C3D4-0001-4000-8000-000000000001', '2024-03-04 09:25:00', 'A1B2C3D4-0001-4000-8000-000000000001', '2024-12-31 00:00:00', '2024-12-31 00:00:00', NULL, 1, 1);
