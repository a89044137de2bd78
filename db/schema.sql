-- GarbeTo: the databases, tables and first-run seed rows the program uses (MariaDB/MySQL).
-- Loaded by .ci/run and by the README's start: mysql < db/schema.sql
-- The school's archive is db<serial> (serial 1001 in the settings).

CREATE DATABASE IF NOT EXISTS db1001 CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'garbeto'@'localhost' IDENTIFIED BY 'garbeto';
CREATE USER IF NOT EXISTS 'garbeto'@'127.0.0.1' IDENTIFIED BY 'garbeto';
GRANT ALL PRIVILEGES ON *.* TO 'garbeto'@'localhost';
GRANT ALL PRIVILEGES ON *.* TO 'garbeto'@'127.0.0.1';
USE db1001;

-- == start, menu, operators, highlights, log (issue 2) ==

-- == candidate register and enrolments (issues 3, 4) ==

-- == licence practices (issue 5) ==

-- == lessons, exams, courses (issue 6) ==

-- == prints (issue 7) ==

-- == cash desk and e-invoicing (issue 8) ==

-- == payments (issue 9) ==

-- == ministry transmissions (issue 10) ==

-- == archives and tools (issue 11) ==

-- == app users and messages (issue 12) ==
