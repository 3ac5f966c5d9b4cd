-- The time-attendance database that the reports read (PostgreSQL in place of SQL Server).
CREATE TABLE IF NOT EXISTS persons (
    PersonCode varchar(20) PRIMARY KEY,
    PersonCardID varchar(20) NOT NULL,
    FnameT varchar(100),
    LnameT varchar(100),
    FnameE varchar(100),
    LnameE varchar(100),
    Cmb1NameT varchar(100),
    Cmb2NameT varchar(100),
    Cmb3NameT varchar(100),
    Cmb4NameT varchar(100),
    Cmb5NameT varchar(100),
    Cmb6NameT varchar(100),
    PositionNameT varchar(100)
);

CREATE TABLE IF NOT EXISTS machines (
    MachCode varchar(20) PRIMARY KEY,
    MachName varchar(100)
);

CREATE TABLE IF NOT EXISTS punches (
    PersonCardID varchar(20) NOT NULL,
    TimeInout timestamp NOT NULL,
    InOutMode varchar(10),
    VerifyMode varchar(10),
    MachCode varchar(20)
);

CREATE TABLE IF NOT EXISTS plans (
    DateI date NOT NULL,
    Cmb1NameT varchar(100),
    Cmb2NameT varchar(100),
    Cmb3NameT varchar(100),
    Cmb4NameT varchar(100),
    Cmb5NameT varchar(100),
    PositionNameT varchar(100),
    Amount integer NOT NULL
);
