-- The database the forms connect to: server=localhost;database=test;uid=root;password=
CREATE DATABASE IF NOT EXISTS test;
USE test;

-- Columns in the order of Form1's INSERT, which gives no column list.
CREATE TABLE IF NOT EXISTS ddbook (
    accession_number VARCHAR(50) NOT NULL PRIMARY KEY,
    author VARCHAR(255),
    title VARCHAR(255),
    place_and_publisher VARCHAR(255),
    year_of_publication VARCHAR(20),
    pages VARCHAR(20),
    source VARCHAR(255),
    bill_number VARCHAR(50),
    date DATE,
    cost VARCHAR(20),
    classification_no VARCHAR(50)
);

-- Columns in the order of Insert_Staff's INSERT.
CREATE TABLE IF NOT EXISTS staff (
    staff_id VARCHAR(50) NOT NULL PRIMARY KEY,
    name VARCHAR(255),
    department VARCHAR(255),
    mobile_number VARCHAR(20),
    history VARCHAR(255)
);
