-- The basicPay database of 004_usingListBox, in place of basicPay.mdf.
CREATE TABLE pay (
    idno     varchar(10) PRIMARY KEY,
    nam      varchar(30),
    paycode  varchar(2),
    payperhr numeric(8, 2),
    hours    numeric(6, 2),
    salary   numeric(10, 2)
);

INSERT INTO pay VALUES
    ('101', 'Ann Lee', 'A', 15.00, 40, 600.00),
    ('102', 'Bob Diaz', 'B', 12.50, 30, 375.00),
    ('103', 'Carla Ruiz', 'A', 18.00, 20, 360.00);
