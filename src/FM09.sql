-- Schema and data of the database FM09.db; the build makes the file from this script.
CREATE TABLE Land ([Land-Nr] TEXT(50) PRIMARY KEY, Land TEXT(50));
CREATE TABLE Master (EditorID TEXT(255) PRIMARY KEY, Name TEXT(255), [Land-Nr] TEXT(50), Kurznamen TEXT(50));

INSERT INTO Land ([Land-Nr], Land) VALUES
    ('1', 'Deutschland'),
    ('2', 'England'),
    ('3', 'Spanien');

INSERT INTO Master (EditorID, Name, [Land-Nr], Kurznamen) VALUES
    ('1001', 'FC Bayern München', '1', 'Bayern'),
    ('1002', 'Borussia Dortmund', '1', 'Dortmund'),
    ('1003', 'Hamburger SV', '1', 'HSV'),
    ('2001', 'FC Liverpool', '2', 'Liverpool'),
    ('2002', 'FC Arsenal', '2', 'Arsenal'),
    ('3001', 'Real Madrid', '3', 'Real'),
    ('3002', 'FC Barcelona', '3', 'Barca');
