-- The RaldeTra database: patients, their visits (Details) and the medicines list.
CREATE TABLE Patients (
    Code INT NOT NULL PRIMARY KEY,
    Name NVARCHAR(MAX) NULL,
    Gender NVARCHAR(50) NULL,
    MobileNum NVARCHAR(50) NULL,
    Job NVARCHAR(MAX) NULL,
    Marital NVARCHAR(50) NULL,
    Age INT NULL,
    Address NVARCHAR(MAX) NULL
);

CREATE TABLE Details (
    Id INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Code INT NOT NULL,
    ExDate DATETIME NOT NULL,
    Type NVARCHAR(MAX) NULL,
    Complain NVARCHAR(MAX) NULL,
    Weight DECIMAL(5,2) NULL,
    Height DECIMAL(5,2) NULL,
    Diagnostics NVARCHAR(MAX) NULL,
    LabResult NVARCHAR(MAX) NULL,
    ImageResult NVARCHAR(MAX) NULL,
    Treatment NVARCHAR(MAX) NULL,
    Price MONEY NULL,
    AddPrice MONEY NULL,
    Addreason NVARCHAR(MAX) NULL,
    Discount MONEY NULL,
    TotalPrice MONEY NULL,
    History NVARCHAR(MAX) NULL,
    Examination NVARCHAR(MAX) NULL,
    prev_med NVARCHAR(MAX) NULL,
    HeartPrice MONEY NULL,
    UltrasonicPrice MONEY NULL,
    ertprice MONEY NULL
);

CREATE TABLE Medicines (
    Id INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Name NVARCHAR(MAX) NULL,
    Ingredients NVARCHAR(MAX) NULL
);
