-- GarvaVan database: tables and the seed rows that no screen enters.
-- Plain T-SQL; the SQL Server stand-in (stubs/SqlServerStandIn) builds a new database from it.

CREATE TABLE tbl_UserMaster (
    User_ID NVARCHAR(20) NOT NULL PRIMARY KEY,
    User_Name NVARCHAR(50) NOT NULL,
    User_Pwd NVARCHAR(200) NOT NULL
);

CREATE TABLE Tbl_VendorTypeMaster (
    VT_ID INT NOT NULL PRIMARY KEY,
    VT_Name NVARCHAR(50) NOT NULL,
    VT_Is_Supplier BIT NOT NULL DEFAULT 0
);

CREATE TABLE Tbl_VendorMaster (
    Vendor_ID NVARCHAR(20) NOT NULL PRIMARY KEY,
    Vendor_Name NVARCHAR(100) NOT NULL,
    Vendor_TypeID INT NOT NULL,
    Vendor_Address NVARCHAR(250) NULL,
    Vendor_Mob NVARCHAR(30) NULL,
    Vendor_Email NVARCHAR(100) NULL,
    Vendor_Phone NVARCHAR(30) NULL,
    Vendor_VAT_Number NVARCHAR(50) NULL,
    Vendor_ContactPerson NVARCHAR(100) NULL,
    CreatedBy NVARCHAR(50) NULL
);

CREATE TABLE Tbl_ChargesMaster (
    Ch_ID NVARCHAR(20) NOT NULL PRIMARY KEY,
    Ch_Name NVARCHAR(100) NOT NULL
);

CREATE TABLE tbl_UnitMaster (
    _UnitID INT IDENTITY(1,1) PRIMARY KEY,
    _UnitName NVARCHAR(50) NOT NULL,
    _UnitShortCode NVARCHAR(20) NULL,
    _IsBaseUnit NVARCHAR(3) NOT NULL DEFAULT 'No',
    _BaseUnitQty DECIMAL(18,3) NULL,
    _BaseUnitID INT NULL
);

CREATE TABLE Tbl_CurrencyMaster (
    CUR_ID INT NOT NULL PRIMARY KEY,
    CUR_ShortName NVARCHAR(10) NOT NULL
);

CREATE TABLE Tbl_ProductMaster (
    Product_ID INT NOT NULL PRIMARY KEY,
    Product_Name NVARCHAR(100) NOT NULL
);

CREATE TABLE Tbl_Supplier_Invoice_Header (
    SI_ID NVARCHAR(20) NOT NULL PRIMARY KEY,
    SI_InvoiceNo NVARCHAR(50) NULL,
    SI_Date DATETIME NULL,
    SI_SupID NVARCHAR(20) NULL
);

CREATE TABLE Tbl_Supplier_Invoice_Detail (
    SID_ID NVARCHAR(20) NOT NULL,
    SID_ProductID INT NULL,
    SID_UOM_ID INT NULL,
    SID_PackageQty DECIMAL(18,3) NULL,
    SID_Rate_Currency_ID INT NULL,
    SID_Rate DECIMAL(18,3) NULL,
    SID_Tot_Amount DECIMAL(18,3) NULL,
    SID_TotQty_TON DECIMAL(18,3) NULL
);

CREATE TABLE Tbl_WayBill_Header (
    WBH_ID NVARCHAR(20) NOT NULL PRIMARY KEY,
    WBH_BL_Number NVARCHAR(50) NULL,
    WBH_SupInvID NVARCHAR(20) NULL,
    WBH_ShippedDate DATETIME NULL,
    WBH_WayBillDate DATETIME NULL
);

CREATE TABLE Tbl_WayBill_ProductsDet (
    WBH_P_ID NVARCHAR(20) NOT NULL,
    WBP_ProductID INT NULL,
    WBP_Unit_ID INT NULL,
    WBP_Qty DECIMAL(18,3) NULL,
    WBP_TotWeight DECIMAL(18,3) NULL,
    WBP_ContainerNO NVARCHAR(50) NULL,
    WBP_Measurement DECIMAL(18,3) NULL
);

CREATE TABLE Tbl_WayBill_InvoiceDet (
    WBH_ID_I NVARCHAR(20) NOT NULL,
    WBI_ChargeID NVARCHAR(20) NULL,
    WBI_Rate DECIMAL(18,3) NULL,
    WBI_UnitID INT NULL,
    WBI_CurrencyID INT NULL,
    WBI_Qty DECIMAL(18,3) NULL,
    WBI_Amount DECIMAL(18,3) NULL
);
GO

-- User_Pwd holds EncryptedPwd of the password: admin/admin, clerk/clerk.
INSERT INTO tbl_UserMaster (User_ID, User_Name, User_Pwd) VALUES ('USR1', 'admin', 'YWRtaW4=');
INSERT INTO tbl_UserMaster (User_ID, User_Name, User_Pwd) VALUES ('USR2', 'clerk', 'Y2xlcms=');

INSERT INTO Tbl_VendorTypeMaster (VT_ID, VT_Name, VT_Is_Supplier) VALUES (1, 'Supplier', 1);
INSERT INTO Tbl_VendorTypeMaster (VT_ID, VT_Name, VT_Is_Supplier) VALUES (2, 'Customer', 0);

INSERT INTO Tbl_CurrencyMaster (CUR_ID, CUR_ShortName) VALUES (1, 'USD');
INSERT INTO Tbl_CurrencyMaster (CUR_ID, CUR_ShortName) VALUES (2, 'EUR');
INSERT INTO Tbl_CurrencyMaster (CUR_ID, CUR_ShortName) VALUES (3, 'AED');

INSERT INTO Tbl_ProductMaster (Product_ID, Product_Name) VALUES (1, 'Cement');
INSERT INTO Tbl_ProductMaster (Product_ID, Product_Name) VALUES (2, 'Steel Bars');
INSERT INTO Tbl_ProductMaster (Product_ID, Product_Name) VALUES (3, 'Timber');
GO
