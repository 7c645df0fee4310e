-- Tables of the course-materials database (CourseMaterialsModel and CourseMaterialsContext), in SQLite.
CREATE TABLE SemesterConfig (
    SemesterConfigId INTEGER PRIMARY KEY AUTOINCREMENT,
    RegistrationStartDate DATETIME NOT NULL,
    AddressVerificationDeadline DATETIME NOT NULL,
    PullDate DATETIME NOT NULL,
    ShipDate DATETIME NOT NULL,
    FirstDayOfClass DATETIME NOT NULL,
    AddDropDate DATETIME NOT NULL,
    EbookReleaseDate DATETIME NOT NULL,
    TermToUse TEXT,
    TextExpressPullDate DATETIME NOT NULL,
    GraduationDate DATETIME NOT NULL,
    ReturnStartDate DATETIME NOT NULL,
    OnlineReturnEndDate DATETIME NOT NULL,
    SecondBlockStartDate DATETIME NOT NULL,
    SecondBlockAddDropDate DATETIME NOT NULL,
    MoveInDate DATETIME NOT NULL,
    EndOfSemesterDate DATETIME NOT NULL
);

CREATE TABLE ShippingAddress (
    ShippingAddressId INTEGER PRIMARY KEY AUTOINCREMENT,
    Inumber VARCHAR(10) NOT NULL,
    ShipName VARCHAR(50) NOT NULL,
    Street1 TEXT,
    Street2 TEXT,
    Street3 TEXT,
    City TEXT,
    StateProvince TEXT,
    PostalCode VARCHAR(50),
    CountryCode VARCHAR(50),
    Country VARCHAR(50),
    PhoneNumber VARCHAR(50),
    DateCreated DATETIME,
    LastUpdatedDate DATETIME,
    Term TEXT
);

CREATE TABLE Shipment (
    ShipmentId INTEGER PRIMARY KEY AUTOINCREMENT,
    ShippingAddressId INT NOT NULL,
    Inumber VARCHAR(10) NOT NULL,
    TrackingNumber VARCHAR(50),
    DateCreated DATETIME,
    ShipDate DATETIME,
    EstimatedDeliveryDate DATETIME,
    FedExCustomsData TEXT,
    FedExResponse TEXT,
    IsEmailNotified BIT,
    Term TEXT
);

CREATE TABLE Properties (
    PropertiesId INTEGER PRIMARY KEY AUTOINCREMENT,
    Name TEXT NOT NULL,
    Value TEXT NOT NULL
);

CREATE TABLE SubsidizedStudent (
    SubsidizedStudentId INTEGER PRIMARY KEY AUTOINCREMENT,
    Inumber VARCHAR(10),
    BillType VARCHAR(50),
    TuitionRate DECIMAL(18, 2),
    EmailAddress VARCHAR(80),
    DateAdded DATETIME,
    DateLastUpdated DATETIME,
    Term VARCHAR(4),
    Name TEXT,
    States TEXT
);

CREATE TABLE Enrollment (
    EnrollmentId INTEGER PRIMARY KEY AUTOINCREMENT,
    Crf TEXT,
    Block INT NOT NULL,
    DateEnrolled DATETIME NOT NULL,
    NumberOfCredits INT NOT NULL,
    PosVstId TEXT,
    DateCharged DATETIME NOT NULL,
    DateReturned DATETIME,
    DateDropped DATETIME,
    Status INT NOT NULL,
    BillType TEXT,
    Total DECIMAL(18, 2) NOT NULL,
    StudentId INT NOT NULL REFERENCES SubsidizedStudent (SubsidizedStudentId)
);

CREATE TABLE Message (
    MessageId INTEGER PRIMARY KEY AUTOINCREMENT,
    Inumber TEXT,
    Subject TEXT,
    Message TEXT,
    Term TEXT,
    DateSent DATETIME NOT NULL,
    DateRead DATETIME,
    IsDismissed BIT NOT NULL,
    Priority INT NOT NULL,
    GroupId INT NOT NULL,
    Severity TEXT
);

CREATE TABLE PortalTask (
    PortalTaskId INTEGER PRIMARY KEY AUTOINCREMENT,
    Inumber TEXT,
    Subject TEXT,
    Body TEXT,
    Action TEXT,
    Controller TEXT,
    HeaderColor TEXT,
    Style INT,
    ButtonName TEXT,
    DateCreated DATETIME NOT NULL,
    DateCompleted DATETIME,
    Term TEXT,
    LinkData TEXT
);

CREATE TABLE CommunicationType (
    CommunicationTypeId INTEGER PRIMARY KEY AUTOINCREMENT,
    Name TEXT,
    HasTask BIT NOT NULL,
    HasMessage BIT NOT NULL,
    HasEmail BIT NOT NULL,
    TaskSubject TEXT,
    TaskBody TEXT,
    TaskLink TEXT,
    TaskButtonText TEXT,
    MessageSubject TEXT,
    MessageBody TEXT,
    MessageSeverity TEXT,
    EmailSubject TEXT,
    EmailBody TEXT
);

-- The country list that GetCountryNames and GetCountryCodeFromCountryName read.
INSERT INTO Properties (Name, Value) VALUES ('countries',
    '[{"Name":"Brazil","Code":"BR"},{"Name":"Canada","Code":"CA"},{"Name":"Ghana","Code":"GH"},{"Name":"Japan","Code":"JP"},{"Name":"Mexico","Code":"MX"},{"Name":"Philippines","Code":"PH"},{"Name":"United Kingdom","Code":"GB"},{"Name":"United States","Code":"US"}]');
