-- Northwind.mdb for the Jet stand-in in stubs/: sqlite3 Northwind.mdb < Northwind.sql
CREATE TABLE Products (
    ProductID INTEGER PRIMARY KEY AUTOINCREMENT,
    ProductName VARCHAR(40),
    SupplierID INTEGER,
    CategoryID INTEGER,
    QuantityPerUnit VARCHAR(20),
    UnitPrice CURRENCY,
    UnitsInStock INTEGER,
    UnitsOnOrder INTEGER,
    ReorderLevel INTEGER
);

-- The saved queries that "EXECUTE Name" runs. ?1, ?2, ... take the command's parameters in the
-- order they are added, whatever their names.
CREATE TABLE SavedQueries (
    Name VARCHAR(64) PRIMARY KEY,
    SQL TEXT NOT NULL
);

INSERT INTO SavedQueries (Name, SQL) VALUES
    ('spListaProdutos', 'SELECT * FROM Products'),
    ('spIncluiProduto', 'INSERT INTO Products (ProductName, SupplierID, CategoryID, QuantityPerUnit, UnitPrice, UnitsInStock, UnitsOnOrder, ReorderLevel) VALUES (?1, ?2, ?3, ?4, ?5, ?6, ?7, ?8)'),
    ('spAtualizaProdutos', 'UPDATE Products SET ProductName = ?2 WHERE ProductID = ?1'),
    ('spDeletaProduto', 'DELETE FROM Products WHERE ProductID = ?1'),
    ('procProductsAddItem', 'INSERT INTO Products (ProductName, SupplierID, CategoryID) VALUES (?1, ?2, ?3)'),
    ('procProductsUpdateItem', 'UPDATE Products SET ProductName = ?2 WHERE ProductID = ?1'),
    ('procProductsDeleteItem', 'DELETE FROM Products WHERE ProductID = ?1');
