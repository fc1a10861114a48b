-- The program's database on PostgreSQL, standing in for the Oracle database (the tables of
-- DataSet1) and for the Access database of photos (IMGTABLE).

CREATE TABLE PERSONAL_DETAIL (
    EMPID varchar(10) PRIMARY KEY,
    NAME varchar(15) NOT NULL,
    FNAME varchar(15),
    ADDRESS varchar(20),
    MADD varchar(20),
    AGE numeric,
    TELEPHONE numeric,
    MOBNO numeric,
    DOB date,
    HIREDATE date,
    DEPT varchar(10),
    DEGIANATION varchar(10),
    SALARY numeric
);

CREATE TABLE EMP_ATTENDANC (
    EMPID varchar(10) NOT NULL REFERENCES PERSONAL_DETAIL ON DELETE CASCADE,
    NAME varchar(15) NOT NULL,
    DAT date NOT NULL,
    ATTENDANC varchar(2),
    OVERTIME numeric,
    MONTH varchar(3),
    PRIMARY KEY (EMPID, DAT)
);

-- MONTH is the month of DAT as to_char gives it ("may"), which the attendance report offers.
CREATE FUNCTION attendanc_month() RETURNS trigger AS $$
BEGIN
    NEW.MONTH := to_char(NEW.DAT, 'mon');
    RETURN NEW;
END $$ LANGUAGE plpgsql;

CREATE TRIGGER attendanc_month BEFORE INSERT OR UPDATE ON EMP_ATTENDANC
    FOR EACH ROW EXECUTE FUNCTION attendanc_month();

CREATE TABLE EMP_APPRAISAL (
    EMPID varchar(10) PRIMARY KEY REFERENCES PERSONAL_DETAIL ON DELETE CASCADE,
    NAME varchar(15) NOT NULL,
    DESIGNATION varchar(10),
    DEPT varchar(10),
    APPREREPORT varchar(100)
);

CREATE TABLE EMP_SAL (
    EMPID varchar(10) NOT NULL REFERENCES PERSONAL_DETAIL ON DELETE CASCADE,
    NAME varchar(15) NOT NULL,
    BASIC numeric,
    DA numeric,
    PF numeric,
    DEPT varchar(10),
    POST varchar(10),
    MOTH varchar(5) NOT NULL,
    PRIMARY KEY (EMPID, MOTH)
);

CREATE TABLE EMP_VACANCIES (
    DEPT varchar(10) NOT NULL,
    NO_VACC numeric NOT NULL,
    POSITION varchar(10) NOT NULL,
    DEADLINE date NOT NULL,
    PRIMARY KEY (DEPT, POSITION)
);

CREATE TABLE PASSWORD (
    USERNAME varchar(10) PRIMARY KEY,
    PASSWORD varchar(10) NOT NULL
);

CREATE TABLE IMGTABLE (
    ID varchar(10),
    NAME varchar(15),
    IMG bytea
);

INSERT INTO PASSWORD VALUES ('admin', 'admin');
