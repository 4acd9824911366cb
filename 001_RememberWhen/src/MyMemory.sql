-- The schema of MyMemory.mdb, made by the build with the sqlite3 tool when none is beside the exe.
-- Row '100' of Properties holds the defaults that _Public.vb's field initializers show.
CREATE TABLE Memory (
    Memory_ID INTEGER PRIMARY KEY AUTOINCREMENT,
    MemoryDate DATETIME,
    Review BIT,
    DateUncertain BIT,
    Subject VARCHAR(255),
    Info TEXT,
    InfoText TEXT
);

CREATE TABLE MemCat (
    MemCat_ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Memory_ID INT,
    Category_ID INT
);

CREATE TABLE Category (
    Category_ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Parent_ID INT,
    Info VARCHAR(255),
    IconID INT
);

CREATE TABLE Properties (
    Properties_ID VARCHAR(10) PRIMARY KEY,
    ColorOneA INT, ColorOneR INT, ColorOneG INT, ColorOneB INT,
    ColorTwoA INT, ColorTwoR INT, ColorTwoG INT, ColorTwoB INT,
    ColorThreeA INT, ColorThreeR INT, ColorThreeG INT, ColorThreeB INT,
    ColorGradient1A INT, ColorGradient1R INT, ColorGradient1G INT, ColorGradient1B INT,
    ColorGradient2A INT, ColorGradient2R INT, ColorGradient2G INT, ColorGradient2B INT,
    ColorPaperA INT, ColorPaperR INT, ColorPaperG INT, ColorPaperB INT,
    ColorWorkspaceA INT, ColorWorkspaceR INT, ColorWorkspaceG INT, ColorWorkspaceB INT,
    ColorLabelFontA INT, ColorLabelFontR INT, ColorLabelFontG INT, ColorLabelFontB INT,
    ColorPaperFontA INT, ColorPaperFontR INT, ColorPaperFontG INT, ColorPaperFontB INT,
    ColorWorkspaceFontA INT, ColorWorkspaceFontR INT, ColorWorkspaceFontG INT, ColorWorkspaceFontB INT,
    CountOne INT, CountTwo INT, CountThree INT,
    DefaultDraft BIT, ShowMemory BIT, ShowMemoryLogin BIT,
    SpellCheckLanguage VARCHAR(255)
);

INSERT INTO Properties VALUES ('100',
    255, 255, 225, 196,
    255, 255, 160, 66,
    255, 255, 128, 0,
    255, 221, 236, 254,
    255, 135, 173, 228,
    255, 244, 243, 234,
    255, 234, 242, 234,
    255, 25, 25, 112,
    255, 0, 0, 0,
    255, 25, 25, 112,
    1, 2, 3,
    0, 0, 0,
    'en_US.dic');
