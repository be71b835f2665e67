CREATE TABLE Admin (
    User_ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Username VARCHAR(255),
    Password VARCHAR(255),
    Full_Name VARCHAR(255)
);

CREATE TABLE Rent (
    Rent_ID INTEGER PRIMARY KEY AUTOINCREMENT,
    First_Name VARCHAR(255),
    Last_Name VARCHAR(255),
    Age INTEGER,
    Cellphone_No VARCHAR(255),
    Telephone_No INTEGER,
    Street_Address VARCHAR(255),
    [City/Town] VARCHAR(255),
    Car_ID INTEGER,
    Car_Name VARCHAR(255),
    Plate_No VARCHAR(255),
    Color VARCHAR(255),
    [Date] DATETIME,
    [Rent/Day] DECIMAL,
    No_of_Days INTEGER,
    Total_Due DECIMAL,
    Processed_By VARCHAR(255)
);

CREATE TABLE Rent_Details (
    RentDetails_ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Rent_ID INTEGER,
    Car_ID INTEGER,
    Plate_No VARCHAR(255),
    Car_Name VARCHAR(255),
    Color VARCHAR(255),
    Quantity INTEGER,
    [Rent/Day] DECIMAL,
    Picture BLOB
);

CREATE TABLE [Return] (
    Return_ID INTEGER PRIMARY KEY AUTOINCREMENT,
    First_Name VARCHAR(255),
    Last_Name VARCHAR(255),
    Car_ID VARCHAR(255),
    Car_Name VARCHAR(255),
    Plate_No VARCHAR(255),
    Date_Borrowed DATETIME,
    Date_Returned DATETIME,
    Processed_By VARCHAR(255)
);

INSERT INTO Admin (Username, Password, Full_Name) VALUES ('admin', 'admin', 'Administrator');

INSERT INTO Rent_Details (Car_ID, Plate_No, Car_Name, Color, Quantity, [Rent/Day]) VALUES (1, 'ABC 123', 'Toyota Vios', 'White', 2, 1500);
INSERT INTO Rent_Details (Car_ID, Plate_No, Car_Name, Color, Quantity, [Rent/Day]) VALUES (2, 'DEF 456', 'Honda City', 'Red', 1, 1800);
INSERT INTO Rent_Details (Car_ID, Plate_No, Car_Name, Color, Quantity, [Rent/Day]) VALUES (3, 'GHI 789', 'Mitsubishi Montero', 'Black', 1, 3000);
