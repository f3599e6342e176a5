-- Module of version 2 (DirMod/modulo2.dsm, .dss): the older empty document of modulo7.sql, and the
-- schemas with which FrmImportaVersionePrecedente maps the pages and fields of the exports of
-- that version (.ftx technical file, .arx risk analysis) to codes of this module. One entry a
-- line, its fields parted by "|" (a tab once stored). The risk-analysis half builds comma codes
-- as <codice>_<n>.
.read modulo7.sql
UPDATE DatiModulo SET dmVersione = 2;
UPDATE documento.DatiModulo SET dmVersione = 2;
INSERT INTO Variabili (varVariabile, varValore) VALUES
('VPFTAR_ElementiCompilativi', 'od110-01|costruttore|FAB_RAGSOC
od110-01|denominazione|DenImpianto'),
('VPFT_CommiValutazione', 'df11030-01|1.1.2_1
df11030-02|1.1.2_2'),
('VPFT_Allegati', 'al11030-01|1.1.2_1|1'),
-- page, requirement, number of commas; page, field, comma, evId of the field's first answer
('VPAR_CommentiCommi', 'rs11300-010|1.1.2|2'),
('VPAR_ElementiValutativi', 'rs11300-010|v1|1.1.2_1|1
rs11300-010|v2|1.1.2_2|0
rs11300-010|v3|1.1.2_2|0'),
('VPAR_NoteBranotix', 'nv11030|1.1.2|1'),
-- page, field, comma, evId, position in the field, emId; comma, evId, emId, -, position, old answer, rmId
('VPAR_ElementiMultipli', 'rs11300-010|mul02|1.1.2_1|2|1|1
rs11300-010|mul02|1.1.2_1|2|2|2'),
('VPAR_RisposteMultiple', '1.1.2_1|2|1||1|1|1
1.1.2_1|2|1||2|2|2
1.1.2_1|2|1||3|3|3
1.1.2_1|2|2||1|1|4
1.1.2_1|2|2||2|2|5');
UPDATE Variabili SET varValore = replace(replace(replace(varValore, char(13), ''), char(10), char(13, 10)), '|', char(9)) WHERE varVariabile LIKE 'VP%';
