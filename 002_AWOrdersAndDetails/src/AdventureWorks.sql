-- AdventureWorks catalog for the SQL Server stand-in (stubs/SqlExpress): the two tables that the
-- TableAdapters use, with their SQL Server types, and a few orders.
-- Dates are written as yyyy-MM-dd HH:mm:ss.fff and uniqueidentifiers in upper case, the forms
-- in which the stand-in stores the values that clients send.
CREATE TABLE Sales.SalesOrderHeader (
    SalesOrderID integer PRIMARY KEY,
    RevisionNumber tinyint NOT NULL,
    OrderDate datetime NOT NULL,
    DueDate datetime NOT NULL,
    ShipDate datetime NULL,
    Status tinyint NOT NULL,
    OnlineOrderFlag bit NOT NULL,
    SalesOrderNumber nvarchar(25) NULL,
    PurchaseOrderNumber nvarchar(25) NULL,
    AccountNumber nvarchar(15) NULL,
    CustomerID int NOT NULL,
    ContactID int NOT NULL,
    SalesPersonID int NULL,
    TerritoryID int NULL,
    BillToAddressID int NOT NULL,
    ShipToAddressID int NOT NULL,
    ShipMethodID int NOT NULL,
    CreditCardID int NULL,
    CreditCardApprovalCode varchar(15) NULL,
    CurrencyRateID int NULL,
    SubTotal money NOT NULL,
    TaxAmt money NOT NULL,
    Freight money NOT NULL,
    TotalDue money NULL,
    Comment nvarchar(128) NULL,
    rowguid uniqueidentifier NOT NULL,
    ModifiedDate datetime NOT NULL);

CREATE TABLE Sales.SalesOrderDetail (
    SalesOrderID int NOT NULL REFERENCES SalesOrderHeader (SalesOrderID),
    LineNumber tinyint NOT NULL,
    CarrierTrackingNumber nvarchar(25) NULL,
    OrderQty smallint NOT NULL,
    ProductID int NOT NULL,
    SpecialOfferID int NOT NULL,
    UnitPrice money NOT NULL,
    UnitPriceDiscount money NOT NULL,
    LineTotal decimal(38,6) NULL,
    rowguid uniqueidentifier NOT NULL,
    ModifiedDate datetime NOT NULL,
    PRIMARY KEY (SalesOrderID, LineNumber));

INSERT INTO Sales.SalesOrderHeader VALUES
(43659, 1, '2001-07-01 00:00:00.000', '2001-07-13 00:00:00.000', '2001-07-08 00:00:00.000', 5, 0, 'SO43659', 'PO522145787', '10-4020-000676', 676, 378, 279, 5, 985, 985, 5, 16281, '105041Vi84182', NULL, 24643.9362, 1971.5149, 616.0984, 27231.5495, NULL, '79B65321-39CA-4115-9CBA-8FE0903E12E6', '2001-07-08 00:00:00.000'),
(43660, 1, '2001-07-01 00:00:00.000', '2001-07-13 00:00:00.000', '2001-07-08 00:00:00.000', 5, 0, 'SO43660', 'PO18850127500', '10-4020-000117', 117, 216, 279, 5, 921, 921, 5, 5618, '115213Vi29411', NULL, 1553.1035, 124.2483, 38.8276, 1716.1794, NULL, '738DC42D-D03B-48A1-9822-F95A67EA7389', '2001-07-08 00:00:00.000'),
(43661, 1, '2001-07-01 00:00:00.000', '2001-07-13 00:00:00.000', '2001-07-08 00:00:00.000', 5, 0, 'SO43661', 'PO18473189620', '10-4020-000442', 442, 281, 282, 6, 517, 517, 5, 1346, '85274Vi6854', 4, 39077.0, 3125.5, 976.25, 43178.75, 'Deliver to the dock', 'D91B9131-18A4-4A11-BC3A-90B6F53E9D74', '2001-07-08 00:00:00.000'),
(43662, 1, '2001-07-02 00:00:00.000', '2001-07-14 00:00:00.000', '2001-07-09 00:00:00.000', 1, 1, 'SO43662', NULL, '10-4030-011019', 11019, 1102, NULL, 1, 921, 921, 1, NULL, NULL, NULL, 1234.5, 98.76, 30.87, 1364.13, NULL, '4E13E9C2-3D4E-4A3B-9E22-6F0C4C1D7B21', '2001-07-02 00:00:00.000');

INSERT INTO Sales.SalesOrderDetail VALUES
(43659, 1, '4911-403C-98', 1, 776, 1, 2024.994, 0, 2024.994, 'B207C96D-D9E6-402B-8470-2CC176C42283', '2001-07-01 00:00:00.000'),
(43659, 2, '4911-403C-98', 3, 777, 1, 2024.994, 0, 6074.982, '7ABB600D-1E77-41BE-9FE5-B9142CFC08FA', '2001-07-01 00:00:00.000'),
(43659, 3, '4911-403C-98', 1, 778, 1, 2024.994, 0, 2024.994, '475CF8C6-49F6-486E-B0AD-AFC6A50CDD2F', '2001-07-01 00:00:00.000'),
(43660, 1, '6431-4D57-83', 1, 762, 1, 419.4589, 0, 419.4589, '6E903EA3-3B6D-4D8E-9B1F-3F9D8C1C1E49', '2001-07-01 00:00:00.000'),
(43660, 2, '6431-4D57-83', 1, 758, 1, 874.794, 0, 874.794, '5B8D1E0D-8AA4-4B1E-8C28-5F1C1E0A6A77', '2001-07-01 00:00:00.000'),
(43661, 1, '4E0A-4F89-AE', 1, 747, 1, 809.76, 0, 809.76, 'C5F3E9B6-2D5B-4B8C-A0C9-1E2F3A4B5C6D', '2001-07-01 00:00:00.000'),
(43661, 2, '4E0A-4F89-AE', 2, 712, 1, 5.1865, 0.02, 10.1655, '0C9F8E7D-6B5A-4C3D-9E2F-1A0B9C8D7E6F', '2001-07-01 00:00:00.000'),
(43662, 1, NULL, 4, 707, 2, 20.1865, 0.05, 76.7087, '9A8B7C6D-5E4F-4A3B-8C2D-1E0F9A8B7C6D', '2001-07-02 00:00:00.000'),
(43662, 2, NULL, 2, 711, 2, 20.1865, 0, 40.373, '1B2C3D4E-5F6A-4B7C-8D9E-0F1A2B3C4D5E', '2001-07-02 00:00:00.000');
