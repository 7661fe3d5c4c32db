CREATE TABLE CustomerInfo (CustomerNo TEXT, Category TEXT, LastName TEXT, FirstName TEXT, MiddleName TEXT, Address TEXT, Birthday TEXT, Age TEXT, Gender TEXT, ContactNo TEXT, DateJoin TEXT, ExpirationDate TEXT);
CREATE TABLE tblMembership (CustomerID TEXT, MembershipID TEXT, DateJoin TEXT, ExpirationDate TEXT);
CREATE TABLE ProductInfo (ProductCode TEXT PRIMARY KEY, Category TEXT, ProductName TEXT, ProductPrice TEXT, Quantity TEXT, DateAdded TEXT, ProductIn TEXT, ProductOut TEXT, ReturnedProduct TEXT, DateReturned TEXT);
CREATE TABLE tblServiceName (ServiceName TEXT);
CREATE TABLE tblServices (ServiceCode TEXT, Category TEXT, ServiceName TEXT, Price TEXT, MCategory TEXT AS (ServiceName), ID TEXT AS (ServiceCode));
CREATE TABLE tblTransaction (TransactionID TEXT, Category TEXT, MembershipID TEXT, LastName TEXT, FirstName TEXT, MiddleName TEXT, Services TEXT, Rate TEXT, TransactionDate TEXT, TimeIn TEXT, TimeOut TEXT);
CREATE TABLE tblTransactionProduct (TransactionID TEXT, ServiceRate TEXT, ItemNo TEXT, Category TEXT, ProductName TEXT, ProductPrice TEXT, Quantity TEXT, Amount TEXT, Paid TEXT, Change TEXT);
CREATE TABLE tblUser (Username TEXT, Password TEXT);
INSERT INTO tblUser VALUES ('admin', 'admin');
