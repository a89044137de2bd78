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
CREATE TABLE IF NOT EXISTS autoscuole (
  idautoscuole INT AUTO_INCREMENT PRIMARY KEY,
  codaut VARCHAR(20), denom VARCHAR(100), denom2 VARCHAR(100), toponimo VARCHAR(20), indi VARCHAR(100), ncivico VARCHAR(10),
  cap VARCHAR(5), citta VARCHAR(60), prov VARCHAR(2), pref VARCHAR(10), tel VARCHAR(20), email VARCHAR(100), iva VARCHAR(16),
  uffcomp VARCHAR(60), usport VARCHAR(60), pasportdec VARCHAR(60), pinportdec VARCHAR(20), rappresentante VARCHAR(100),
  pagonline VARCHAR(60), luogogui VARCHAR(100), topor VARCHAR(20), indir VARCHAR(100), ncivr VARCHAR(10), capr VARCHAR(5),
  localitar VARCHAR(60), provr VARCHAR(2), scadenza DATE NULL, vers VARCHAR(20)
);
CREATE TABLE IF NOT EXISTS operatori (
  idoperatori INT AUTO_INCREMENT PRIMARY KEY,
  nominativo VARCHAR(60), livello INT NOT NULL DEFAULT 1, codpin VARCHAR(20), scadenza DATE NULL, cancellato TINYINT(1) NOT NULL DEFAULT 0
);
CREATE TABLE IF NOT EXISTS evidenze (
  idevidenza INT AUTO_INCREMENT PRIMARY KEY,
  idsorgente INT NOT NULL, tipologia VARCHAR(20) NOT NULL, descrizione TEXT, dataattivazione DATE,
  UNIQUE KEY evid_sorg (idsorgente, tipologia)
);
CREATE TABLE IF NOT EXISTS logope (
  idlogope INT AUTO_INCREMENT PRIMARY KEY,
  dataora TIMESTAMP DEFAULT CURRENT_TIMESTAMP, operatore VARCHAR(60), azione TEXT, idoperatore INT, idsoggetto INT, operazione VARCHAR(4)
);
INSERT IGNORE INTO autoscuole (idautoscuole, codaut, denom, toponimo, indi, ncivico, cap, citta, prov, pref, tel, email, iva, uffcomp, usport, pasportdec, pinportdec, rappresentante, scadenza, vers)
  VALUES (1, 'TO0001', 'AUTOSCUOLA PROVA', 'VIA', 'ROMA', '1', '10100', 'TORINO', 'TO', '011', '5550000', 'info@autoscuola.test', '01234567890', 'TORINO', 'utenteportale', 'passportale', '1234', 'MARIO ROSSI', '2099-12-31', '1.0.0.0');
INSERT IGNORE INTO operatori (idoperatori, nominativo, livello, codpin, cancellato) VALUES (1, 'AMMINISTRATORE', 3, '1234', 0);


-- == candidate register and enrolments (issues 3, 4) ==

-- == licence practices (issue 5) ==

-- == lessons, exams, courses (issue 6) ==

-- == prints (issue 7) ==

-- == cash desk and e-invoicing (issue 8) ==

-- == payments (issue 9) ==

-- == ministry transmissions (issue 10) ==

-- == archives and tools (issue 11) ==

-- == app users and messages (issue 12) ==
