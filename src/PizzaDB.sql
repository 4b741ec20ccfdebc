CREATE TABLE Customers (
    PhoneNumber VARCHAR(255) NOT NULL PRIMARY KEY,
    FirstName VARCHAR(255),
    LastName VARCHAR(255),
    Address VARCHAR(255),
    City VARCHAR(255),
    State VARCHAR(255),
    Zip VARCHAR(50),
    Comment VARCHAR(255)
);

CREATE TABLE Orders (
    PhoneNumber VARCHAR(50),
    OrderDate DATETIME,
    TotalCost DECIMAL,
    OrderNumber INTEGER NOT NULL PRIMARY KEY
);

CREATE TABLE Pizzas (
    OrderNumber INTEGER,
    Delivery VARCHAR(50),
    PizzaSize VARCHAR(50),
    Toppings VARCHAR(50),
    Cost DECIMAL,
    SpecialInfo VARCHAR(50)
);
