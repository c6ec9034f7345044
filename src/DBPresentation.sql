CREATE DATABASE IF NOT EXISTS DBPresentation;
CREATE TABLE IF NOT EXISTS DBPresentation.stu (
    Id INT NOT NULL PRIMARY KEY,
    stuname VARCHAR(50),
    major VARCHAR(50),
    gpa DECIMAL(3, 2)
);
CREATE USER IF NOT EXISTS 'dbpresentation'@'localhost' IDENTIFIED BY 'dbpresentation';
GRANT SELECT, INSERT, UPDATE, DELETE ON DBPresentation.* TO 'dbpresentation'@'localhost';
