-- Stand-in for the AdventureWorks SQL Server sample database, which can't be had here: its Sales
-- tables cut to the columns that the reports' query reads, with a few rows. Run as the postgres
-- superuser; it (re)creates the role and the database that the default connection string names.
DROP DATABASE IF EXISTS "AdventureWorks" WITH (FORCE);
DROP ROLE IF EXISTS adventureworks;
CREATE ROLE adventureworks LOGIN PASSWORD 'adventureworks';
CREATE DATABASE "AdventureWorks" OWNER adventureworks;
\connect "AdventureWorks"
SET ROLE adventureworks;
CREATE SCHEMA Sales;

CREATE TABLE Sales.SalesTerritory (
    TerritoryID integer PRIMARY KEY,
    Name varchar(50) NOT NULL,
    "Group" varchar(50) NOT NULL
);

CREATE TABLE Sales.Store (
    CustomerID integer PRIMARY KEY,
    Name varchar(50) NOT NULL
);

CREATE TABLE Sales.SalesOrderHeader (
    SalesOrderID integer PRIMARY KEY,
    CustomerID integer NOT NULL REFERENCES Sales.Store,
    TerritoryID integer NOT NULL REFERENCES Sales.SalesTerritory,
    TotalDue numeric(19, 4) NOT NULL
);

INSERT INTO Sales.SalesTerritory VALUES
    (1, 'Northwest', 'North America'),
    (4, 'Southwest', 'North America'),
    (7, 'France', 'Europe');

INSERT INTO Sales.Store VALUES
    (1, 'A Bike Store'),
    (2, 'Progressive Sports'),
    (3, 'Advanced Bike Components'),
    (4, 'Modular Cycle Systems');

INSERT INTO Sales.SalesOrderHeader VALUES
    (43659, 1, 1, 100.50),
    (43660, 1, 1, 200.25),
    (43661, 2, 4, 1500.00),
    (43662, 3, 7, 75.10),
    (43663, 3, 7, 24.90),
    (43664, 4, 4, 999.99);
