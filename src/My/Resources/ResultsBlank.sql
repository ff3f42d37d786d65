-- Schema of the blank results file (ResultsBlank.sdf, a SQLite database file for the
-- System.Data.SqlServerCe stand-in in stubs/SqlServerCe). Regenerate from the repository root:
-- rm -f src/My/Resources/ResultsBlank.sdf && python3 -c "import sqlite3; c = sqlite3.connect('src/My/Resources/ResultsBlank.sdf'); c.executescript(open('src/My/Resources/ResultsBlank.sql').read()); c.close()"
--
-- Columns and types follow CETools' selects and ResDataSet: int for IDs and numbers, tinyint for
-- the Byte columns (Correct and Answered of TestResults, Viewed and Mastered of CardTracker),
-- bigint for ReviewHistory, datetime for dates, nvarchar(n) or ntext for text. Each table's ID
-- column is its primary key; CETools.IsResultsFile looks for these five table names.

CREATE TABLE [CardTracker] (
    [CardTrackerID] int NOT NULL PRIMARY KEY,
    [StudentID] int,
    [CardID] int,
    [Viewed] tinyint,
    [Mastered] tinyint,
    [LastViewedDate] datetime,
    [MasteredDate] datetime
);

CREATE TABLE [SecurityQuestions] (
    [SecurityQuestionID] int NOT NULL PRIMARY KEY,
    [Question] nvarchar(200)
);

CREATE TABLE [Students] (
    [StudentID] int NOT NULL PRIMARY KEY,
    [Login] nvarchar(50),
    [Password] nvarchar(50),
    [Lastname] nvarchar(50),
    [Firstname] nvarchar(50),
    [Group] nvarchar(50),
    [AuxID] int
);

CREATE TABLE [TestResults] (
    [TestResultID] int NOT NULL PRIMARY KEY,
    [TestID] int,
    [StudentID] int,
    [QuestionID] int,
    [LastModified] datetime,
    [AnswerString] ntext,
    [AnswerID] int,
    [Correct] tinyint,
    [Answered] tinyint,
    [ReviewHistory] bigint
);

CREATE TABLE [TestScores] (
    [TestScoreID] int NOT NULL PRIMARY KEY,
    [StudentID] int,
    [TestID] int,
    [CompletedDate] datetime,
    [Correct] int,
    [Questions] int,
    [Attempted] int
);
