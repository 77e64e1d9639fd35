-- The Northwind tables, procedures and a small sample that the program reads and writes.
-- Written for MariaDB run with sql_mode=MSSQL, which stands in for SQL Server here.

CREATE TABLE Customers (
    CustomerID NCHAR(5) NOT NULL PRIMARY KEY,
    CompanyName NVARCHAR(40) NOT NULL,
    ContactName NVARCHAR(30),
    ContactTitle NVARCHAR(30),
    Address NVARCHAR(60),
    City NVARCHAR(15),
    Region NVARCHAR(15),
    PostalCode NVARCHAR(10),
    Country NVARCHAR(15),
    Phone NVARCHAR(24),
    Fax NVARCHAR(24)
);

CREATE TABLE Employees (
    EmployeeID INT AUTO_INCREMENT PRIMARY KEY,
    LastName NVARCHAR(20) NOT NULL,
    FirstName NVARCHAR(10) NOT NULL,
    Title NVARCHAR(30),
    TitleOfCourtesy NVARCHAR(25),
    BirthDate DATETIME,
    HireDate DATETIME,
    Address NVARCHAR(60),
    City NVARCHAR(15),
    Region NVARCHAR(15),
    PostalCode NVARCHAR(10),
    Country NVARCHAR(15),
    HomePhone NVARCHAR(24),
    Extension NVARCHAR(4),
    Photo LONGBLOB,
    Notes TEXT,
    ReportsTo INT,
    PhotoPath NVARCHAR(255)
);

CREATE TABLE Shippers (
    ShipperID INT AUTO_INCREMENT PRIMARY KEY,
    CompanyName NVARCHAR(40) NOT NULL,
    Phone NVARCHAR(24)
);

CREATE TABLE Products (
    ProductID INT AUTO_INCREMENT PRIMARY KEY,
    ProductName NVARCHAR(40) NOT NULL,
    SupplierID INT,
    CategoryID INT,
    QuantityPerUnit NVARCHAR(20),
    UnitPrice DECIMAL(19, 4) DEFAULT 0,
    UnitsInStock SMALLINT DEFAULT 0,
    UnitsOnOrder SMALLINT DEFAULT 0,
    ReorderLevel SMALLINT DEFAULT 0,
    Discontinued BOOLEAN NOT NULL DEFAULT 0
);

CREATE TABLE Orders (
    OrderID INT AUTO_INCREMENT PRIMARY KEY,
    CustomerID NCHAR(5),
    EmployeeID INT,
    OrderDate DATETIME,
    RequiredDate DATETIME,
    ShippedDate DATETIME,
    ShipVia INT,
    Freight DECIMAL(19, 4) DEFAULT 0,
    ShipName NVARCHAR(40),
    ShipAddress NVARCHAR(60),
    ShipCity NVARCHAR(15),
    ShipRegion NVARCHAR(15),
    ShipPostalCode NVARCHAR(10),
    ShipCountry NVARCHAR(15)
);

CREATE TABLE [Order Details] (
    OrderID INT NOT NULL,
    ProductID INT NOT NULL,
    UnitPrice DECIMAL(19, 4) NOT NULL DEFAULT 0,
    Quantity SMALLINT NOT NULL DEFAULT 1,
    Discount FLOAT NOT NULL DEFAULT 0,
    PRIMARY KEY (OrderID, ProductID),
    FOREIGN KEY (OrderID) REFERENCES Orders (OrderID),
    FOREIGN KEY (ProductID) REFERENCES Products (ProductID)
);

-- Parameters are named as their columns; inside a procedure an unqualified name is the
-- parameter, so the columns are qualified.
DELIMITER //

CREATE PROCEDURE Proc_SelectAllOrderList()
BEGIN
    SELECT * FROM Orders;
END //

CREATE PROCEDURE Proc_SelectAllCustomers()
BEGIN
    SELECT * FROM Customers;
END //

CREATE PROCEDURE Proc_SelectAllProducts()
BEGIN
    SELECT * FROM Products;
END //

CREATE PROCEDURE Proc_SelectAllEmployees()
BEGIN
    SELECT * FROM Employees;
END //

CREATE PROCEDURE Proc_SelectAllShippers()
BEGIN
    SELECT * FROM Shippers;
END //

CREATE PROCEDURE Proc_SelectOrderDetail(IN OrderID INT)
BEGIN
    SELECT * FROM [Order Details] d WHERE d.OrderID = OrderID;
END //

CREATE PROCEDURE Proc_InsertOrder(IN CustomerID NCHAR(5), IN EmployeeID INT, IN OrderDate DATETIME,
    IN RequiredDate DATETIME, IN ShippedDate DATETIME, IN ShipVia INT, IN Freight DECIMAL(19, 4),
    IN ShipName NVARCHAR(40), IN ShipAddress NVARCHAR(60), IN ShipCity NVARCHAR(15),
    IN ShipRegion NVARCHAR(15), IN ShipPostalCode NVARCHAR(10), IN ShipCountry NVARCHAR(15))
BEGIN
    INSERT INTO Orders (CustomerID, EmployeeID, OrderDate, RequiredDate, ShippedDate, ShipVia, Freight,
        ShipName, ShipAddress, ShipCity, ShipRegion, ShipPostalCode, ShipCountry)
    VALUES (CustomerID, EmployeeID, OrderDate, RequiredDate, ShippedDate, ShipVia, Freight,
        ShipName, ShipAddress, ShipCity, ShipRegion, ShipPostalCode, ShipCountry);
    SELECT CAST(LAST_INSERT_ID() AS INT) AS OrderID;
END //

CREATE PROCEDURE Proc_UpdateOrder(IN OrderID INT, IN CustomerID NCHAR(5), IN EmployeeID INT,
    IN OrderDate DATETIME, IN RequiredDate DATETIME, IN ShippedDate DATETIME, IN ShipVia INT,
    IN Freight DECIMAL(19, 4), IN ShipName NVARCHAR(40), IN ShipAddress NVARCHAR(60),
    IN ShipCity NVARCHAR(15), IN ShipRegion NVARCHAR(15), IN ShipPostalCode NVARCHAR(10),
    IN ShipCountry NVARCHAR(15))
BEGIN
    UPDATE Orders o SET o.CustomerID = CustomerID, o.EmployeeID = EmployeeID, o.OrderDate = OrderDate,
        o.RequiredDate = RequiredDate, o.ShippedDate = ShippedDate, o.ShipVia = ShipVia,
        o.Freight = Freight, o.ShipName = ShipName, o.ShipAddress = ShipAddress, o.ShipCity = ShipCity,
        o.ShipRegion = ShipRegion, o.ShipPostalCode = ShipPostalCode, o.ShipCountry = ShipCountry
    WHERE o.OrderID = OrderID;
END //

DELIMITER ;

INSERT INTO Customers (CustomerID, CompanyName, ContactName, ContactTitle, Address, City, PostalCode, Country, Phone) VALUES
    ('ALFKI', 'Alfreds Futterkiste', 'Maria Anders', 'Sales Representative', 'Obere Str. 57', 'Berlin', '12209', 'Germany', '030-0074321'),
    ('VINET', 'Vins et alcools Chevalier', 'Paul Henriot', 'Accounting Manager', '59 rue de l''Abbaye', 'Reims', '51100', 'France', '26.47.15.10'),
    ('HANAR', 'Hanari Carnes', 'Mario Pontes', 'Accounting Manager', 'Rua do Paço, 67', 'Rio de Janeiro', '05454-876', 'Brazil', '(21) 555-0091');

INSERT INTO Employees (EmployeeID, LastName, FirstName, Title, TitleOfCourtesy, BirthDate, HireDate, City, Country) VALUES
    (1, 'Davolio', 'Nancy', 'Sales Representative', 'Ms.', '1968-12-08', '1992-05-01', 'Seattle', 'USA'),
    (2, 'Fuller', 'Andrew', 'Vice President, Sales', 'Dr.', '1952-02-19', '1992-08-14', 'Tacoma', 'USA'),
    (5, 'Buchanan', 'Steven', 'Sales Manager', 'Mr.', '1955-03-04', '1993-10-17', 'London', 'UK');

INSERT INTO Shippers (ShipperID, CompanyName, Phone) VALUES
    (1, 'Speedy Express', '(503) 555-9831'),
    (2, 'United Package', '(503) 555-3199'),
    (3, 'Federal Shipping', '(503) 555-9931');

INSERT INTO Products (ProductID, ProductName, SupplierID, CategoryID, QuantityPerUnit, UnitPrice, UnitsInStock) VALUES
    (11, 'Queso Cabrales', 5, 4, '1 kg pkg.', 21, 22),
    (14, 'Tofu', 6, 7, '40 - 100 g pkgs.', 23.25, 35),
    (42, 'Singaporean Hokkien Fried Mee', 20, 5, '32 - 1 kg pkgs.', 14, 26),
    (51, 'Manjimup Dried Apples', 24, 7, '50 - 300 g pkgs.', 53, 20),
    (72, 'Mozzarella di Giovanni', 14, 4, '24 - 200 g pkgs.', 34.8, 14);

INSERT INTO Orders (OrderID, CustomerID, EmployeeID, OrderDate, RequiredDate, ShippedDate, ShipVia, Freight,
    ShipName, ShipAddress, ShipCity, ShipPostalCode, ShipCountry) VALUES
    (10248, 'VINET', 5, '1996-07-04', '1996-08-01', '1996-07-16', 3, 32.38, 'Vins et alcools Chevalier', '59 rue de l''Abbaye', 'Reims', '51100', 'France'),
    (10249, 'ALFKI', 1, '1996-07-05', '1996-08-16', '1996-07-10', 1, 11.61, 'Alfreds Futterkiste', 'Obere Str. 57', 'Berlin', '12209', 'Germany'),
    (10250, 'HANAR', 2, '1996-07-08', '1996-08-05', NULL, 2, 65.83, 'Hanari Carnes', 'Rua do Paço, 67', 'Rio de Janeiro', '05454-876', 'Brazil');

INSERT INTO [Order Details] (OrderID, ProductID, UnitPrice, Quantity, Discount) VALUES
    (10248, 11, 14, 12, 0),
    (10248, 42, 9.8, 10, 0),
    (10248, 72, 34.8, 5, 0),
    (10249, 14, 18.6, 9, 0),
    (10249, 51, 42.4, 40, 0),
    (10250, 51, 42.4, 35, 0.15),
    (10250, 72, 27.2, 15, 0.15);
