-- GarbeTo: the databases, tables and first-run seed rows the program uses (MariaDB/MySQL).
-- Loaded by .ci/run and by the README's start: mysql < db/schema.sql
-- The school's archive is db<serial> (serial 1001 in the settings).

CREATE DATABASE IF NOT EXISTS db1001 CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'garbeto'@'localhost' IDENTIFIED BY 'garbeto';
CREATE USER IF NOT EXISTS 'garbeto'@'127.0.0.1' IDENTIFIED BY 'garbeto';
GRANT ALL PRIVILEGES ON *.* TO 'garbeto'@'localhost';
GRANT ALL PRIVILEGES ON *.* TO 'garbeto'@'127.0.0.1';
USE db1001;

-- == start, menu, operators, highlights, log ==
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
INSERT IGNORE INTO autoscuole (idautoscuole, codaut, denom, denom2, toponimo, indi, ncivico, cap, citta, prov, pref, tel, email, iva, uffcomp, usport, pasportdec, pinportdec, rappresentante, scadenza, vers)
  VALUES (1, 'TO0001', 'AUTOSCUOLA PROVA', '', 'VIA', 'ROMA', '1', '10100', 'TORINO', 'TO', '011', '5550000', 'info@autoscuola.test', '01234567890', 'TORINO', 'utenteportale', 'passportale', '1234', 'MARIO ROSSI', '2099-12-31', '1.0.0.0');
INSERT IGNORE INTO operatori (idoperatori, nominativo, livello, codpin, cancellato) VALUES (1, 'AMMINISTRATORE', 3, '1234', 0);


-- == candidate register and enrolments ==
-- enrolment forms: the candidate and the tables of his enrolment, from the SQL of
-- iscrAltro, iscrCorso, iscrCerMed, iscrNaut, iscrGUIACC and modulo's enrolment helpers.
CREATE TABLE IF NOT EXISTS iscritti (
  cod_ana INT AUTO_INCREMENT PRIMARY KEY, cogn VARCHAR(80), nom VARCHAR(80), diacri VARCHAR(1), datan DATE,
  cittan VARCHAR(80), provn VARCHAR(4), cittae VARCHAR(80), stat VARCHAR(10), statoesteso VARCHAR(80), sess VARCHAR(1),
  codfis VARCHAR(16), indi VARCHAR(120), cittar VARCHAR(80), capr VARCHAR(10), provr VARCHAR(4), cittadinanza VARCHAR(60),
  topo VARCHAR(30), nciv VARCHAR(10));
CREATE TABLE IF NOT EXISTS iscritnew (
  idiscritnew INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NOT NULL UNIQUE, cogn VARCHAR(80), nom VARCHAR(80), datan DATE);
CREATE TABLE IF NOT EXISTS interno (
  iscritti_cod_ana INT PRIMARY KEY, codautos VARCHAR(10), tipoiscrn VARCHAR(2), rich VARCHAR(4), datiscr DATE, datareg DATE,
  nreg SMALLINT, priv1 VARCHAR(2), priv2 VARCHAR(2), categpat VARCHAR(60), patrich VARCHAR(4), cambio VARCHAR(2),
  anoes VARCHAR(2), patapp VARCHAR(10), teogui VARCHAR(2), datpagopa VARCHAR(120),
  tippag VARCHAR(30), espagam VARCHAR(60), protrecu VARCHAR(20), codrecu VARCHAR(30), datappr DATE NULL);
CREATE TABLE IF NOT EXISTS recapititel (
  iscritti_cod_ana INT PRIMARY KEY, tel1 VARCHAR(30), tel2 VARCHAR(30), tel3 VARCHAR(30), ubi1 VARCHAR(40), ubi2 VARCHAR(40),
  ubi3 VARCHAR(40), email VARCHAR(120));
CREATE TABLE IF NOT EXISTS fotodb (iscritti_cod_ana INT PRIMARY KEY, foto MEDIUMBLOB, firma MEDIUMBLOB);
CREATE TABLE IF NOT EXISTS note (idnota INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NOT NULL UNIQUE, txtnote TEXT);
CREATE TABLE IF NOT EXISTS patentiposs (
  idpatposs INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NOT NULL UNIQUE, npatposs VARCHAR(20), emisspat DATE,
  scadpat DATE, luogopat VARCHAR(80), pscadm DATE NULL, pscadp DATE NULL);
CREATE TABLE IF NOT EXISTS documenti (
  iddocum INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NOT NULL UNIQUE, tipdoc SMALLINT, ndocum VARCHAR(30),
  emiss DATE, scadenza DATE, luogo VARCHAR(80));
CREATE TABLE IF NOT EXISTS daticqc (
  iscritti_cod_ana INT PRIMARY KEY, tipocqc CHAR(2), emissm DATE, emissp DATE, scadm DATE, scadp DATE, ncqccard VARCHAR(30),
  luogocqc VARCHAR(80));
CREATE TABLE IF NOT EXISTS abilitazioni (
  idabili INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NOT NULL, tipo VARCHAR(4) NOT NULL, annotaz1 VARCHAR(10),
  annotaz2 VARCHAR(10), annotaz3 VARCHAR(10), annotaz4 VARCHAR(10), annotaz5 VARCHAR(10), dataabilita DATE,
  indicatore VARCHAR(1), teoriaE VARCHAR(2), UNIQUE KEY (iscritti_cod_ana, tipo));
CREATE TABLE IF NOT EXISTS altro (
  iscritti_cod_ana INT PRIMARY KEY, punti INT, mctc VARCHAR(20), cqcrich VARCHAR(2), protrichpat VARCHAR(20), statoestero VARCHAR(80));
CREATE TABLE IF NOT EXISTS newprezzi (
  idnewprezzi INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NOT NULL, descr VARCHAR(200), coddett VARCHAR(2),
  importo DECIMAL(10,2), escl INT, KEY (iscritti_cod_ana));
CREATE TABLE IF NOT EXISTS contab (
  idacconto INT AUTO_INCREMENT PRIMARY KEY, data_acconto DATE, acconto DECIMAL(10,2), operatori_idoperatori INT,
  iscritti_cod_ana INT, idcausale VARCHAR(4), KEY (iscritti_cod_ana));
CREATE TABLE IF NOT EXISTS notecontab (acc_idacconto INT PRIMARY KEY, txtnotaC VARCHAR(250));
CREATE TABLE IF NOT EXISTS statini (
  idstatino INT AUTO_INCREMENT PRIMARY KEY, statino VARCHAR(20), iscritti_cod_ana INT, datains DATE, nreg VARCHAR(10),
  datareg DATE, datafrosa DATE, scadfrosa DATE, datscad DATE, marchetta VARCHAR(30), mctc VARCHAR(20), stato VARCHAR(40), KEY (iscritti_cod_ana));
CREATE TABLE IF NOT EXISTS guiaccomp (
  iscritti_cod_ana INT PRIMARY KEY, nominativo VARCHAR(120), datan DATE, cittan VARCHAR(80), provn VARCHAR(4), stat VARCHAR(80),
  siglas VARCHAR(10), cittae VARCHAR(80),
  nominativoa1 VARCHAR(120), datemissa1 DATE, npatpossa1 VARCHAR(20), datana1 DATE, cittana1 VARCHAR(80), provna1 VARCHAR(4), stata1 VARCHAR(80), siglaa1 VARCHAR(10), cittaea1 VARCHAR(80),
  nominativoa2 VARCHAR(120), datemissa2 DATE, npatpossa2 VARCHAR(20), datana2 DATE, cittana2 VARCHAR(80), provna2 VARCHAR(4), stata2 VARCHAR(80), siglaa2 VARCHAR(10), cittaea2 VARCHAR(80),
  nominativoa3 VARCHAR(120), datemissa3 DATE, npatpossa3 VARCHAR(20), datana3 DATE, cittana3 VARCHAR(80), provna3 VARCHAR(4), stata3 VARCHAR(80), siglaa3 VARCHAR(10), cittaea3 VARCHAR(80),
  genitore SMALLINT);
CREATE TABLE IF NOT EXISTS certmedico (
  idcertmed INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT, idrichiesta VARCHAR(30), data DATE, protocollo VARCHAR(20),
  stato VARCHAR(40), ricvol VARCHAR(10), cmboll VARCHAR(30), cmcodpagam VARCHAR(40), cmpagamento VARCHAR(20), cmautos VARCHAR(10),
  noterich VARCHAR(250), patm VARCHAR(4), cml VARCHAR(10), ann1 VARCHAR(10), ann2 VARCHAR(10), ann3 VARCHAR(10), ann4 VARCHAR(10),
  ann5 VARCHAR(10), UNIQUE KEY (iscritti_cod_ana));
CREATE TABLE IF NOT EXISTS visite (
  idvisite INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT, datvis DATE, codmed VARCHAR(20), protmed VARCHAR(30),
  newscad DATE, note VARCHAR(250), extratime VARCHAR(2), reaz VARCHAR(2), eliam VARCHAR(1), elia VARCHAR(1), espgui INT,
  UNIQUE KEY (iscritti_cod_ana));
CREATE TABLE IF NOT EXISTS presctecn (
  idprescrizione INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT, prescrizione VARCHAR(10), velocita VARCHAR(10),
  distanza VARCHAR(10), KEY (iscritti_cod_ana));

-- candidate register: the older price table, only joined (on iscritti_cod_ana) by frmRiepilogo.
CREATE TABLE IF NOT EXISTS prezzi (iscritti_cod_ana INT PRIMARY KEY);
-- candidate register: price lists of the schools, read by modulo.impostaprezzi.
CREATE TABLE IF NOT EXISTS listini (
  idlistino INT AUTO_INCREMENT PRIMARY KEY, codautos VARCHAR(10), tipoiscr VARCHAR(2), motivo VARCHAR(2), descr VARCHAR(200),
  importo DECIMAL(10,2), coddett VARCHAR(2), escl INT, KEY (codautos, tipoiscr, motivo));
-- cities database (strconncitta, reached through stubs/OleDb.vb); its rows: mysql < db/citta.sql
CREATE DATABASE IF NOT EXISTS citta CHARACTER SET utf8mb4;
USE citta;
CREATE TABLE IF NOT EXISTS province (codprov INT PRIMARY KEY, sigla VARCHAR(2), provincia VARCHAR(60));
CREATE TABLE IF NOT EXISTS cittaecod (
  idcitta INT AUTO_INCREMENT PRIMARY KEY, comesteso VARCHAR(100), comune VARCHAR(100), cap VARCHAR(5), codf VARCHAR(4),
  codprov INT, dal DATE, al DATE, codced VARCHAR(10), KEY (comune), KEY (comesteso), KEY (codprov));
CREATE TABLE IF NOT EXISTS esteri (statoestero VARCHAR(100), codsta VARCHAR(10), sigla VARCHAR(2), codf VARCHAR(4), KEY (statoestero));
USE db1001;

-- == licence practices ==
-- renewal, duplicate/conversion, CQC licence/card and exam request data of a candidate (one row each)
CREATE TABLE IF NOT EXISTS rinnovi (
  idrinnovo INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NOT NULL UNIQUE,
  stato VARCHAR(40), marcaoperativa VARCHAR(20), datamarca DATE NULL
);
CREATE TABLE IF NOT EXISTS recapitipat (
  idrecapitipat INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NOT NULL UNIQUE,
  rtopo VARCHAR(20), rindi VARCHAR(100), rnciv VARCHAR(10), rlocalita VARCHAR(60), rprov VARCHAR(2), rcap VARCHAR(5), rscelta INT
);
CREATE TABLE IF NOT EXISTS rilasci (
  idrilascio INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NOT NULL, npatente VARCHAR(20), datarilascio DATE NULL
);
CREATE TABLE IF NOT EXISTS duplicati (
  idduplicato INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NOT NULL UNIQUE,
  protocollo VARCHAR(20), stato VARCHAR(40), datains DATE NULL, datapre DATE NULL, datavar DATE NULL, dataapp DATE NULL,
  mctc VARCHAR(4), ncqccard VARCHAR(20), aire VARCHAR(2), tipocqc VARCHAR(4), dafincorso DATE NULL, autcorso VARCHAR(20),
  provcorso VARCHAR(4), tipocorso VARCHAR(4), cmodulo VARCHAR(20), cdecreto VARCHAR(20), dcomun DATE NULL, diniz DATE NULL
);
CREATE TABLE IF NOT EXISTS patentiCQC (
  idpatentiCQC INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NOT NULL UNIQUE,
  protprec VARCHAR(20), protpat VARCHAR(20), provcorso VARCHAR(4), autcorso VARCHAR(20), tipocorso VARCHAR(4), tipocqc VARCHAR(4),
  ncqccard VARCHAR(20), c1 TINYINT(1), c1e TINYINT(1), d1 TINYINT(1), d1e TINYINT(1), c TINYINT(1), ce TINYINT(1), d TINYINT(1), de TINYINT(1),
  datains DATE NULL, datapre DATE NULL, datavar DATE NULL, dataapp DATE NULL, stato VARCHAR(40), protocollo VARCHAR(20),
  dafincorso DATE NULL, mctc VARCHAR(4), provcia VARCHAR(4), siglacia VARCHAR(4), cmodulo VARCHAR(20), cdecreto VARCHAR(20), dcomun DATE NULL, diniz DATE NULL
);
CREATE TABLE IF NOT EXISTS cqcestere (
  idcqcestera INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NOT NULL UNIQUE,
  npatestera VARCHAR(30), ncqcestera VARCHAR(30), tipocqcest VARCHAR(4), scadmest DATE NULL, scadpest DATE NULL, statocqcest VARCHAR(60)
);
CREATE TABLE IF NOT EXISTS patentiest (
  idpatest INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NOT NULL UNIQUE,
  npateste VARCHAR(30), scadeste DATE NULL, statopatest VARCHAR(60)
);
CREATE TABLE IF NOT EXISTS richesami (
  idrichesame INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NOT NULL UNIQUE,
  datinicorscqc DATE NULL, protprec VARCHAR(20), ncqccard VARCHAR(20), provcia VARCHAR(4), siglacia VARCHAR(4)
);
CREATE TABLE IF NOT EXISTS pagamesami (
  idpagamesame INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NOT NULL UNIQUE, allpagopa VARCHAR(60)
);
-- payment mode and payment id of the exam fee, saved by the automatic booking (NAVIGATOREnew salvapagamento)
ALTER TABLE pagamesami ADD COLUMN IF NOT EXISTS modpagam VARCHAR(10), ADD COLUMN IF NOT EXISTS idpagamento VARCHAR(60);
ALTER TABLE richesami ADD COLUMN IF NOT EXISTS modpagam VARCHAR(10), ADD COLUMN IF NOT EXISTS idpagamento VARCHAR(60);
-- protocols of the requests sent on line, kept on the central server (visced "recupera gli attuali")
CREATE DATABASE IF NOT EXISTS aprotocolli CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS aprotocolli.recuperi (
  idrecupero INT AUTO_INCREMENT PRIMARY KEY, nomdb VARCHAR(20), autos VARCHAR(20), protocollo VARCHAR(20)
);

-- == lessons, exams, courses ==
-- licences issued after the driving exam (preGuida): dates of issue and expiry
ALTER TABLE rilasci ADD COLUMN IF NOT EXISTS datarilas DATE, ADD COLUMN IF NOT EXISTS datascad DATE;
-- instructors, cars, the planner's days (dayguide) and booked slots (candguide), exam-day lessons
CREATE TABLE IF NOT EXISTS istruttori (
  idIstruttori INT AUTO_INCREMENT PRIMARY KEY,
  cognome VARCHAR(60), nome VARCHAR(60), targa VARCHAR(15),
  durata INT DEFAULT 60, orainizio TIME DEFAULT '08:00:00', idcell VARCHAR(200),
  cancella TINYINT DEFAULT 0
);
CREATE TABLE IF NOT EXISTS car (
  targa VARCHAR(15) PRIMARY KEY, descrizione VARCHAR(100)
);
CREATE TABLE IF NOT EXISTS dayguide (
  iddayguide INT AUTO_INCREMENT PRIMARY KEY,
  dataguida DATE, durata INT, orainizio TIME, istruttore_idistruttore INT,
  KEY (istruttore_idistruttore, dataguida)
);
CREATE TABLE IF NOT EXISTS candguide (
  idcandguide INT AUTO_INCREMENT PRIMARY KEY,
  dayguide_iddayguide INT, iscritti_cod_ana INT, modgui VARCHAR(2), targa VARCHAR(15),
  sequenza INT, soldi DECIMAL(10,2) DEFAULT 0, note VARCHAR(255), stato VARCHAR(20), luogo VARCHAR(100),
  operatore_idoperatore INT,
  KEY (dayguide_iddayguide), KEY (iscritti_cod_ana)
);
CREATE TABLE IF NOT EXISTS canguiesa (
  idcanguiesa INT AUTO_INCREMENT PRIMARY KEY,
  iscritti_cod_ana INT, soldi DECIMAL(10,2) DEFAULT 0, operatore_idoperatore INT, dataesame DATE
);
-- certified lessons (guiobb): one row per slot, progr 0..11 within the candidate
CREATE TABLE IF NOT EXISTS guiobb (
  idguiobb INT AUTO_INCREMENT PRIMARY KEY,
  iscritti_cod_ana INT, progr VARCHAR(5), tipo CHAR(1), datag DATE, orain TIME, orafi TIME,
  targa VARCHAR(15), uffi VARCHAR(60), cognome VARCHAR(60), nome VARCHAR(60),
  UNIQUE KEY (iscritti_cod_ana, tipo, progr)
);
-- exam sessions (tipo T theory, G driving, C CQC), their candidates and quiz sheets
CREATE TABLE IF NOT EXISTS sedute (
  idseduta INT AUTO_INCREMENT PRIMARY KEY,
  desame DATE, fascia VARCHAR(2), sede VARCHAR(100), tipo CHAR(1), codautos VARCHAR(10)
);
CREATE TABLE IF NOT EXISTS esacand (
  idesacand INT AUTO_INCREMENT PRIMARY KEY,
  sedute_idseduta INT, iscritti_cod_ana INT, statini_idstatino INT, esito CHAR(1),
  aula INT DEFAULT 1, turno INT DEFAULT 1, lingua VARCHAR(10), audio VARCHAR(10),
  KEY (sedute_idseduta), KEY (iscritti_cod_ana),
  FOREIGN KEY (sedute_idseduta) REFERENCES sedute (idseduta) ON DELETE CASCADE
);
-- driving-exam fee of a candidate (preGuida groupBollettino): payment mode, pagoPA request, IUV
ALTER TABLE esacand ADD COLUMN IF NOT EXISTS modpagam VARCHAR(10), ADD COLUMN IF NOT EXISTS idrichiesta VARCHAR(40), ADD COLUMN IF NOT EXISTS estpag VARCHAR(60);
CREATE TABLE IF NOT EXISTS schedees (
  idscheda INT AUTO_INCREMENT PRIMARY KEY,
  esacand_idesacand INT, KEY (esacand_idesacand)
);
-- the questions of a quiz sheet (schedaquiz): answer given and right answer, 'V' or 'F'
CREATE TABLE IF NOT EXISTS domandescheda (
  iddomanda INT AUTO_INCREMENT PRIMARY KEY,
  schedees_idscheda INT, numero INT, quesito TEXT, immagine LONGBLOB, risposta CHAR(1), esatta CHAR(1),
  KEY (schedees_idscheda)
);
-- courses (GeCorsi), their candidates, lessons and attendance
CREATE TABLE IF NOT EXISTS corsi (
  idcorso INT AUTO_INCREMENT PRIMARY KEY,
  codautos VARCHAR(10), ncorso VARCHAR(10), anncorso INT, tipocorso VARCHAR(5),
  dataini DATE, datafine DATE, ore VARCHAR(10), punti VARCHAR(10), respcorso VARCHAR(100),
  luogo VARCHAR(150), docenti VARCHAR(255), telefono VARCHAR(30), note TEXT,
  datacqc VARCHAR(20), ente VARCHAR(100), protcqc VARCHAR(50)
);
CREATE TABLE IF NOT EXISTS candidati (
  idcandidato INT AUTO_INCREMENT PRIMARY KEY,
  corsi_idcorso INT, iscritti_cod_ana INT, KEY (corsi_idcorso)
);
CREATE TABLE IF NOT EXISTS lezioni (
  idlezione INT AUTO_INCREMENT PRIMARY KEY,
  corsi_idcorso INT, datalezione DATE, orainizio TIME, durata INT,
  argomento VARCHAR(60), docente VARCHAR(100), stato VARCHAR(20), collettivo CHAR(1) DEFAULT 'C',
  KEY (corsi_idcorso)
);
CREATE TABLE IF NOT EXISTS presenze (
  idpresenza INT AUTO_INCREMENT PRIMARY KEY,
  presente TINYINT(1) DEFAULT 0, assente TINYINT(1) DEFAULT 0,
  candidati_idcandidato INT, lezioni_idlezione INT, corsi_idcorso INT,
  KEY (lezioni_idlezione), KEY (candidati_idcandidato)
);

-- == prints ==
-- the candidate's summary card (frmRiepilogo): CQC type and expiries (people, goods) of the issued licence, expiry of the renewed licence
ALTER TABLE rilasci ADD COLUMN IF NOT EXISTS tipocqc VARCHAR(4), ADD COLUMN IF NOT EXISTS scadpers DATE NULL, ADD COLUMN IF NOT EXISTS scadmerc DATE NULL;
ALTER TABLE rinnovi ADD COLUMN IF NOT EXISTS scadpatente DATE NULL;

-- == cash desk and e-invoicing ==
-- paid lessons and exams per operator and day, read by resocon.trovaguide
CREATE TABLE IF NOT EXISTS guide (
  idguida INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT, data_guida DATE, operatori_idoperatori INT, soldi DECIMAL(10,2),
  KEY (data_guida, operatori_idoperatori)
);
CREATE TABLE IF NOT EXISTS guiesa (
  idguiesa INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT, dataesa DATE, operatori_idoperatori INT, soldi DECIMAL(10,2),
  KEY (dataesa, operatori_idoperatori)
);
-- resocon and the receipt archive read the operators as nome/cancella: the same data as nominativo/cancellato
ALTER TABLE operatori ADD COLUMN IF NOT EXISTS nome VARCHAR(60) AS (nominativo) VIRTUAL,
  ADD COLUMN IF NOT EXISTS cancella TINYINT(1) AS (cancellato) VIRTUAL;
-- schools' fiscal data, e-invoicing and tax-agency portal credentials (datifisc, cassa, newfatturaz, arubafattura)
CREATE TABLE IF NOT EXISTS datifatt (
  idautos INT AUTO_INCREMENT PRIMARY KEY, codautos VARCHAR(10) NOT NULL UNIQUE,
  denom VARCHAR(100), indi VARCHAR(100), localita VARCHAR(60), cap VARCHAR(5), prov VARCHAR(2), piva VARCHAR(16),
  recapito VARCHAR(30), email VARCHAR(100), bis VARCHAR(10), regime VARCHAR(4), pagam VARCHAR(4), provrea VARCHAR(2),
  nrea VARCHAR(20), soci VARCHAR(2), liqui VARCHAR(2), iban VARCHAR(34), istituto VARCHAR(80), chiavefatt VARCHAR(200),
  faptu VARCHAR(60), cfdc VARCHAR(16), passdc VARCHAR(200), pindc VARCHAR(200), statodc VARCHAR(1), tipazdc VARCHAR(1),
  cfazdc VARCHAR(16), tiputdc VARCHAR(1)
);
CREATE TABLE IF NOT EXISTS aliquoteiva (
  idiva INT AUTO_INCREMENT PRIMARY KEY, descriz VARCHAR(80), iva DECIMAL(5,2), siglaiva VARCHAR(10), siglaAE VARCHAR(10), norma VARCHAR(200)
);
INSERT INTO aliquoteiva (idiva, descriz, iva, siglaiva, siglaAE, norma)
  SELECT * FROM (SELECT 1 a, 'IVA 22%' b, 22.00 c, '22' d, NULL e, NULL f UNION ALL SELECT 2, 'IVA 10%', 10.00, '10', NULL, NULL
  UNION ALL SELECT 3, 'IVA 4%', 4.00, '4', NULL, NULL UNION ALL SELECT 4, 'ESENTE ART. 10', 0.00, 'N4', 'N4', 'Esente art. 10 DPR 633/72') x
  WHERE NOT EXISTS (SELECT 1 FROM aliquoteiva);
CREATE TABLE IF NOT EXISTS efatture (
  idfatt INT AUTO_INCREMENT PRIMARY KEY, newf VARCHAR(1), bollo DECIMAL(10,2), percRitenuta DECIMAL(5,2), tipoRit VARCHAR(4),
  causaleRitenuta VARCHAR(2), tipodoc VARCHAR(4), codautos VARCHAR(10), pagamento VARCHAR(4), data DATE, numero INT,
  bis VARCHAR(10), tipocli VARCHAR(1)
);
CREATE TABLE IF NOT EXISTS destinatari (
  efatt_idfatt INT PRIMARY KEY, nome VARCHAR(60), cognome VARCHAR(60), intestatario VARCHAR(150), piva VARCHAR(16), codfisc VARCHAR(16),
  coddest VARCHAR(7), indirizzo VARCHAR(100), citta VARCHAR(60), prov VARCHAR(2), cap VARCHAR(5), pec VARCHAR(100)
);
CREATE TABLE IF NOT EXISTS datisdi (
  efatt_idfatt INT PRIMARY KEY, datainvio DATETIME, dataconsegna DATETIME, nomfilesdi VARCHAR(100), stato VARCHAR(1), progrinvio VARCHAR(40)
);
CREATE TABLE IF NOT EXISTS causali (idcausale INT AUTO_INCREMENT PRIMARY KEY, efatt_idfatt INT, causale VARCHAR(500), KEY (efatt_idfatt));
CREATE TABLE IF NOT EXISTS edettaglifatt (
  idefatt INT AUTO_INCREMENT PRIMARY KEY, efatt_idfatt INT, ritenuta TINYINT(1), codtipo VARCHAR(35), codval VARCHAR(35),
  sconto DECIMAL(10,2), siglaae VARCHAR(10), descrizione VARCHAR(1000), unitario DECIMAL(12,2), qta DECIMAL(10,2),
  iva VARCHAR(10), ivaperc DECIMAL(5,2), UM VARCHAR(10), KEY (efatt_idfatt)
);
CREATE TABLE IF NOT EXISTS riferfatt (
  idriferfatt INT AUTO_INCREMENT PRIMARY KEY, efatture_idfatt INT, rifdatadoc DATE, rifndoc VARCHAR(20), riftipodoc VARCHAR(30),
  cig VARCHAR(15), cup VARCHAR(15), codcomm VARCHAR(100), KEY (efatture_idfatt)
);
CREATE TABLE IF NOT EXISTS modelli (idmod INT AUTO_INCREMENT PRIMARY KEY, nome VARCHAR(100));
CREATE TABLE IF NOT EXISTS dettmod (
  iddettmod INT AUTO_INCREMENT PRIMARY KEY, modelli_idmod INT, siglaae VARCHAR(10), descr VARCHAR(1000), importo DECIMAL(12,2),
  qta DECIMAL(10,2), iva VARCHAR(10), ivaperc DECIMAL(5,2), KEY (modelli_idmod)
);
-- receipts of the cash desk (cassa), in their own database
CREATE DATABASE IF NOT EXISTS scontrini;
CREATE TABLE IF NOT EXISTS scontrini.scontrino (
  idscontrino INT AUTO_INCREMENT PRIMARY KEY, dbname VARCHAR(30), tiposco VARCHAR(1), operatore INT, tippag VARCHAR(1),
  cassa SMALLINT, codaut VARCHAR(10), idtrx VARCHAR(40), prograde VARCHAR(40), dataoraade DATETIME, status VARCHAR(1),
  riferimento VARCHAR(40), datariferim DATETIME, nlotteria VARCHAR(20)
);
CREATE TABLE IF NOT EXISTS scontrini.dettscontrino (
  iddett INT AUTO_INCREMENT PRIMARY KEY, scontrino_idscontrino INT, qta SMALLINT, descr VARCHAR(200), importo DECIMAL(10,2),
  iva VARCHAR(40), sconto DECIMAL(10,2), KEY (scontrino_idscontrino)
);
CREATE TABLE IF NOT EXISTS scontrini.precomp (idprecomp INT AUTO_INCREMENT PRIMARY KEY, nome VARCHAR(100), dbname VARCHAR(30));
CREATE TABLE IF NOT EXISTS scontrini.dettprecom (
  iddettprecom INT AUTO_INCREMENT PRIMARY KEY, precomp_idprecomp INT, qta SMALLINT, descr VARCHAR(200), importo DECIMAL(10,2),
  iva VARCHAR(40), sconto DECIMAL(10,2), KEY (precomp_idprecomp)
);
CREATE TABLE IF NOT EXISTS scontrini.dettfree (
  iddettfree INT AUTO_INCREMENT PRIMARY KEY, descr VARCHAR(200), importo DECIMAL(10,2), iva VARCHAR(40), dbname VARCHAR(30)
);
USE db1001;

-- == payments ==
-- pagoPA carts, requests and notices (pagoPA, satispay, modpagoPA)
CREATE TABLE IF NOT EXISTS iuvcarrelli (
  idcarrello INT PRIMARY KEY, cardata DATE, matri VARCHAR(20), costotot DOUBLE, costosati DOUBLE, stacarr VARCHAR(1), KEY (matri)
);
CREATE TABLE IF NOT EXISTS iuvrich (
  idrichiesta INT PRIMARY KEY, carrello_idcarrello INT, starich VARCHAR(1), ese VARCHAR(1), urg VARCHAR(1), cum VARCHAR(1), abb VARCHAR(1),
  codpra VARCHAR(10), descr VARCHAR(200), espag VARCHAR(100), strimpo VARCHAR(20), tariffario VARCHAR(2), codint VARCHAR(20),
  trib VARCHAR(100), datac DATE, pagatore VARCHAR(150), KEY (carrello_idcarrello)
);
CREATE TABLE IF NOT EXISTS iuvpagam (
  idiuvpagam INT AUTO_INCREMENT PRIMARY KEY, niuv VARCHAR(35) UNIQUE, richiesta_idrichiesta INT, staiuvpa VARCHAR(1), impo DOUBLE,
  dominio VARCHAR(20), fee DOUBLE, imptot DOUBLE, datapag DATETIME, staiuvpt VARCHAR(1), idpagamento VARCHAR(60), operid VARCHAR(60),
  verifcode VARCHAR(60), KEY (richiesta_idrichiesta)
);
-- pagoPA price list behind the tariff lists of pagoPA "Crea Carrelli" (tariffe = amount in euro)
CREATE TABLE IF NOT EXISTS tariffepagopa (
  idtariffa INT AUTO_INCREMENT PRIMARY KEY, desctariffario VARCHAR(20), categoria VARCHAR(60), catalogo VARCHAR(60), codtarif VARCHAR(10),
  desctipprat VARCHAR(150), importi VARCHAR(60), codtipprat VARCHAR(10), tariffe DOUBLE
);
INSERT INTO tariffepagopa (desctariffario, categoria, catalogo, codtarif, desctipprat, importi, codtipprat, tariffe)
  SELECT * FROM (SELECT 'NAZIONALE' a, 'PATENTI' b, 'CONSEGUIMENTO' c, 'N001' d, 'DIRITTI MOTORIZZAZIONE PATENTE' e, '10,20' f, 'PB' g, 10.2 h
  UNION ALL SELECT 'NAZIONALE', 'PATENTI', 'CONSEGUIMENTO', 'N002', 'IMPOSTA DI BOLLO PATENTE', '16,00', '7O', 16.0) x
  WHERE NOT EXISTS (SELECT 1 FROM tariffepagopa);
-- request summaries of Satispay payments, in their own database
CREATE DATABASE IF NOT EXISTS satispay;
CREATE TABLE IF NOT EXISTS satispay.iuvrich (
  idrichiesta INT PRIMARY KEY, carrello_idcarrello INT, starich VARCHAR(1), ese VARCHAR(1), urg VARCHAR(1), cum VARCHAR(1), abb VARCHAR(1),
  codpra VARCHAR(10), descr VARCHAR(200), imprich DOUBLE
);
-- pagoPA notices paid with Satispay (satispay: free, cart and third-party payments; searches and receipts)
CREATE TABLE IF NOT EXISTS satispay.pagamenti (
  idpagamento VARCHAR(60) PRIMARY KEY, codautos VARCHAR(20), niuv VARCHAR(35), dominio VARCHAR(20), ente VARCHAR(150), causale VARCHAR(200),
  impo DOUBLE, fee DOUBLE, imptot DOUBLE, datapag DATETIME, operid VARCHAR(60), esito VARCHAR(60), codfis VARCHAR(16)
);
USE db1001;

-- == ministry transmissions ==
-- automatic exam booking (NAVIGATOREnew, creaelenchi): exam dates per school and the candidates to book on each
CREATE TABLE IF NOT EXISTS dateesame (
  iddateesame INT AUTO_INCREMENT PRIMARY KEY, autosc VARCHAR(20), tipo VARCHAR(10), data DATE, aula VARCHAR(4), fo VARCHAR(4)
);
CREATE TABLE IF NOT EXISTS precandidati (
  idprecandidati INT AUTO_INCREMENT PRIMARY KEY, dateesame_iddateesame INT, cognome VARCHAR(120), codice VARCHAR(20),
  lingua VARCHAR(20), audio VARCHAR(20), turno INT DEFAULT 1, prenotato TINYINT(1) DEFAULT 0, KEY (dateesame_iddateesame)
);
-- last booking of a school per exam type (wait between bookings)
CREATE TABLE IF NOT EXISTS lastpren (tipo CHAR(1), codautos VARCHAR(20), dataora DATETIME, PRIMARY KEY (tipo, codautos));
-- state of the exam request, read back after a cancellation (Trasmiss)
ALTER TABLE statini ADD COLUMN IF NOT EXISTS stato VARCHAR(40);
-- old exam protocols recovered from the portal (NAVIGATOREnew "recupera protocolli vecchi")
CREATE TABLE IF NOT EXISTS aprotocolli.esamivecchi (
  idsed INT AUTO_INCREMENT PRIMARY KEY, db VARCHAR(20), dataes DATE, tipo VARCHAR(10), esaminatore VARCHAR(100), fascia VARCHAR(4), aula VARCHAR(4), sede VARCHAR(100)
);
CREATE TABLE IF NOT EXISTS aprotocolli.recuperivecchi (
  idrecvecchi INT AUTO_INCREMENT PRIMARY KEY, esamivecchi_idsed INT, nomdb VARCHAR(20), autos VARCHAR(20), protocollo VARCHAR(20), patente VARCHAR(20), esito VARCHAR(60)
);
ALTER TABLE aprotocolli.recuperi ADD COLUMN IF NOT EXISTS dataes DATE, ADD COLUMN IF NOT EXISTS fascia VARCHAR(4), ADD COLUMN IF NOT EXISTS esaminatore VARCHAR(100),
  ADD COLUMN IF NOT EXISTS esito VARCHAR(60), ADD COLUMN IF NOT EXISTS tipo VARCHAR(10), ADD COLUMN IF NOT EXISTS patente VARCHAR(20), ADD COLUMN IF NOT EXISTS sede VARCHAR(100);

-- == archives and tools ==
-- licence archive built from the portal (creaarchivio, creascadenze)
CREATE TABLE IF NOT EXISTS dbpatenti (
  iddbpatenti INT AUTO_INCREMENT PRIMARY KEY, iscritti_cod_ana INT NULL,
  cogn VARCHAR(60), nom VARCHAR(60), datan DATE NULL, cittan VARCHAR(60), provn VARCHAR(4), cittae VARCHAR(60),
  stat VARCHAR(60), statoesteso VARCHAR(60), sess VARCHAR(1), codfis VARCHAR(16), cittadinanza VARCHAR(60),
  indi VARCHAR(100), cittar VARCHAR(60), capr VARCHAR(5), provr VARCHAR(4), topo VARCHAR(20), nciv VARCHAR(10),
  npatposs VARCHAR(20), emisspat DATE NULL, scadpat DATE NULL, tipocqc VARCHAR(10), scadm DATE NULL, scadp DATE NULL,
  lastUpdate DATE NULL, UNIQUE KEY (codfis));
CREATE TABLE IF NOT EXISTS abidbpat (dbpatenti_id INT, tipo VARCHAR(4), dataabi DATE NULL, KEY (dbpatenti_id));
CREATE TABLE IF NOT EXISTS recdbpat (dbpatenti_id INT PRIMARY KEY, tel1 VARCHAR(30), ubi1 VARCHAR(30), indirizzo VARCHAR(100));
-- date a licence was put in the archive (creaarchivio)
ALTER TABLE rilasci ADD COLUMN IF NOT EXISTS elaborato DATE NULL;
-- examiner of a driving-exam session (MENUSTRUMENTI: examiner attendance and results)
ALTER TABLE sedute ADD COLUMN IF NOT EXISTS esaminat VARCHAR(100);
-- requests recovered from the ministry (sistArchivi): licence validity of a duplicate, renewal declaration and visit place
ALTER TABLE duplicati ADD COLUMN IF NOT EXISTS validiA VARCHAR(4), ADD COLUMN IF NOT EXISTS validiM VARCHAR(4);
ALTER TABLE rinnovi ADD COLUMN IF NOT EXISTS dichiarazione SMALLINT NULL, ADD COLUMN IF NOT EXISTS cittavisita VARCHAR(60),
  ADD COLUMN IF NOT EXISTS provisita VARCHAR(4), ADD COLUMN IF NOT EXISTS mctc VARCHAR(4);
-- central reminder-letter service (creascadenze, btnPanSP)
CREATE DATABASE IF NOT EXISTS lettere CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS lettere.accesso (idaccesso INT AUTO_INCREMENT PRIMARY KEY, usersped VARCHAR(60), passw VARCHAR(60));
CREATE TABLE IF NOT EXISTS lettere.autoscu (idaccesso INT, autos VARCHAR(20), lettera BLOB, letteraCQC BLOB, lettera16 BLOB, lettera18 BLOB, logo MEDIUMBLOB, KEY (autos));
CREATE TABLE IF NOT EXISTS lettere.flussi (idflussi INT AUTO_INCREMENT PRIMARY KEY, nflusso VARCHAR(30), datainvio DATETIME, autos VARCHAR(20));
CREATE TABLE IF NOT EXISTS lettere.spediz (idspediz INT AUTO_INCREMENT PRIMARY KEY, flussi_idflussi INT, nlotto VARCHAR(30), dbpatenti_idDbPatenti INT, npatente VARCHAR(20), scadpat DATE NULL);
USE db1001;

-- == app users and messages ==
-- quiz app data (msgapp, userMobile): users of the school (db = serial), their quiz sheets and answers
CREATE DATABASE IF NOT EXISTS quizmobile CHARACTER SET utf8mb4;
CREATE TABLE IF NOT EXISTS quizmobile.utenti (db VARCHAR(20), cod_ana VARCHAR(20), codaut VARCHAR(20), nome VARCHAR(120), email VARCHAR(120),
  pat VARCHAR(10), idcell VARCHAR(255) DEFAULT '', status VARCHAR(20) DEFAULT '', nmsg VARCHAR(2) DEFAULT '', PRIMARY KEY (db, cod_ana));
CREATE TABLE IF NOT EXISTS quizmobile.schede (idschede INT AUTO_INCREMENT PRIMARY KEY, dbautosc VARCHAR(20), cod_ana VARCHAR(20), dataora DATETIME,
  timer VARCHAR(10), tipo VARCHAR(10), patente VARCHAR(10), esito VARCHAR(1), KEY (dbautosc, cod_ana));
CREATE TABLE IF NOT EXISTS quizmobile.domande (iddomande INT AUTO_INCREMENT PRIMARY KEY, schede_idschede INT, idquesito INT, risp VARCHAR(1),
  answer VARCHAR(1), ordine INT, argomento VARCHAR(60), selez VARCHAR(1), KEY (schede_idschede));
USE db1001;
