-- MariaDB schema of the back end; loaded by db/setup.sh
CREATE DATABASE IF NOT EXISTS his CHARACTER SET utf8mb4;
USE his;

CREATE TABLE IF NOT EXISTS dbentry (
  UserID VARCHAR(50) NOT NULL PRIMARY KEY,
  Password VARCHAR(200)
);
