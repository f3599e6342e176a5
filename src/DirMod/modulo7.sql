-- Module of version 7 (DirMod/modulo7.dsm, .dss): modulo.sql with these differences, for the
-- conversion of documents made with it (FrmConvertiDocumento). The build attaches the empty
-- document, made from salvataggio.sql, as "documento": a version-7 document lacks the tables
-- and columns that the conversion adds (FrmConvertiDocumento.CaricaTabelle).
UPDATE DatiModulo SET dmVersione = 7;
UPDATE documento.DatiModulo SET dmVersione = 7, dmSoftware = 'VF4';
DROP TABLE documento.Modelli; DROP TABLE documento.Operazioni; DROP TABLE documento.Pittogrammi;
DROP TABLE documento.FasiVita; DROP TABLE documento.GestioneZone; DROP TABLE documento.MisRischio;
ALTER TABLE documento.Copertine DROP COLUMN immZoneFile; ALTER TABLE documento.Copertine DROP COLUMN testoStMisRi;
ALTER TABLE documento.Copertine DROP COLUMN testoStPittIstr; ALTER TABLE documento.ArCriticita DROP COLUMN arcModelli;
ALTER TABLE documento.ArCriticita DROP COLUMN arcRid1; ALTER TABLE documento.ArCriticita DROP COLUMN arcRid1Imm;
ALTER TABLE documento.ArCriticita DROP COLUMN arcRid2; ALTER TABLE documento.ArCriticita DROP COLUMN arcRid2Imm;
ALTER TABLE documento.ArCriticita DROP COLUMN arcRid3; ALTER TABLE documento.ArCriticita DROP COLUMN arcRid3Imm;
ALTER TABLE documento.ArCriticita DROP COLUMN arcPitt; ALTER TABLE documento.ArCriticita DROP COLUMN arcOperazioni;
ALTER TABLE documento.ArCriticita DROP COLUMN arcIstrPitt;
