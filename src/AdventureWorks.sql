CREATE SCHEMA Production;
CREATE TABLE Production.Product (ProductID integer PRIMARY KEY, Name text);
