CREATE TABLE Customers (
    cust_pk INTEGER PRIMARY KEY,
    cust_LastName TEXT NOT NULL,
    cust_FirstName TEXT NOT NULL
);

INSERT INTO Customers (cust_pk, cust_LastName, cust_FirstName) VALUES (1, 'Anderson', 'Carol');
INSERT INTO Customers (cust_pk, cust_LastName, cust_FirstName) VALUES (2, 'Baker', 'Thomas');
INSERT INTO Customers (cust_pk, cust_LastName, cust_FirstName) VALUES (3, 'Chen', 'Lisa');
