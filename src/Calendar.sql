CREATE TABLE Calendar (
    CalendarDate DATETIME,
    Comments VARCHAR(500)
);
