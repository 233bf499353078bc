-- Test set-up for Test Connection: the print server's PrintSaver database with its PrintJobs
-- table, and a login that can reach it from this machine.
CREATE DATABASE IF NOT EXISTS PrintSaver;
CREATE TABLE IF NOT EXISTS PrintSaver.PrintJobs (JobId INT PRIMARY KEY);
CREATE USER IF NOT EXISTS 'printsaver'@'localhost' IDENTIFIED BY 'printsaver';
GRANT ALL ON PrintSaver.* TO 'printsaver'@'localhost';
