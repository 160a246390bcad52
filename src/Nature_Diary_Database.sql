CREATE TABLE IF NOT EXISTS Table1 (
    "Rec No" INTEGER PRIMARY KEY AUTOINCREMENT,
    "Date" DATETIME,
    Title TEXT,
    Image1 TEXT,
    Image2 TEXT,
    Image3 TEXT,
    Weather TEXT,
    Location TEXT,
    UserDefine1 TEXT,
    UserDefine2 TEXT,
    Notes TEXT,
    Bird TEXT,
    PicBox1 BLOB,
    PicBox2 BLOB,
    PersonalFirst TEXT,
    Text1 TEXT
);
