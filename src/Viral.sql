-- The schema of Viral.db. The build makes the database from it where none is there yet.
CREATE TABLE CustomersTable (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Name TEXT,
    Mob_Num TEXT,
    Address TEXT,
    National_ID TEXT,
    Notes TEXT
);

CREATE TABLE EmployeesTable (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Name TEXT,
    Mob_Num TEXT,
    Address TEXT,
    National_ID TEXT,
    Notes TEXT
);

CREATE TABLE ServicesTable (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Cust_ID INTEGER REFERENCES CustomersTable (ID),
    Service TEXT,
    Date_Of_Service DATETIME,
    Deadline DATETIME,
    Description TEXT,
    Total_Cost DECIMAL,
    Finished BOOLEAN,
    Notes TEXT
);

CREATE TABLE ServiceCostTable (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Service_ID INTEGER REFERENCES ServicesTable (ID),
    Date_Of_Payment DATETIME,
    Technique TEXT,
    Cost DECIMAL,
    Notes TEXT
);

CREATE TABLE FeesTable (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Employee_ID INTEGER REFERENCES EmployeesTable (ID),
    Date_Of_Payment DATETIME,
    Tasks_Summary TEXT,
    Cost DECIMAL,
    Technique TEXT,
    Notes TEXT
);
