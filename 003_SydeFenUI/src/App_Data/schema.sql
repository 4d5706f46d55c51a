-- The tables the site's lists read, with the columns of the entity classes in 002_SydeFenModel.
CREATE TABLE Ws_News (
    id INTEGER PRIMARY KEY,
    nclass NVARCHAR(50),
    newstitle NVARCHAR(200),
    newsimg NVARCHAR(200),
    newstext NTEXT,
    newstime DATETIME,
    newswriter NVARCHAR(50),
    newsfrom NVARCHAR(100),
    newshits INT,
    newsonoff BIT NOT NULL DEFAULT 0
);

CREATE TABLE Ws_BookInfo (
    id INTEGER PRIMARY KEY,
    booktitle NVARCHAR(100),
    bookauthor NVARCHAR(50),
    booksum NTEXT,
    bookimg NVARCHAR(200),
    bookstate INT,
    booksq INT,
    bookupdatetitle NVARCHAR(200),
    bookupdateid INT,
    bookupdatetime DATETIME
);

CREATE TABLE Ws_BookChapter (
    id INTEGER PRIMARY KEY,
    bookid INT NOT NULL,
    booktitle NVARCHAR(100),
    chaptertitle NVARCHAR(200),
    chaptertime DATETIME,
    ruleid INT NOT NULL DEFAULT 0,
    chapterurl NVARCHAR(200),
    chapterFrame INT
);

CREATE TABLE Ws_BookComment (
    id INTEGER PRIMARY KEY,
    uid INT,
    username NVARCHAR(50),
    bid INT NOT NULL,
    bookcomment NTEXT,
    bookcommenttime DATETIME,
    Appearance INT,
    Essence INT,
    booktitle NVARCHAR(100),
    Reply INT,
    Click INT,
    ReplyEndTime DATETIME,
    Replyby NVARCHAR(50)
);

CREATE TABLE Ws_UserBookSave (
    id INTEGER PRIMARY KEY,
    userid INT,
    bookid INT
);
