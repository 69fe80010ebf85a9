CREATE TABLE DVDs (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    ASIN TEXT,
    Title TEXT NOT NULL,
    Director TEXT,
    Actors TEXT,
    Studio TEXT,
    ReleaseDate TEXT
);
