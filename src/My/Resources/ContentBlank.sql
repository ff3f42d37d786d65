-- Schema of the blank content file (ContentBlank.sdf, a SQLite database file for the
-- System.Data.SqlServerCe stand-in in stubs/SqlServerCe). Regenerate from the repository root:
-- rm -f src/My/Resources/ContentBlank.sdf && python3 -c "import sqlite3; c = sqlite3.connect('src/My/Resources/ContentBlank.sdf'); c.executescript(open('src/My/Resources/ContentBlank.sql').read()); c.close()"
--
-- Columns and types follow CETools' selects and ConDataSet: int for IDs and numbers, nvarchar(n)
-- with the dataset's MaxLength, ntext for question and answer texts. Each table's ID column is
-- its primary key; CETools.IsContentFile looks for these nine table names.

CREATE TABLE [CardTypes] (
    [CardTypeID] int NOT NULL PRIMARY KEY,
    [CardType] nvarchar(50)
);

CREATE TABLE [Outlines] (
    [OutlineID] int NOT NULL PRIMARY KEY,
    [Year] int,
    [SubjectID] int,
    [TreeKey] nvarchar(30),
    [Topic] nvarchar(200)
);

CREATE TABLE [OutlinesAndQuestions] (
    [OutlinesAndQuestionsID] int NOT NULL PRIMARY KEY,
    [OutlineID] int,
    [QuestionID] int
);

CREATE TABLE [Questions] (
    [QuestionID] int NOT NULL PRIMARY KEY,
    [Question] ntext,
    [Answer1] ntext,
    [Answer2] ntext,
    [Answer3] ntext,
    [Answer4] ntext,
    [Answer5] ntext,
    [AnswerGuide] ntext,
    [TypeID] int,
    [AnswerID] int,
    [FigureID] int,
    [Source] nvarchar(200),
    [Footnote] nvarchar(200),
    [CardTypeID] int,
    [Year] int,
    [SubjectID] int,
    [QuesNumber] int,
    [AuxNum] int,
    [RandList] nvarchar(10),
    [ResourceTypeID] int,
    [TreeKey] nvarchar(30),
    [TestID] int,
    [DiffShort] nvarchar(5),
    [CardType] nvarchar(50)
);

CREATE TABLE [ResourceTypes] (
    [ResourceTypeID] int NOT NULL PRIMARY KEY,
    [ResourceType] nvarchar(100),
    [Year] int
);

CREATE TABLE [Subjects] (
    [SubjectID] int NOT NULL PRIMARY KEY,
    [Subject] nvarchar(100),
    [SubjectLong] nvarchar(100)
);

CREATE TABLE [Tests] (
    [TestID] int NOT NULL PRIMARY KEY,
    [TestSetID] int,
    [TestName] nvarchar(100),
    [Subtitle] nvarchar(200)
);

-- RandList is a number here (ConDataSet's TestsAndQuestions.RandList is Integer), unlike the
-- text RandList of Questions.
CREATE TABLE [TestsAndQuestions] (
    [TestsAndQuestionsID] int NOT NULL PRIMARY KEY,
    [TestID] int,
    [QuestionID] int,
    [QuesNumber] int,
    [AuxNum] int,
    [RandList] int
);

CREATE TABLE [TestSets] (
    [TestSetID] int NOT NULL PRIMARY KEY,
    [SetName] nvarchar(100),
    [Year] int,
    [SubjectID] int,
    [ResourceTypeID] int,
    [ResourceType] nvarchar(100)
);
