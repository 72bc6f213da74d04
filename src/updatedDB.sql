-- The program's database in MariaDB, and the user it connects as (My.Settings.updatedDBConnectionString).
CREATE DATABASE IF NOT EXISTS updatedDB;
CREATE TABLE IF NOT EXISTS updatedDB.activityDB (
    ACTIVITY_CODE VARCHAR(50) NOT NULL PRIMARY KEY,
    SUBJECT_CODE VARCHAR(50),
    SUBJECT VARCHAR(100),
    ACTIVITY_NAME VARCHAR(100),
    DEADLINE DATE,
    SUBMITTED_ON DATE
);
CREATE USER IF NOT EXISTS 'updatedDB'@'localhost' IDENTIFIED BY 'updatedDB';
GRANT ALL PRIVILEGES ON updatedDB.* TO 'updatedDB'@'localhost';
