-- The attendance database, as far as the reports read it (PostgreSQL, standing in for SQL Server).
CREATE TABLE IF NOT EXISTS ZFP_Person (
    PersonCode varchar(20) PRIMARY KEY,
    PersonCardID varchar(20) NOT NULL,
    FnameT varchar(100),
    LnameT varchar(100),
    FnameE varchar(100),
    LnameE varchar(100),
    Cmb1NameT varchar(100)
);

CREATE TABLE IF NOT EXISTS ZFP_Machine (
    MachCode varchar(20) PRIMARY KEY,
    MachName varchar(100)
);

CREATE TABLE IF NOT EXISTS ZFP_TimeFinger (
    PersonCardID varchar(20) NOT NULL,
    TimeInout timestamp NOT NULL,
    MachCode varchar(20),
    InOutName varchar(50),
    VerifyName varchar(50),
    Temperature decimal(4,1),
    Mask varchar(10)
);

-- Prepared by the program, one row per person and day; read by rpt_TimePersonAllday.
CREATE TABLE IF NOT EXISTS ZFP_TimeFingerTmp2 (
    Cmb1NameT varchar(100),
    PersonCode varchar(20),
    FnameT varchar(100),
    LnameT varchar(100),
    FnameE varchar(100),
    LnameE varchar(100),
    TimeInoutT date,
    Time1 timestamp,
    Time2 timestamp,
    Time3 timestamp,
    Time4 timestamp,
    Time5 timestamp,
    Time6 timestamp,
    Time7 timestamp,
    Time8 timestamp,
    Time9 timestamp,
    Time10 timestamp,
    CountT int
);
