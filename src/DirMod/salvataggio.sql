-- Empty document (DirMod/modulo.dss) that New copies, in the format the Jet stand-in reads (SQLite).
-- Schema: the typed DataSet XSalvataggio and the adapters of ComponentSalvataggioDataLayer, with
-- the tables and columns that FrmConvertiDocumento adds to older documents already in place.
-- Types: INT is read back as Int32, INTEGER PRIMARY KEY AUTOINCREMENT numbers the ids the adapters leave out of
-- their INSERT and, like a Jet counter, never hands out a deleted id again. Text compares without case, as Jet does.

CREATE TABLE DatiModulo (dmId INTEGER PRIMARY KEY AUTOINCREMENT, dmData TEXT COLLATE NOCASE, dmLingua TEXT COLLATE NOCASE, dmNote TEXT COLLATE NOCASE, dmSchema INT, dmSoftware TEXT COLLATE NOCASE, dmTipo TEXT COLLATE NOCASE, dmVersione INT);
CREATE TABLE ElementiCompilativi (ecCodice TEXT COLLATE NOCASE PRIMARY KEY, ecValore TEXT COLLATE NOCASE);
CREATE TABLE Variabili (varVariabile TEXT COLLATE NOCASE PRIMARY KEY, varValore TEXT COLLATE NOCASE);
CREATE TABLE ArVariabili (arVarVariabile TEXT COLLATE NOCASE PRIMARY KEY, arVarValore TEXT COLLATE NOCASE);
CREATE TABLE FtVariabili (ftVarVariabile TEXT COLLATE NOCASE PRIMARY KEY, ftVarValore TEXT COLLATE NOCASE);
CREATE TABLE FtRiepilogo (comCodice TEXT COLLATE NOCASE PRIMARY KEY, ftrRisultato INT, ftrStato INT);
CREATE TABLE FtValutazione (ftvId INTEGER PRIMARY KEY AUTOINCREMENT, comCodice TEXT COLLATE NOCASE, ftvCO TEXT COLLATE NOCASE, ftvEC TEXT COLLATE NOCASE, ftvMA TEXT COLLATE NOCASE, ftvOrdine INT);
CREATE TABLE FtAllegati (ftaId INTEGER PRIMARY KEY AUTOINCREMENT, comCodice TEXT COLLATE NOCASE, ftaCollocazione TEXT COLLATE NOCASE, ftaContenuto TEXT COLLATE NOCASE, ftaDenominazione TEXT COLLATE NOCASE, ftaIdentificativo TEXT COLLATE NOCASE, ftaNumero TEXT COLLATE NOCASE, ftaOrdine INT);
CREATE TABLE FtImmagini (ftiId INTEGER PRIMARY KEY AUTOINCREMENT, comCodice TEXT COLLATE NOCASE, ftiDidascalia TEXT COLLATE NOCASE, ftiFile TEXT COLLATE NOCASE, ftiOrdine INT, ftiPercorso TEXT COLLATE NOCASE);
CREATE TABLE ArRiepilogo (comCodice TEXT COLLATE NOCASE PRIMARY KEY, arrRisultato INT, arrStato INT, arrEsclusioneVA INT, arrForzatura INT);
CREATE TABLE ArValutazione (arvId INTEGER PRIMARY KEY AUTOINCREMENT, comCodice TEXT COLLATE NOCASE, arvNC TEXT COLLATE NOCASE, arvCO TEXT COLLATE NOCASE, arvNA TEXT COLLATE NOCASE, arvOrdine INT);
CREATE TABLE ArImmagini (ariId INTEGER PRIMARY KEY AUTOINCREMENT, comCodice TEXT COLLATE NOCASE, ariDidascalia TEXT COLLATE NOCASE, ariFile TEXT COLLATE NOCASE, ariOrdine INT, ariPercorso TEXT COLLATE NOCASE);
CREATE TABLE ArValutazioneAssistita (comCodice TEXT COLLATE NOCASE PRIMARY KEY, araStato INT, araRisultato INT, araNC TEXT COLLATE NOCASE, araNA TEXT COLLATE NOCASE, araCO TEXT COLLATE NOCASE);
CREATE TABLE ArVAElementi (comCodice TEXT COLLATE NOCASE, evId INT, vaeRisultato INT, PRIMARY KEY (comCodice, evId));
CREATE TABLE ArVASequenza (comCodice TEXT COLLATE NOCASE, vasNumero INT, evId INT, PRIMARY KEY (comCodice, vasNumero));
CREATE TABLE ArVARisposte (comCodice TEXT COLLATE NOCASE, emId INT, evId INT, rmId INT, varStato INT, PRIMARY KEY (comCodice, emId, evId, rmId));
CREATE TABLE ArCriticitaTipologia (comCodice TEXT COLLATE NOCASE PRIMARY KEY, actTipo INT);
CREATE TABLE ArCriticita (arcId INTEGER PRIMARY KEY AUTOINCREMENT, comCodice TEXT COLLATE NOCASE, arcClasseCl INT, arcCommenti TEXT COLLATE NOCASE, arcEvitabilitaAv INT, arcFrequenzaFr INT, arcGravitaSe INT, arcMisureSicurezza TEXT COLLATE NOCASE, arcNote TEXT COLLATE NOCASE, arcNoteNum INT, arcOrdine INT, arcPericolo TEXT COLLATE NOCASE, arcPerNo INT, arcProbabilitaPr INT, arcSerNo INT, arcSicurezzaAdeguata TEXT COLLATE NOCASE, arcRischiResidui TEXT COLLATE NOCASE, arcRischiResiduiCommento TEXT COLLATE NOCASE,
  arcClasseClColoreIn TEXT COLLATE NOCASE, arcClasseClColoreOut TEXT COLLATE NOCASE, arcClasseClColorePl TEXT COLLATE NOCASE, arcClasseClColoreSil TEXT COLLATE NOCASE,
  arcClasseClDescrizioneIn TEXT COLLATE NOCASE, arcClasseClDescrizioneOut TEXT COLLATE NOCASE, arcClasseClDescrizionePl TEXT COLLATE NOCASE, arcClasseClDescrizioneSil TEXT COLLATE NOCASE,
  arcClasseClIn INT, arcClasseClOut INT, arcClasseClPl INT, arcClasseClSil INT, arcEvitabilitaAvIn INT, arcEvitabilitaAvOut INT, arcEvitabilitaAvPl INT, arcEvitabilitaAvSil INT,
  arcFasiDiVita TEXT COLLATE NOCASE, arcFrequenzaFrIn INT, arcFrequenzaFrOut INT, arcFrequenzaFrPl INT, arcFrequenzaFrSil INT, arcGravitaSeIn INT, arcGravitaSeOut INT, arcGravitaSePl INT, arcGravitaSeSil INT,
  arcLocazionePericolo TEXT COLLATE NOCASE, arcPersoneEsposte TEXT COLLATE NOCASE, arcProbabilitaPrIn INT, arcProbabilitaPrOut INT, arcProbabilitaPrPl INT, arcProbabilitaPrSil INT,
  arcTempIntA INT, arcTempIntB INT, arcTempIntC INT, arcTempIntD INT, arcTempIntE INT, arcTempStrA TEXT COLLATE NOCASE, arcTempStrB TEXT COLLATE NOCASE, arcTempStrC TEXT COLLATE NOCASE, arcTempStrD TEXT COLLATE NOCASE, arcTempStrE TEXT COLLATE NOCASE,
  arcModelli TEXT COLLATE NOCASE, arcRid1 TEXT COLLATE NOCASE, arcRid1Imm TEXT COLLATE NOCASE, arcRid2 TEXT COLLATE NOCASE, arcRid2Imm TEXT COLLATE NOCASE, arcRid3 TEXT COLLATE NOCASE, arcRid3Imm TEXT COLLATE NOCASE, arcPitt TEXT COLLATE NOCASE, arcOperazioni TEXT COLLATE NOCASE, arcIstrPitt TEXT COLLATE NOCASE);
CREATE TABLE Copertine (copCodice TEXT COLLATE NOCASE PRIMARY KEY, copAzienda TEXT COLLATE NOCASE, copFile TEXT COLLATE NOCASE, copPercorso TEXT COLLATE NOCASE, copTitolo TEXT COLLATE NOCASE, immZoneFile TEXT COLLATE NOCASE, testoStMisRi TEXT COLLATE NOCASE, testoStPittIstr TEXT COLLATE NOCASE);
CREATE TABLE Intestazioni (intCodice TEXT COLLATE NOCASE PRIMARY KEY, intAzienda TEXT COLLATE NOCASE, intData TEXT COLLATE NOCASE, intDocumentoNumero TEXT COLLATE NOCASE, intRevisioneNumero TEXT COLLATE NOCASE, intFile TEXT COLLATE NOCASE, intPercorso TEXT COLLATE NOCASE);
CREATE TABLE Revisioni (revId INTEGER PRIMARY KEY AUTOINCREMENT, revApprovato TEXT COLLATE NOCASE, revData TEXT COLLATE NOCASE, revNote TEXT COLLATE NOCASE, revNumero TEXT COLLATE NOCASE, revOrdine INT, revPreparato TEXT COLLATE NOCASE, revVerificato TEXT COLLATE NOCASE);
CREATE TABLE Norme (norId INTEGER PRIMARY KEY AUTOINCREMENT, norOrdine INT, norRiferimento TEXT COLLATE NOCASE, norTipo TEXT COLLATE NOCASE, norTitolo TEXT COLLATE NOCASE);
CREATE TABLE Direttive (dirId INTEGER PRIMARY KEY AUTOINCREMENT, dirOrdine INT, dirRiferimento TEXT COLLATE NOCASE, dirTipo TEXT COLLATE NOCASE, dirTitolo TEXT COLLATE NOCASE);
CREATE TABLE Disposizioni (disId INTEGER PRIMARY KEY AUTOINCREMENT, disOrdine INT, disRiferimento TEXT COLLATE NOCASE, disTipo TEXT COLLATE NOCASE, disTitolo TEXT COLLATE NOCASE);
CREATE TABLE DocumentiAllegati (dalId INTEGER PRIMARY KEY AUTOINCREMENT, dalDescrizione TEXT COLLATE NOCASE, dalFile TEXT COLLATE NOCASE, dalNote TEXT COLLATE NOCASE, dalOrdine INT, dalPercorso TEXT COLLATE NOCASE, dalSupA TEXT COLLATE NOCASE, dalSupB TEXT COLLATE NOCASE, dalSupC TEXT COLLATE NOCASE, dalSupD TEXT COLLATE NOCASE, dalSupE TEXT COLLATE NOCASE);
CREATE TABLE ToDo (tdlId INTEGER PRIMARY KEY AUTOINCREMENT, tdlAssegnatoA TEXT COLLATE NOCASE, tdlDataCompletamento TEXT COLLATE NOCASE, tdlDataInserimento TEXT COLLATE NOCASE, tdlDescrizione TEXT COLLATE NOCASE, tdlInseritoDa TEXT COLLATE NOCASE, tdlNote TEXT COLLATE NOCASE, tdlOrdine INT, tdlStato TEXT COLLATE NOCASE, tdlSupA TEXT COLLATE NOCASE, tdlSupB TEXT COLLATE NOCASE, tdlSupC TEXT COLLATE NOCASE, tdlSupD TEXT COLLATE NOCASE, tdlSupE TEXT COLLATE NOCASE, tdlTipologia TEXT COLLATE NOCASE);
CREATE TABLE Modelli (moId INTEGER PRIMARY KEY AUTOINCREMENT, moCodice TEXT COLLATE NOCASE, moDescrizione TEXT COLLATE NOCASE, moOrdine INT, moNoteUtente TEXT COLLATE NOCASE);
CREATE TABLE Operazioni (opId INTEGER PRIMARY KEY AUTOINCREMENT, opDescrizione TEXT COLLATE NOCASE, opOrdine INT, opNoteUtente TEXT COLLATE NOCASE);
CREATE TABLE Pittogrammi (ptId INTEGER PRIMARY KEY AUTOINCREMENT, ptCodice TEXT COLLATE NOCASE, ptDescrizione TEXT COLLATE NOCASE, ptOrdine INT, ptLink TEXT COLLATE NOCASE, ptNoteUtente TEXT COLLATE NOCASE);
CREATE TABLE FasiVita (fvId INTEGER PRIMARY KEY AUTOINCREMENT, fvDescrizione TEXT COLLATE NOCASE, fvOrdine INT, ptLink TEXT COLLATE NOCASE, fvNoteUtente TEXT COLLATE NOCASE);
CREATE TABLE GestioneZone (gzId INTEGER PRIMARY KEY AUTOINCREMENT, gzCodice TEXT COLLATE NOCASE, gzDescrizione TEXT COLLATE NOCASE, gzOrdine INT, gzNoteUtente TEXT COLLATE NOCASE);
CREATE TABLE MisRischio (mrId INTEGER PRIMARY KEY AUTOINCREMENT, mrTipologia TEXT COLLATE NOCASE, mrOrdine INT, mrLink TEXT COLLATE NOCASE, mrNoteUtente TEXT COLLATE NOCASE);

-- The row CaricaDatiModuloSalvataggio compares when a document is opened (ClassMain.ComponentiDati.vb, ClassMain.AperturaFile.vb):
-- software VF5, schema 1, language IT, versione of the module (8, so no conversion is asked).
INSERT INTO DatiModulo (dmId, dmData, dmLingua, dmNote, dmSchema, dmSoftware, dmTipo, dmVersione) VALUES (1, '15/03/2024', 'IT', '', 1, 'VF5', 'MODULOSALVATAGGIO', 8);
