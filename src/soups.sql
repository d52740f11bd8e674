CREATE TABLE Brands (
    BID INTEGER PRIMARY KEY AUTOINCREMENT,
    BrandName TEXT(255)
);
CREATE TABLE Soups (
    SID INTEGER PRIMARY KEY AUTOINCREMENT,
    SoupName TEXT(255),
    Cost CURRENCY,
    BID INTEGER REFERENCES Brands (BID),
    Description MEMO
);
INSERT INTO Brands (BrandName) VALUES ('Valley Farm'), ('Harbor Kitchen'), ('Old Mill');
INSERT INTO Soups (SoupName, Cost, BID, Description) VALUES
    ('Tomato', 1.29, 1, 'Smooth tomato soup'),
    ('Chicken Noodle', 1.49, 1, 'Chicken broth with egg noodles'),
    ('Minestrone', 2.19, 2, 'Vegetables, beans and pasta'),
    ('Cream of Mushroom', 1.39, 3, 'Creamy mushroom soup');
