-- The database of WindowsApplication19; the build makes db.sqlite beside the program from it.
CREATE TABLE workers (
    WorkerID INTEGER PRIMARY KEY,
    WorkerName TEXT
);

CREATE TABLE [Time] (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    WorkerID INTEGER,
    EnterTime DATETIME,
    ExitTime DATETIME,
    TheDate DATETIME,
    Action TEXT
);

-- Minutes worked per worker and day: each stay counts its whole minutes; one still open adds nothing.
CREATE VIEW MinutesPerDay AS
SELECT WorkerID, TheDate, SUM((strftime('%s', ExitTime) - strftime('%s', EnterTime)) / 60) AS MinutesPerDay
FROM [Time]
GROUP BY WorkerID, TheDate;
