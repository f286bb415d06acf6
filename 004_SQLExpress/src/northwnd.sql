-- Northwind catalog for the SQL Server stand-in (stubs/SqlExpress): the three tables that
-- frmSQLX and its TableAdapters use, with their SQL Server types, and a few customers.
-- Dates are written as yyyy-MM-dd HH:mm:ss.fff, the form in which the stand-in stores them.
CREATE TABLE dbo.Customers (
    CustomerID nchar(5) NOT NULL PRIMARY KEY,
    CompanyName nvarchar(40) NOT NULL,
    ContactName nvarchar(30) NULL,
    ContactTitle nvarchar(30) NULL,
    Address nvarchar(60) NULL,
    City nvarchar(15) NULL,
    Region nvarchar(15) NULL,
    PostalCode nvarchar(10) NULL,
    Country nvarchar(15) NULL,
    Phone nvarchar(24) NULL,
    Fax nvarchar(24) NULL);

CREATE TABLE dbo.Orders (
    OrderID integer PRIMARY KEY,
    CustomerID nchar(5) NULL REFERENCES Customers (CustomerID),
    EmployeeID int NULL,
    OrderDate datetime NULL,
    RequiredDate datetime NULL,
    ShippedDate datetime NULL,
    ShipVia int NULL,
    Freight money NULL DEFAULT 0,
    ShipName nvarchar(40) NULL,
    ShipAddress nvarchar(60) NULL,
    ShipCity nvarchar(15) NULL,
    ShipRegion nvarchar(15) NULL,
    ShipPostalCode nvarchar(10) NULL,
    ShipCountry nvarchar(15) NULL);

CREATE TABLE dbo.[Order Details] (
    OrderID int NOT NULL REFERENCES Orders (OrderID),
    ProductID int NOT NULL,
    UnitPrice money NOT NULL DEFAULT 0,
    Quantity smallint NOT NULL DEFAULT 1,
    Discount real NOT NULL DEFAULT 0,
    PRIMARY KEY (OrderID, ProductID));

INSERT INTO dbo.Customers VALUES
('ALFKI', 'Alfreds Futterkiste', 'Maria Anders', 'Sales Representative', 'Obere Str. 57', 'Berlin', NULL, '12209', 'Germany', '030-0074321', '030-0076545'),
('ANATR', 'Ana Trujillo Emparedados y helados', 'Ana Trujillo', 'Owner', 'Avda. de la Constitución 2222', 'México D.F.', NULL, '05021', 'Mexico', '(5) 555-4729', '(5) 555-3745'),
('ANTON', 'Antonio Moreno Taquería', 'Antonio Moreno', 'Owner', 'Mataderos  2312', 'México D.F.', NULL, '05023', 'Mexico', '(5) 555-3932', NULL),
('AROUT', 'Around the Horn', 'Thomas Hardy', 'Sales Representative', '120 Hanover Sq.', 'London', NULL, 'WA1 1DP', 'UK', '(171) 555-7788', '(171) 555-6750'),
('BERGS', 'Berglunds snabbköp', 'Christina Berglund', 'Order Administrator', 'Berguvsvägen  8', 'Luleå', NULL, 'S-958 22', 'Sweden', '0921-12 34 65', '0921-12 34 67');

INSERT INTO dbo.Orders VALUES
(10643, 'ALFKI', 6, '1997-08-25 00:00:00.000', '1997-09-22 00:00:00.000', '1997-09-02 00:00:00.000', 1, 29.46, 'Alfreds Futterkiste', 'Obere Str. 57', 'Berlin', NULL, '12209', 'Germany'),
(10692, 'ALFKI', 4, '1997-10-03 00:00:00.000', '1997-10-31 00:00:00.000', '1997-10-13 00:00:00.000', 2, 61.02, 'Alfred''s Futterkiste', 'Obere Str. 57', 'Berlin', NULL, '12209', 'Germany'),
(10308, 'ANATR', 7, '1996-09-18 00:00:00.000', '1996-10-16 00:00:00.000', '1996-09-24 00:00:00.000', 3, 1.61, 'Ana Trujillo Emparedados y helados', 'Avda. de la Constitución 2222', 'México D.F.', NULL, '05021', 'Mexico'),
(10365, 'ANTON', 3, '1996-11-27 00:00:00.000', '1996-12-25 00:00:00.000', '1996-12-02 00:00:00.000', 2, 22.0, 'Antonio Moreno Taquería', 'Mataderos  2312', 'México D.F.', NULL, '05023', 'Mexico');

INSERT INTO dbo.[Order Details] VALUES
(10643, 28, 45.6, 15, 0.25),
(10643, 39, 18.0, 21, 0.25),
(10643, 46, 12.0, 2, 0.25),
(10692, 63, 43.9, 20, 0),
(10308, 69, 28.8, 1, 0),
(10308, 70, 12.0, 5, 0),
(10365, 11, 16.8, 24, 0);
