-- Die Senderliste des Radios und der Zugang, der in App.config steht.
CREATE DATABASE IF NOT EXISTS elrorex CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS elrorex.radios (name VARCHAR(100) NOT NULL, url VARCHAR(500) NOT NULL);
CREATE USER IF NOT EXISTS 'elrorex'@'127.0.0.1' IDENTIFIED BY 'elrorex';
GRANT ALL ON elrorex.* TO 'elrorex'@'127.0.0.1';
