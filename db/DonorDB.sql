-- The DonorDB database of 001_filterTest, 002_SQL1 and 003_testInsert, in place of DonorDB.mdf.
CREATE TABLE donor (
    didno    varchar(10) PRIMARY KEY,
    dname    varchar(30),
    dstadr   varchar(40),
    dcity    varchar(20),
    dstate   varchar(2),
    dzip     varchar(10),
    dyrfirst integer,
    dcontact varchar(30)
);

CREATE TABLE drive (
    ddriveno  varchar(10) PRIMARY KEY,
    didno     varchar(10),
    ddatecont date
);

CREATE TABLE donation (
    didno     varchar(10),
    ddriveno  varchar(10),
    ddatecont date,
    damtcont  numeric(10, 2)
);

INSERT INTO donor VALUES
    ('11111', 'Stephen Daniels', '123 Elm St', 'Fall River', 'MA', '02720', 2010, 'Ann Daniels'),
    ('12121', 'Jennifer Ames', '24 Benton St', 'Seekonk', 'MA', '02771', 2012, 'Jennifer Ames'),
    ('22222', 'Carl Hersey', '45 Oak St', 'Providence', 'RI', '02901', 2010, 'Ann Hersey');

INSERT INTO drive VALUES
    ('100', '11111', '2014-01-15'),
    ('200', '12121', '2014-06-01');

INSERT INTO donation VALUES
    ('11111', '100', '2014-01-15', 50.00),
    ('12121', '200', '2014-06-01', 75.00),
    ('22222', '200', '2014-06-03', 25.00);
