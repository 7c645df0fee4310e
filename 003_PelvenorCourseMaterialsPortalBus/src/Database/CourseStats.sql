-- Tables and view of the course statistics database (CourseStatsModel), in SQLite. The view reads
-- ShippingAddress from CourseMaterials.sql, so both scripts go into the same database file.
CREATE TABLE StatsCourseSectionISBN (
    StatsCourseSectionId INTEGER PRIMARY KEY AUTOINCREMENT,
    Id TEXT,
    Term TEXT,
    Department TEXT,
    Course TEXT,
    Section TEXT,
    Instructor TEXT,
    ISBN TEXT,
    Title TEXT,
    New FLOAT NOT NULL,
    Used FLOAT NOT NULL,
    RentNew FLOAT NOT NULL,
    RentUsed FLOAT NOT NULL,
    Digital FLOAT NOT NULL,
    DigitalCount INT GENERATED ALWAYS AS (CAST(Digital AS INT)),
    UsedCount INT GENERATED ALWAYS AS (CAST(Used AS INT)),
    RentNewCount INT GENERATED ALWAYS AS (CAST(RentNew AS INT)),
    RentUsedCount INT GENERATED ALWAYS AS (CAST(RentUsed AS INT)),
    NewCount INT GENERATED ALWAYS AS (CAST(New AS INT)),
    NoTextRequired INT NOT NULL,
    Inches FLOAT NOT NULL,
    Weight FLOAT NOT NULL,
    IsOnline BIT NOT NULL,
    Estimated INT NOT NULL,
    ILearn INT NOT NULL,
    OffCampus INT NOT NULL
);

CREATE TABLE ProvidedMaterials (
    ProvidedMaterialsId INTEGER PRIMARY KEY AUTOINCREMENT,
    Inumber TEXT,
    Isbn TEXT,
    ProvidedIsbn TEXT,
    Condition TEXT,
    Author TEXT,
    Title TEXT,
    Term TEXT,
    DateProvided DATETIME NOT NULL,
    ReservationId INT NOT NULL,
    Status TEXT,
    Method TEXT,
    ClassCode TEXT,
    Detail TEXT,
    Course TEXT,
    TrackingNumber TEXT
);

-- Students holding physical books for a term who have no shipping address for it.
CREATE VIEW StudentsMissingAddressesWithBooks AS
SELECT p.Inumber AS Inumber, COUNT(*) AS BookCount, CAST(p.Term AS INT) AS Term
FROM ProvidedMaterials p
WHERE NOT EXISTS (SELECT 1 FROM ShippingAddress s WHERE s.Inumber = p.Inumber AND s.Term = p.Term)
GROUP BY p.Inumber, p.Term;
