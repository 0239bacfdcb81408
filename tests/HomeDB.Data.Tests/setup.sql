-- Database and user that MySQLDBConnect's connection string names; run as root.
CREATE DATABASE IF NOT EXISTS homedb;
CREATE USER IF NOT EXISTS 'usr_home'@'localhost' IDENTIFIED BY 'YOUR_PASSWORD';
GRANT ALL PRIVILEGES ON homedb.* TO 'usr_home'@'localhost';
