-- SMS database: tables, stored procedures and the first login.
CREATE SCHEMA pf;
GO

CREATE TABLE dbo.tblStudent (
    StudentID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    DateCreated datetime NULL,
    FirstName nvarchar(20) NOT NULL,
    MiddleName nvarchar(50) NULL,
    LastName nvarchar(20) NOT NULL,
    FullName AS (CONCAT(FirstName, ' ', MiddleName, ' ', LastName)),
    Gender nvarchar(10) NOT NULL,
    BirthDate date NOT NULL,
    Age AS (DATEDIFF(year, BirthDate, GETDATE())),
    GuardianName nvarchar(100) NOT NULL,
    Address nvarchar(max) NULL,
    PhoneNo nvarchar(100) NULL,
    Email nvarchar(100) NULL
);
GO

CREATE TABLE dbo.tblTeacher (
    TeacherID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TeacherName nvarchar(50) NOT NULL,
    PhoneNo nvarchar(50) NOT NULL,
    Email nvarchar(50) NULL,
    Address nvarchar(max) NULL,
    CourseID int NOT NULL,
    CourseName nvarchar(50) NOT NULL
);
GO

CREATE TABLE dbo.tblMark (
    MarkID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CourseID int NOT NULL,
    StudentID int NOT NULL,
    CourseName nvarchar(50) NOT NULL,
    StudentName nvarchar(50) NOT NULL,
    Mark nvarchar(10) NOT NULL
);
GO

CREATE TABLE pf.tblCourse (
    CourseID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CourseName nvarchar(50) NOT NULL,
    StudentID int NOT NULL,
    ClassName nchar(10) NOT NULL
);
GO

CREATE TABLE dbo.tblFee (
    FeeID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    StudentID int NOT NULL,
    StudentName nvarchar(50) NOT NULL,
    FormName nvarchar(50) NULL,
    Term nvarchar(50) NULL,
    CourseID int NOT NULL,
    SchoolFeePerTerm money NOT NULL,
    AmountPaid money NOT NULL,
    AmountLeft AS (SchoolFeePerTerm - AmountPaid),
    PaymentDate date NULL
);
GO

CREATE TABLE dbo.tblSchool (
    SchoolID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    SchoolName nvarchar(100) NOT NULL,
    EmailAddress nvarchar(100) NULL,
    PhoneNo nvarchar(50) NULL,
    FaxNo nvarchar(50) NULL,
    Location nvarchar(100) NOT NULL,
    Address nvarchar(max) NULL,
    Website nvarchar(100) NULL
);
GO

CREATE TABLE dbo.tblClass (
    ClassID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ClassName nvarchar(50) NOT NULL
);
GO

CREATE TABLE dbo.tblLogin (
    LoginID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    LoginName nvarchar(10) NOT NULL,
    Password nvarchar(10) NOT NULL,
    FullName nvarchar(50) NOT NULL
);
GO

INSERT INTO dbo.tblLogin (LoginName, Password, FullName) VALUES (N'admin', N'admin', N'Administrator');
GO

CREATE PROCEDURE dbo.spControlPanel
AS
    SELECT StudentID, DateCreated, FirstName, MiddleName, LastName, FullName, Gender, BirthDate, Age, GuardianName, Address, PhoneNo, Email
    FROM dbo.tblStudent;
GO

CREATE PROCEDURE dbo.spInsertStudent
    @CreatedDate datetime, @FirstName nvarchar(20), @MiddleName nvarchar(50), @LastName nvarchar(20),
    @Gender nvarchar(10), @BirthDate date, @GuardianName nvarchar(100), @Address nvarchar(max),
    @PhoneNo nvarchar(100), @Email nvarchar(100)
AS
    INSERT INTO dbo.tblStudent (DateCreated, FirstName, MiddleName, LastName, Gender, BirthDate, GuardianName, Address, PhoneNo, Email)
    VALUES (@CreatedDate, @FirstName, @MiddleName, @LastName, @Gender, @BirthDate, @GuardianName, @Address, @PhoneNo, @Email);
GO

CREATE PROCEDURE dbo.spUpdateStudent
    @studentID int, @CreatedDate datetime, @FirstName nvarchar(20), @MiddleName nvarchar(50), @LastName nvarchar(20),
    @Gender nvarchar(10), @BirthDate date, @GuardianName nvarchar(100), @Address nvarchar(max),
    @PhoneNo nvarchar(100), @Email nvarchar(100)
AS
    UPDATE dbo.tblStudent SET DateCreated = @CreatedDate, FirstName = @FirstName, MiddleName = @MiddleName,
        LastName = @LastName, Gender = @Gender, BirthDate = @BirthDate, GuardianName = @GuardianName,
        Address = @Address, PhoneNo = @PhoneNo, Email = @Email
    WHERE StudentID = @studentID;
GO

CREATE PROCEDURE dbo.spDeleteStudent @studentID int
AS
    DELETE FROM dbo.tblStudent WHERE StudentID = @studentID;
GO

CREATE PROCEDURE dbo.spTeacherTable
AS
    SELECT TeacherID, TeacherName, PhoneNo, Email, Address, CourseID, CourseName FROM dbo.tblTeacher;
GO

CREATE PROCEDURE dbo.spTeacherInsert
    @name nvarchar(50), @phoneno nvarchar(50), @email nvarchar(50), @address nvarchar(max), @courseid int, @coursename nvarchar(50)
AS
    INSERT INTO dbo.tblTeacher (TeacherName, PhoneNo, Email, Address, CourseID, CourseName)
    VALUES (@name, @phoneno, @email, @address, @courseid, @coursename);
GO

CREATE PROCEDURE dbo.spTeacherUpdate
    @TeacherID int, @name nvarchar(50), @phoneno nvarchar(50), @email nvarchar(50), @address nvarchar(max), @courseid int, @coursename nvarchar(50)
AS
    UPDATE dbo.tblTeacher SET TeacherName = @name, PhoneNo = @phoneno, Email = @email, Address = @address,
        CourseID = @courseid, CourseName = @coursename
    WHERE TeacherID = @TeacherID;
GO

CREATE PROCEDURE dbo.spTeacherDelete @TeacherID int
AS
    DELETE FROM dbo.tblTeacher WHERE TeacherID = @TeacherID;
GO

CREATE PROCEDURE dbo.spShowFeeDetails
AS
    SELECT FeeID, StudentID, StudentName, FormName, Term, CourseID, SchoolFeePerTerm, AmountPaid, AmountLeft, PaymentDate
    FROM dbo.tblFee;
GO

CREATE PROCEDURE dbo.spInsertFeeDetails
    @StudentID int, @StudentName nvarchar(50), @FormName nvarchar(50), @Term nvarchar(50), @CourseID int,
    @SchoolFeePerTerm money, @AmountPaid money, @PaymentDate date
AS
    INSERT INTO dbo.tblFee (StudentID, StudentName, FormName, Term, CourseID, SchoolFeePerTerm, AmountPaid, PaymentDate)
    VALUES (@StudentID, @StudentName, @FormName, @Term, @CourseID, @SchoolFeePerTerm, @AmountPaid, @PaymentDate);
GO

CREATE PROCEDURE dbo.spSaveFeeDetails
    @FeeID int, @StudentID int, @StudentName nvarchar(50), @FormName nvarchar(50), @Term nvarchar(50), @CourseID int,
    @SchoolFeePerTerm money, @AmountPaid money, @PaymentDate date
AS
    UPDATE dbo.tblFee SET StudentID = @StudentID, StudentName = @StudentName, FormName = @FormName, Term = @Term,
        CourseID = @CourseID, SchoolFeePerTerm = @SchoolFeePerTerm, AmountPaid = @AmountPaid, PaymentDate = @PaymentDate
    WHERE FeeID = @FeeID;
GO

CREATE PROCEDURE dbo.spRemoveFeeDetails @FeeID int
AS
    DELETE FROM dbo.tblFee WHERE FeeID = @FeeID;
GO

CREATE PROCEDURE dbo.spClassTable
AS
    SELECT ClassID, ClassName FROM dbo.tblClass;
GO

CREATE PROCEDURE dbo.spClassInsert @ClassName nvarchar(50)
AS
    INSERT INTO dbo.tblClass (ClassName) VALUES (@ClassName);
GO

CREATE PROCEDURE dbo.spClassUpdate @ClassID int, @ClassName nvarchar(50)
AS
    UPDATE dbo.tblClass SET ClassName = @ClassName WHERE ClassID = @ClassID;
GO

CREATE PROCEDURE dbo.spClassDelete @ClassID int
AS
    DELETE FROM dbo.tblClass WHERE ClassID = @ClassID;
GO

CREATE PROCEDURE dbo.spLogin @LoginName nvarchar(10), @Password nvarchar(10)
AS
    SELECT LoginID, LoginName, FullName FROM dbo.tblLogin WHERE LoginName = @LoginName AND Password = @Password;
GO

CREATE PROCEDURE dbo.spRegisterUser @FullName nvarchar(50), @LoginName nvarchar(10), @Password nvarchar(10)
AS
    INSERT INTO dbo.tblLogin (LoginName, Password, FullName) VALUES (@LoginName, @Password, @FullName);
GO

CREATE PROCEDURE dbo.spChangePassword @LoginName nvarchar(10), @OldPassword nvarchar(10), @NewPassword nvarchar(10)
AS
    UPDATE dbo.tblLogin SET Password = @NewPassword WHERE LoginName = @LoginName AND Password = @OldPassword;
GO
