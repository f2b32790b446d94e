-- The Customers table that CustomersBO reads, with a handful of customers.
DROP TABLE IF EXISTS Customers;
CREATE TABLE Customers (
    cust_pk serial PRIMARY KEY,
    cust_FirstName varchar(50) NOT NULL,
    cust_LastName varchar(50) NOT NULL,
    cust_City varchar(50) NOT NULL,
    cust_Country varchar(50) NOT NULL
);
INSERT INTO Customers (cust_FirstName, cust_LastName, cust_City, cust_Country) VALUES
    ('Maria', 'Garcia', 'Madrid', 'Spain'),
    ('Tom', 'Baker', 'Leeds', 'United Kingdom'),
    ('Li', 'Chen', 'Shanghai', 'China'),
    ('Ann', 'Baker', 'Boston', 'United States'),
    ('Lars', 'Nielsen', 'Aarhus', 'Denmark'),
    ('Amara', 'Okafor', 'Lagos', 'Nigeria');
