-- The program's database: the tables of its typed DataSet, the photo column img of the
-- registers, and the stored procedures that its screens call. Each procedure is one plain
-- statement, which the SQL Server stand-in runs too. Batches end at GO.

CREATE TABLE [Student] (
    [IDStudent] nvarchar(20) NOT NULL PRIMARY KEY,
    [StudentName] nvarchar(20),
    [StudentFamily] nvarchar(20),
    [StudentDataBirth] nvarchar(10),
    [StudentGender] nvarchar(3),
    [StudentIDCard] nvarchar(10),
    [StudentPhone] nvarchar(20),
    [StudentAddress] nvarchar(200),
    [StudentTimeOut] datetime,
    [img] image
)
GO
CREATE TABLE [Professor] (
    [IDProfessor] nvarchar(20) NOT NULL PRIMARY KEY,
    [ProfessorName] nvarchar(20),
    [ProfessorFamily] nvarchar(20),
    [ProfessorDataBirth] nvarchar(10),
    [ProfessorGender] nvarchar(3),
    [ProfessorIDCard] nvarchar(10),
    [ProfessorPhone] nvarchar(20),
    [ProfessorAddress] nvarchar(200),
    [ProfessorTimeOut] datetime,
    [img] image
)
GO
CREATE TABLE [GroupBook] (
    [BookIDGroup] nvarchar(20) NOT NULL PRIMARY KEY,
    [BookGroupName] nvarchar(50)
)
GO
CREATE TABLE [Book] (
    [BookID] nvarchar(20) NOT NULL PRIMARY KEY,
    [BookName] nvarchar(20),
    [BookWritenBy] nvarchar(20),
    [BookData] nvarchar(20),
    [BookDescription] nvarchar(500),
    [BookTitle] nvarchar(20),
    [BookISBN] nvarchar(20),
    [img] image
)
GO
CREATE TABLE [ReservationBook] (
    [BookID] nvarchar(20) NOT NULL PRIMARY KEY,
    [BookName] nvarchar(20),
    [BookWritenBy] nvarchar(20),
    [BookData] nvarchar(20),
    [IDStudent] nvarchar(20) NOT NULL,
    [StudentName] nvarchar(20),
    [StudentFamily] nvarchar(20)
)
GO
CREATE TABLE [SendBookStudent] (
    [BookID] nvarchar(20) NOT NULL PRIMARY KEY,
    [BookName] nvarchar(20),
    [BookWritenBy] nvarchar(20),
    [BookData] nvarchar(10),
    [BookDescription] nvarchar(500),
    [BookISBN] nvarchar(20),
    [IDStudent] nvarchar(20),
    [StudentName] nvarchar(20),
    [StudentFamily] nvarchar(20),
    [StudentDataBirth] nvarchar(10),
    [StudentGender] nvarchar(3),
    [StudentIDCard] nvarchar(10),
    [StudentPhone] nvarchar(20),
    [StudentAddress] nvarchar(200)
)
GO
CREATE TABLE [SendBookProfessor] (
    [IDProfessor] decimal(18, 0) NOT NULL PRIMARY KEY,
    [ProfessorName] nvarchar(20),
    [ProfessorFamily] nvarchar(50),
    [ProfessorDataBirth] nvarchar(50),
    [ProfessorGender] nvarchar(3),
    [ProfessorIDCard] nvarchar(50),
    [ProfessorPhone] nvarchar(20),
    [ProfessorAddress] nvarchar(200),
    [BookID] nvarchar(20),
    [EbookName] nvarchar(50),
    [BookWritenBy] nvarchar(50),
    [BookData] nvarchar(50),
    [BookDescription] nvarchar(500),
    [BookISBN] nvarchar(50)
)
GO
CREATE TABLE [UserLogin] (
    [LoginID] nvarchar(20) NOT NULL PRIMARY KEY,
    [LoginPass] nvarchar(20)
)
GO
-- The one user of a new database.
INSERT INTO [UserLogin] ([LoginID], [LoginPass]) VALUES ('admin', 'admin')
GO

CREATE PROCEDURE LoginChek @LoginID nvarchar(20), @LoginPass nvarchar(20) AS
    SELECT LoginID, LoginPass FROM UserLogin WHERE LoginID = @LoginID AND LoginPass = @LoginPass
GO

CREATE PROCEDURE SelectStudent AS
    SELECT IDStudent, StudentName, StudentFamily, StudentDataBirth, StudentGender, StudentIDCard, StudentPhone, StudentAddress, StudentTimeOut, img FROM Student
GO

CREATE PROCEDURE InsertStudent @IDStudent nvarchar(20), @StudentName nvarchar(20), @StudentFamily nvarchar(20), @StudentDataBirth nvarchar(10), @StudentGender nvarchar(3), @StudentIDCard nvarchar(10), @StudentPhone nvarchar(20), @StudentAddress nvarchar(200), @StudentTimeOut datetime, @img image AS
    INSERT INTO Student (IDStudent, StudentName, StudentFamily, StudentDataBirth, StudentGender, StudentIDCard, StudentPhone, StudentAddress, StudentTimeOut, img) VALUES (@IDStudent, @StudentName, @StudentFamily, @StudentDataBirth, @StudentGender, @StudentIDCard, @StudentPhone, @StudentAddress, @StudentTimeOut, @img)
GO

CREATE PROCEDURE ShowDataStudent @IDStudent nvarchar(20) AS
    SELECT IDStudent, StudentName, StudentFamily, StudentDataBirth, StudentGender, StudentIDCard, StudentPhone, StudentAddress, StudentTimeOut FROM Student WHERE IDStudent = @IDStudent
GO

CREATE PROCEDURE UpdateStudent @IDStudent nvarchar(20), @StudentName nvarchar(20), @StudentFamily nvarchar(20), @StudentDataBirth nvarchar(10), @StudentGender nvarchar(3), @StudentIDCard nvarchar(10), @StudentPhone nvarchar(20), @StudentAddress nvarchar(200), @StudentTimeOut datetime AS
    UPDATE Student SET StudentName = @StudentName, StudentFamily = @StudentFamily, StudentDataBirth = @StudentDataBirth, StudentGender = @StudentGender, StudentIDCard = @StudentIDCard, StudentPhone = @StudentPhone, StudentAddress = @StudentAddress, StudentTimeOut = @StudentTimeOut WHERE IDStudent = @IDStudent
GO

CREATE PROCEDURE DeleteStudent @IDStudent nvarchar(20) AS
    DELETE FROM Student WHERE IDStudent = @IDStudent
GO

CREATE PROCEDURE SelectProfessor AS
    SELECT IDProfessor, ProfessorName, ProfessorFamily, ProfessorDataBirth, ProfessorGender, ProfessorIDCard, ProfessorPhone, ProfessorAddress, ProfessorTimeOut, img FROM Professor
GO

CREATE PROCEDURE InsertProfessor @IDProfessor nvarchar(20), @ProfessorName nvarchar(20), @ProfessorFamily nvarchar(20), @ProfessorDataBirth nvarchar(10), @ProfessorGender nvarchar(3), @ProfessorIDCard nvarchar(10), @ProfessorPhone nvarchar(20), @ProfessorAddress nvarchar(200), @ProfessorTimeOut datetime, @img image AS
    INSERT INTO Professor (IDProfessor, ProfessorName, ProfessorFamily, ProfessorDataBirth, ProfessorGender, ProfessorIDCard, ProfessorPhone, ProfessorAddress, ProfessorTimeOut, img) VALUES (@IDProfessor, @ProfessorName, @ProfessorFamily, @ProfessorDataBirth, @ProfessorGender, @ProfessorIDCard, @ProfessorPhone, @ProfessorAddress, @ProfessorTimeOut, @img)
GO

CREATE PROCEDURE ShowDataProfessor @IDProfessor nvarchar(20) AS
    SELECT IDProfessor, ProfessorName, ProfessorFamily, ProfessorDataBirth, ProfessorGender, ProfessorIDCard, ProfessorPhone, ProfessorAddress, ProfessorTimeOut FROM Professor WHERE IDProfessor = @IDProfessor
GO

CREATE PROCEDURE UpdateProfessor @IDProfessor nvarchar(20), @ProfessorName nvarchar(20), @ProfessorFamily nvarchar(20), @ProfessorDataBirth nvarchar(10), @ProfessorGender nvarchar(3), @ProfessorIDCard nvarchar(10), @ProfessorPhone nvarchar(20), @ProfessorAddress nvarchar(200), @ProfessorTimeOut datetime AS
    UPDATE Professor SET ProfessorName = @ProfessorName, ProfessorFamily = @ProfessorFamily, ProfessorDataBirth = @ProfessorDataBirth, ProfessorGender = @ProfessorGender, ProfessorIDCard = @ProfessorIDCard, ProfessorPhone = @ProfessorPhone, ProfessorAddress = @ProfessorAddress, ProfessorTimeOut = @ProfessorTimeOut WHERE IDProfessor = @IDProfessor
GO

CREATE PROCEDURE DeleteProfessor @IDProfessor nvarchar(20) AS
    DELETE FROM Professor WHERE IDProfessor = @IDProfessor
GO

CREATE PROCEDURE SelectBook AS
    SELECT BookID, BookName, BookWritenBy, BookData, BookDescription, BookTitle, BookISBN, img FROM Book
GO

CREATE PROCEDURE InsertBook @BookID nvarchar(20), @BookName nvarchar(20), @BookWritenBy nvarchar(20), @BookData nvarchar(20), @BookDescription nvarchar(500), @BookTitle nvarchar(20), @BookISBN nvarchar(20), @img image AS
    INSERT INTO Book (BookID, BookName, BookWritenBy, BookData, BookDescription, BookTitle, BookISBN, img) VALUES (@BookID, @BookName, @BookWritenBy, @BookData, @BookDescription, @BookTitle, @BookISBN, @img)
GO

CREATE PROCEDURE ShowDataBook @BookID nvarchar(20) AS
    SELECT BookID, BookName, BookWritenBy, BookData, BookDescription, BookTitle, BookISBN FROM Book WHERE BookID = @BookID
GO

CREATE PROCEDURE UpdateBook @BookID nvarchar(20), @BookName nvarchar(20), @BookWritenBy nvarchar(20), @BookData nvarchar(20), @BookDescription nvarchar(500), @BookTitle nvarchar(20), @BookISBN nvarchar(20) AS
    UPDATE Book SET BookName = @BookName, BookWritenBy = @BookWritenBy, BookData = @BookData, BookDescription = @BookDescription, BookTitle = @BookTitle, BookISBN = @BookISBN WHERE BookID = @BookID
GO

CREATE PROCEDURE DeleteBook @BookID nvarchar(20) AS
    DELETE FROM Book WHERE BookID = @BookID
GO

CREATE PROCEDURE SelectGroupBook AS
    SELECT BookIDGroup, BookGroupName FROM GroupBook
GO

CREATE PROCEDURE InsertGroupBook @BookIDGroup nvarchar(20), @BookGroupName nvarchar(50) AS
    INSERT INTO GroupBook (BookIDGroup, BookGroupName) VALUES (@BookIDGroup, @BookGroupName)
GO

CREATE PROCEDURE ShowDataGroupBook @BookIDGroup nvarchar(20) AS
    SELECT BookIDGroup, BookGroupName FROM GroupBook WHERE BookIDGroup = @BookIDGroup
GO

CREATE PROCEDURE UpdateGroupBook @BookIDGroup nvarchar(20), @BookGroupName nvarchar(50) AS
    UPDATE GroupBook SET BookGroupName = @BookGroupName WHERE BookIDGroup = @BookIDGroup
GO

CREATE PROCEDURE DeleteGroupBook @BookIDGroup nvarchar(20) AS
    DELETE FROM GroupBook WHERE BookIDGroup = @BookIDGroup
GO

CREATE PROCEDURE SearchStudenetReservation @IDStudent nvarchar(20), @StudentName nvarchar(20), @StudentFamily nvarchar(20) AS
    SELECT IDStudent, StudentName, StudentFamily FROM Student WHERE IDStudent = @IDStudent
GO

CREATE PROCEDURE SearchProfessorReservation @IDProfessor nvarchar(20), @ProfessorName nvarchar(20), @ProfessorFamily nvarchar(20) AS
    SELECT IDProfessor, ProfessorName, ProfessorFamily FROM Professor WHERE IDProfessor = @IDProfessor
GO

CREATE PROCEDURE SearchBookReservation @BookID nvarchar(20), @BookName nvarchar(20), @BookWritenBy nvarchar(20), @BookData nvarchar(20) AS
    SELECT BookID, BookName, BookWritenBy, BookData FROM Book WHERE BookID = @BookID
GO

CREATE PROCEDURE InsertBookReservation @BookID nvarchar(20), @BookName nvarchar(20), @BookWritenBy nvarchar(20), @BookData nvarchar(20), @IDStudent nvarchar(20), @StudentName nvarchar(20), @StudentFamily nvarchar(20) AS
    INSERT INTO ReservationBook (BookID, BookName, BookWritenBy, BookData, IDStudent, StudentName, StudentFamily) VALUES (@BookID, @BookName, @BookWritenBy, @BookData, @IDStudent, @StudentName, @StudentFamily)
GO

CREATE PROCEDURE SelectBookReservation AS
    SELECT BookID, BookName, BookWritenBy, BookData, IDStudent, StudentName, StudentFamily FROM ReservationBook
GO

CREATE PROCEDURE DeleteBookReservation @BookID nvarchar(20) AS
    DELETE FROM ReservationBook WHERE BookID = @BookID
GO

CREATE PROCEDURE SearchSendBookStudent @IDStudent nvarchar(20), @StudentName nvarchar(20), @StudentFamily nvarchar(20), @StudentDataBirth nvarchar(10), @StudentGender nvarchar(3), @StudentIDCard nvarchar(10), @StudentPhone nvarchar(20), @StudentAddress nvarchar(200) AS
    SELECT IDStudent, StudentName, StudentFamily, StudentDataBirth, StudentGender, StudentIDCard, StudentPhone, StudentAddress FROM Student WHERE IDStudent = @IDStudent
GO

CREATE PROCEDURE SearchSendBookProfessor @IDProfessor nvarchar(20), @ProfessorName nvarchar(20), @ProfessorFamily nvarchar(20), @ProfessorDataBirth nvarchar(10), @ProfessorGender nvarchar(3), @ProfessorIDCard nvarchar(10), @ProfessorPhone nvarchar(20), @ProfessorAddress nvarchar(200) AS
    SELECT IDProfessor, ProfessorName, ProfessorFamily, ProfessorDataBirth, ProfessorGender, ProfessorIDCard, ProfessorPhone, ProfessorAddress FROM Professor WHERE IDProfessor = @IDProfessor
GO

CREATE PROCEDURE SearchBookSendBookStudent @BookID nvarchar(20), @BookName nvarchar(20), @BookWritenBy nvarchar(20), @BookData nvarchar(20), @BookDescription nvarchar(500), @BookISBN nvarchar(20) AS
    SELECT BookID, BookName, BookWritenBy, BookData, BookDescription, BookISBN FROM Book WHERE BookID = @BookID
GO

CREATE PROCEDURE InsertSendBookStudent @IDStudent nvarchar(20), @StudentName nvarchar(20), @StudentFamily nvarchar(20), @StudentDataBirth nvarchar(10), @StudentGender nvarchar(3), @StudentIDCard nvarchar(10), @StudentPhone nvarchar(20), @StudentAddress nvarchar(200), @BookID nvarchar(20), @BookName nvarchar(20), @BookWritenBy nvarchar(20), @BookData nvarchar(10), @BookDescription nvarchar(500), @BookISBN nvarchar(20) AS
    INSERT INTO SendBookStudent (BookID, BookName, BookWritenBy, BookData, BookDescription, BookISBN, IDStudent, StudentName, StudentFamily, StudentDataBirth, StudentGender, StudentIDCard, StudentPhone, StudentAddress) VALUES (@BookID, @BookName, @BookWritenBy, @BookData, @BookDescription, @BookISBN, @IDStudent, @StudentName, @StudentFamily, @StudentDataBirth, @StudentGender, @StudentIDCard, @StudentPhone, @StudentAddress)
GO

CREATE PROCEDURE SelectSendBookStudent AS
    SELECT BookID, BookName, BookWritenBy, BookData, BookDescription, BookISBN, IDStudent, StudentName, StudentFamily, StudentDataBirth, StudentGender, StudentIDCard, StudentPhone, StudentAddress FROM SendBookStudent
GO

CREATE PROCEDURE SearchReciveBookStudent @BookID nvarchar(20), @BookName nvarchar(20), @BookWritenBy nvarchar(20), @BookData nvarchar(10), @BookDescription nvarchar(500), @BookISBN nvarchar(20), @IDStudent nvarchar(20), @StudentName nvarchar(20), @StudentFamily nvarchar(20), @StudentDataBirth nvarchar(10), @StudentGender nvarchar(3), @StudentIDCard nvarchar(10), @StudentPhone nvarchar(20), @StudentAddress nvarchar(200) AS
    SELECT BookID, BookName, BookWritenBy, BookData, BookDescription, BookISBN, IDStudent, StudentName, StudentFamily, StudentDataBirth, StudentGender, StudentIDCard, StudentPhone, StudentAddress FROM SendBookStudent WHERE BookID = @BookID
GO

CREATE PROCEDURE DeleteSendBookStudent @BookID nvarchar(20) AS
    DELETE FROM SendBookStudent WHERE BookID = @BookID
GO
