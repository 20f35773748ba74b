-- Sample data: the code tables below are an illustrative sample, not official tables.
-- Employee archive (ArcPensDip.mdb). Employee tables start empty. The foreign keys act only
-- on connections that run PRAGMA foreign_keys=ON.
CREATE TABLE Anagrafe (CodiceLavoratore VARCHAR(7) COLLATE NOCASE NOT NULL PRIMARY KEY,
 Cognome VARCHAR(50), Nome VARCHAR(50), DataNascita DATETIME, Sesso VARCHAR(1) COLLATE NOCASE,
 Codice_Coniuge SMALLINT, FigliMinori3Anni SMALLINT, FigliMaggiori3Anni SMALLINT, AltriFamiliari SMALLINT,
 CodicePensione VARCHAR(3) COLLATE NOCASE, MesePensione VARCHAR(2), AnnoPensione VARCHAR(4), DataPensione DATETIME,
 TipoCalcoloPensione VARCHAR(50), CodiceCessazione VARCHAR(4) COLLATE NOCASE, DataCessazione DATETIME,
 MeseCalcoloStipendio VARCHAR(2), AnnoCalcoloStipendio VARCHAR(4), DataCalcoloStipendio DATETIME,
 MeseCalcolo INT, AnnoCalcolo INT, MesiConvenzionali INT, CkOrfanoDiGuerra SMALLINT,
 MansionePensionamento VARCHAR(3), DataImmissioneGiuridica DATETIME, DataImmissioneEconomica DATETIME,
 CodiceMansioneImmissione SMALLINT, DataInizioContributivo DATETIME, DataInizioTFR DATETIME,
 AnniPreruolo INT, MesiPreruolo INT, GiorniPreruolo INT, AnniMilitare SMALLINT, MesiMilitare SMALLINT,
 GiorniMilitare SMALLINT, DataRicostruzioneCarriera DATETIME, CodiceComuneNasc VARCHAR(4) COLLATE NOCASE,
 PersoneACarico VARCHAR(5), OpzioneTuttoContributivo BIT, DataCalcolo DATETIME);
CREATE TABLE ServiziRuolo (CodiceLavoratore VARCHAR(7) COLLATE NOCASE NOT NULL
 REFERENCES Anagrafe (CodiceLavoratore) ON UPDATE CASCADE ON DELETE CASCADE,
 DataInizio DATETIME NOT NULL, CodiceMotivazione INT, CodiceMansione SMALLINT, AnnoClasseStipendio SMALLINT,
 NomeClasseStipendio VARCHAR(20), PosizioneStipendio SMALLINT, OrarioSvolto INT, OreAggiuntive SMALLINT,
 AnniGiuriEconom SMALLINT, MesiGiuriEconom SMALLINT, AnniSoloEconom SMALLINT, MesiSoloEconom SMALLINT,
 ImportoAdPersonam CURRENCY, ImportoAggiuntivoPensione CURRENCY, ImportoAggiuntivoBuonuscita CURRENCY,
 CodiceTipoImporto INT, PRIMARY KEY (CodiceLavoratore, DataInizio));
CREATE TABLE ServiziPreruolo (CodiceLavoratore VARCHAR(7) COLLATE NOCASE NOT NULL
 REFERENCES Anagrafe (CodiceLavoratore) ON UPDATE CASCADE ON DELETE CASCADE,
 DataInizio DATETIME NOT NULL, DataFine DATETIME, CodiceMansione SMALLINT, OrarioSvolto INT,
 CodiceTipoPreruolo VARCHAR(4) COLLATE NOCASE, CodiceTipoRuolo VARCHAR(2) COLLATE NOCASE,
 Anni SMALLINT, Mesi SMALLINT, Giorni SMALLINT, PRIMARY KEY (CodiceLavoratore, DataInizio));
CREATE TABLE DatiPeriodiPensione (CodiceLavoratore VARCHAR(7) COLLATE NOCASE NOT NULL
 REFERENCES Anagrafe (CodiceLavoratore) ON UPDATE CASCADE ON DELETE CASCADE,
 CodiceDato INT NOT NULL, Anni INT, Mesi INT, Giorni INT, ValidoPensione BIT, ValidoBuonuscita BIT,
 PRIMARY KEY (CodiceLavoratore, CodiceDato));
CREATE TABLE CompensiMensiliTotali (CodiceLavoratore VARCHAR(7) COLLATE NOCASE NOT NULL
 REFERENCES Anagrafe (CodiceLavoratore) ON UPDATE CASCADE ON DELETE CASCADE,
 Anno SMALLINT NOT NULL, NumeroMese SMALLINT NOT NULL, Stipendio CURRENCY NOT NULL DEFAULT 0, IIS CURRENCY,
 AltriCompensi01 CURRENCY, AltriCompensi02 CURRENCY, CompensiAccessori CURRENCY, ValidoTuttoAnno BIT,
 CodiceValuta VARCHAR(2) COLLATE NOCASE, PercentualeIIS SMALLINT, PercentualeAC01 SMALLINT,
 PercentualeAC02 SMALLINT, CodiceMotivazione INT, PRIMARY KEY (CodiceLavoratore, Anno, NumeroMese));
CREATE TABLE TabMansione (CodiceMansione SMALLINT NOT NULL PRIMARY KEY, NomeMansione VARCHAR(30),
 MansionePrecede VARCHAR(3), OreMansione INT, ImmissioneInruolo VARCHAR(1) COLLATE NOCASE, LivelloStipendio SMALLINT,
 InizioValidita DATETIME, FineValidita DATETIME, TipoContratto TINYINT, Dirigenti VARCHAR(1) COLLATE NOCASE,
 TipoMansione VARCHAR(3) COLLATE NOCASE);
INSERT INTO TabMansione (CodiceMansione, NomeMansione, MansionePrecede, OreMansione, ImmissioneInruolo, LivelloStipendio,
 InizioValidita, FineValidita, TipoContratto, Dirigenti, TipoMansione) VALUES
(1,'Collaboratore scolastico',NULL,36,'S',20,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','ATA'),
(2,'Assistente amministrativo',NULL,36,'S',30,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','ATA'),
(3,'Responsabile amministrativo',NULL,36,'S',80,'1980-01-01 00:00:00','2000-08-31 00:00:00',1,'N','ATA'),
(4,'Docente scuola infanzia',NULL,25,'S',40,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','DOC'),
(5,'Docente scuola primaria',NULL,24,'S',40,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','DOC'),
(6,'Docente diplomato II grado',NULL,18,'S',50,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','DOC'),
(7,'Docente scuola media',NULL,18,'S',60,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','DOC'),
(8,'Docente laureato II grado',NULL,18,'S',70,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','DOC'),
(9,'Docente di conservatorio',NULL,18,'S',70,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','DOC'),
(10,'Direttore didattico',NULL,36,'S',90,'1980-01-01 00:00:00','2000-08-31 00:00:00',1,'S','DIR'),
(11,'Preside',NULL,36,'S',90,'1980-01-01 00:00:00','2000-08-31 00:00:00',1,'S','DIR'),
(12,'Direttore serv. gen. amm.','3',36,'S',80,'2000-09-01 00:00:00','2099-12-31 00:00:00',1,'N','ATA'),
(13,'Dirigente scolastico','11',36,'S',90,'2000-09-01 00:00:00','2099-12-31 00:00:00',4,'S','DIR'),
(14,'Altra amministrazione',NULL,36,'N',30,'1980-01-01 00:00:00','2099-12-31 00:00:00',2,'N','ALT'),
(16,'Personale ente locale',NULL,36,'S',20,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','ATA'),
(17,'Assistente tecnico',NULL,36,'S',30,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','ATA'),
(18,'Guardarobiere',NULL,36,'S',30,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','ATA'),
(19,'Aiutante cuoco',NULL,36,'S',20,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','ATA'),
(20,'Infermiere',NULL,36,'S',30,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','ATA'),
(21,'Cuoco',NULL,36,'S',30,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','ATA'),
(25,'Docente religione sc. media',NULL,18,'S',60,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','DOC'),
(26,'Docente religione sc. primaria',NULL,24,'S',40,'1980-01-01 00:00:00','2099-12-31 00:00:00',1,'N','DOC'),
(30,'Settore pubblico',NULL,36,'N',30,'1980-01-01 00:00:00','2099-12-31 00:00:00',3,'N','ALT'),
(31,'Settore privato',NULL,40,'N',30,'1980-01-01 00:00:00','2099-12-31 00:00:00',3,'N','ALT'),
(32,'Settore autonomo',NULL,40,'N',30,'1980-01-01 00:00:00','2099-12-31 00:00:00',3,'N','ALT');
CREATE TABLE TipoPensione (CodicePensione VARCHAR(3) COLLATE NOCASE NOT NULL PRIMARY KEY, CausalePensione VARCHAR(50),
 FlagFornero BIT, Posizione INT);
INSERT INTO TipoPensione (CodicePensione, CausalePensione, FlagFornero, Posizione) VALUES
('Vec','Pensione di vecchiaia',1,1),('Ant','Pensione anticipata',1,2),('Anz','Pensione di anzianità',0,3),('InT','Inabilità totale',1,4),
('InM','Inidoneità alla mansione',1,5),('Pr1','Privilegiata I categoria',1,6),('Pr2','Privilegiata II categoria',1,7);
CREATE TABLE TipoPreruolo (CodiceTipoPreruolo VARCHAR(4) COLLATE NOCASE NOT NULL PRIMARY KEY, TipoPreruolo VARCHAR(50),
 PosizioneTabella SMALLINT);
INSERT INTO TipoPreruolo (CodiceTipoPreruolo, TipoPreruolo, PosizioneTabella) VALUES
('EXSE','Servizio non di ruolo in conto entrata tesoro',1),('SERR','Servizio riunito o riunibile',2),
('SERI','Servizio ricongiungibile (iscrizione INPDAP)',3),('SERT','Servizio riscattato o riscattabile',4),
('SERL','Servizio computato o computabile',5),('LE29','Periodi ricongiunti L. 29/79 e 45/90',0);
CREATE TABLE TipoDatiUtiliPensione (CodiceDatiUtili SMALLINT NOT NULL PRIMARY KEY, DescrizioneDatiUtili VARCHAR(80));
INSERT INTO TipoDatiUtiliPensione (CodiceDatiUtili, DescrizioneDatiUtili) VALUES
(0,'Servizio di ruolo'),(1,'Servizio di ruolo (dalla data di immissione economica)'),(2,'Servizio non di ruolo in conto entrata tesoro'),
(3,'Servizio riunito o riunibile'),(4,'Servizio ricongiungibile per iscrizione INPDAP'),(5,'Servizio non di ruolo riscattato e/o computato'),
(6,'Servizio non di ruolo riscattabile e/o computabile'),(7,'Periodi ricongiunti ai sensi della legge 29/79 e 45/90'),(8,'Durata legale corso studi'),
(9,'Servizio militare'),(10,'Supervalutazioni precedenti il 31/12/1992'),(11,'Supervalutazioni tra il 01/01/1993 ed il 31/12/1995'),
(12,'Supervalutazioni tra il 01/01/1996 ed il 31/12/1997'),(13,'Supervalutazioni tra il 01/01/1998 ed il 31/12/2011'),
(14,'Supervalutazioni dopo il 31/12/2011'),(15,'Totalizzazione - cumulo'),
(16,'Totale utile alla data di pensionamento: pensione'),(17,'Totale utile alla data di pensionamento: buonuscita');
CREATE TABLE TabMotivazione (CodiceMotivazione INT NOT NULL PRIMARY KEY, NomeMotivazione VARCHAR(60),
 Tipo VARCHAR(2) COLLATE NOCASE);
INSERT INTO TabMotivazione (CodiceMotivazione, NomeMotivazione, Tipo) VALUES
(2,'Data calcolo stipendio','C'),(3,'Data pensionamento','C'),(27,'Data cessazione dal servizio','C'),(30,'Cambio classe','C'),
(45,'Data inizio TFR','C'),(47,'Data pensionamento a 65 anni','C'),(49,'Data pensione di vecchiaia','C'),
(50,'Data pensione anticipata Quota 100','C'),(114,'Fine Responsabile amministrativo','C'),
(115,'Inquadramento DSGA 01/09/2000','C');
CREATE TABLE TipoMesi (NumeroMese SMALLINT NOT NULL PRIMARY KEY, NomeMese VARCHAR(20));
INSERT INTO TipoMesi (NumeroMese, NomeMese) VALUES
(1,'Gennaio'),(2,'Febbraio'),(3,'Marzo'),(4,'Aprile'),(5,'Maggio'),(6,'Giugno'),(7,'Luglio'),(8,'Agosto'),(9,'Settembre'),(10,'Ottobre'),
(11,'Novembre'),(12,'Dicembre');
CREATE TABLE TipoValuta (CodiceValuta VARCHAR(2) COLLATE NOCASE NOT NULL PRIMARY KEY, NomeValuta VARCHAR(20));
INSERT INTO TipoValuta (CodiceValuta, NomeValuta) VALUES
('Eu','Euro'),('Li','Lire');
