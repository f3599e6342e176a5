Partial Public Class ComponentSalvataggioDataLayer
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrOut", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrOut1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrPl", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrPl1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrSil", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrSil1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcSerNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcSerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcSerNo1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcSerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntA", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntA", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntA1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntA", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntB", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntB", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntB1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntB", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntC", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntC", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntC1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntC", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntD", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntD", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntD1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntD", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntE", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntE", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntE1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntE", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'daArCriticitaComCodice
        '
        Me.daArCriticitaComCodice.DeleteCommand = Me.OleDbDeleteCommand34
        Me.daArCriticitaComCodice.InsertCommand = Me.OleDbInsertCommand34
        Me.daArCriticitaComCodice.SelectCommand = Me.OleDbSelectCommand35
        Me.daArCriticitaComCodice.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ArCriticita", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("arcClasseCl", "arcClasseCl"), New System.Data.Common.DataColumnMapping("arcCommenti", "arcCommenti"), New System.Data.Common.DataColumnMapping("arcEvitabilitaAv", "arcEvitabilitaAv"), New System.Data.Common.DataColumnMapping("arcFrequenzaFr", "arcFrequenzaFr"), New System.Data.Common.DataColumnMapping("arcGravitaSe", "arcGravitaSe"), New System.Data.Common.DataColumnMapping("arcId", "arcId"), New System.Data.Common.DataColumnMapping("arcMisureSicurezza", "arcMisureSicurezza"), New System.Data.Common.DataColumnMapping("arcNote", "arcNote"), New System.Data.Common.DataColumnMapping("arcNoteNum", "arcNoteNum"), New System.Data.Common.DataColumnMapping("arcOrdine", "arcOrdine"), New System.Data.Common.DataColumnMapping("arcPericolo", "arcPericolo"), New System.Data.Common.DataColumnMapping("arcPerNo", "arcPerNo"), New System.Data.Common.DataColumnMapping("arcProbabilitaPr", "arcProbabilitaPr"), New System.Data.Common.DataColumnMapping("arcSerNo", "arcSerNo"), New System.Data.Common.DataColumnMapping("arcSicurezzaAdeguata", "arcSicurezzaAdeguata"), New System.Data.Common.DataColumnMapping("comCodice", "comCodice"), New System.Data.Common.DataColumnMapping("arcRischiResidui", "arcRischiResidui"), New System.Data.Common.DataColumnMapping("arcRischiResiduiCommento", "arcRischiResiduiCommento"), New System.Data.Common.DataColumnMapping("arcClasseClColoreIn", "arcClasseClColoreIn"), New System.Data.Common.DataColumnMapping("arcClasseClColoreOut", "arcClasseClColoreOut"), New System.Data.Common.DataColumnMapping("arcClasseClColorePl", "arcClasseClColorePl"), New System.Data.Common.DataColumnMapping("arcClasseClColoreSil", "arcClasseClColoreSil"), New System.Data.Common.DataColumnMapping("arcClasseClDescrizioneIn", "arcClasseClDescrizioneIn"), New System.Data.Common.DataColumnMapping("arcClasseClDescrizioneOut", "arcClasseClDescrizioneOut"), New System.Data.Common.DataColumnMapping("arcClasseClDescrizionePl", "arcClasseClDescrizionePl"), New System.Data.Common.DataColumnMapping("arcClasseClDescrizioneSil", "arcClasseClDescrizioneSil"), New System.Data.Common.DataColumnMapping("arcClasseClIn", "arcClasseClIn"), New System.Data.Common.DataColumnMapping("arcClasseClOut", "arcClasseClOut"), New System.Data.Common.DataColumnMapping("arcClasseClPl", "arcClasseClPl"), New System.Data.Common.DataColumnMapping("arcClasseClSil", "arcClasseClSil"), New System.Data.Common.DataColumnMapping("arcEvitabilitaAvIn", "arcEvitabilitaAvIn"), New System.Data.Common.DataColumnMapping("arcEvitabilitaAvOut", "arcEvitabilitaAvOut"), New System.Data.Common.DataColumnMapping("arcEvitabilitaAvPl", "arcEvitabilitaAvPl"), New System.Data.Common.DataColumnMapping("arcEvitabilitaAvSil", "arcEvitabilitaAvSil"), New System.Data.Common.DataColumnMapping("arcFasiDiVita", "arcFasiDiVita"), New System.Data.Common.DataColumnMapping("arcFrequenzaFrIn", "arcFrequenzaFrIn"), New System.Data.Common.DataColumnMapping("arcFrequenzaFrOut", "arcFrequenzaFrOut"), New System.Data.Common.DataColumnMapping("arcFrequenzaFrPl", "arcFrequenzaFrPl"), New System.Data.Common.DataColumnMapping("arcFrequenzaFrSil", "arcFrequenzaFrSil"), New System.Data.Common.DataColumnMapping("arcGravitaSeIn", "arcGravitaSeIn"), New System.Data.Common.DataColumnMapping("arcGravitaSeOut", "arcGravitaSeOut"), New System.Data.Common.DataColumnMapping("arcGravitaSePl", "arcGravitaSePl"), New System.Data.Common.DataColumnMapping("arcGravitaSeSil", "arcGravitaSeSil"), New System.Data.Common.DataColumnMapping("arcLocazionePericolo", "arcLocazionePericolo"), New System.Data.Common.DataColumnMapping("arcPersoneEsposte", "arcPersoneEsposte"), New System.Data.Common.DataColumnMapping("arcProbabilitaPrIn", "arcProbabilitaPrIn"), New System.Data.Common.DataColumnMapping("arcProbabilitaPrOut", "arcProbabilitaPrOut"), New System.Data.Common.DataColumnMapping("arcProbabilitaPrPl", "arcProbabilitaPrPl"), New System.Data.Common.DataColumnMapping("arcProbabilitaPrSil", "arcProbabilitaPrSil"), New System.Data.Common.DataColumnMapping("arcTempIntA", "arcTempIntA"), New System.Data.Common.DataColumnMapping("arcTempIntB", "arcTempIntB"), New System.Data.Common.DataColumnMapping("arcTempIntC", "arcTempIntC"), New System.Data.Common.DataColumnMapping("arcTempIntD", "arcTempIntD"), New System.Data.Common.DataColumnMapping("arcTempIntE", "arcTempIntE"), New System.Data.Common.DataColumnMapping("arcTempStrA", "arcTempStrA"), New System.Data.Common.DataColumnMapping("arcTempStrB", "arcTempStrB"), New System.Data.Common.DataColumnMapping("arcTempStrC", "arcTempStrC"), New System.Data.Common.DataColumnMapping("arcTempStrD", "arcTempStrD"), New System.Data.Common.DataColumnMapping("arcTempStrE", "arcTempStrE"), New System.Data.Common.DataColumnMapping("arcModelli", "arcModelli"), New System.Data.Common.DataColumnMapping("arcRid1", "arcRid1"), New System.Data.Common.DataColumnMapping("arcRid1Imm", "arcRid1Imm"), New System.Data.Common.DataColumnMapping("arcRid2", "arcRid2"), New System.Data.Common.DataColumnMapping("arcRid2Imm", "arcRid2Imm"), New System.Data.Common.DataColumnMapping("arcRid3", "arcRid3"), New System.Data.Common.DataColumnMapping("arcRid3Imm", "arcRid3Imm"), New System.Data.Common.DataColumnMapping("arcPitt", "arcPitt"), New System.Data.Common.DataColumnMapping("arcOperazioni", "arcOperazioni"), New System.Data.Common.DataColumnMapping("arcIstrPitt", "arcIstrPitt")})})
        Me.daArCriticitaComCodice.UpdateCommand = Me.OleDbUpdateCommand34
        '
        'OleDbDeleteCommand34
        '
        Me.OleDbDeleteCommand34.CommandText = "DELETE FROM ArCriticita WHERE (arcId = ?) AND (arcClasseCl = ? OR ? IS NULL AND ar" & _
        "cClasseCl IS NULL) AND (arcClasseClIn = ? OR ? IS NULL AND arcClasseClIn IS NULL" & _
        ") AND (arcClasseClOut = ? OR ? IS NULL AND arcClasseClOut IS NULL) AND (arcClasse" & _
        "ClPl = ? OR ? IS NULL AND arcClasseClPl IS NULL) AND (arcClasseClSil = ? OR ? IS" & _
        " NULL AND arcClasseClSil IS NULL) AND (arcEvitabilitaAv = ? OR ? IS NULL AND arcE" & _
        "vitabilitaAv IS NULL) AND (arcEvitabilitaAvIn = ? OR ? IS NULL AND arcEvitabilita" & _
        "AvIn IS NULL) AND (arcEvitabilitaAvOut = ? OR ? IS NULL AND arcEvitabilitaAvOut I" & _
        "S NULL) AND (arcEvitabilitaAvPl = ? OR ? IS NULL AND arcEvitabilitaAvPl IS NULL) " & _
        "AND (arcEvitabilitaAvSil = ? OR ? IS NULL AND arcEvitabilitaAvSil IS NULL) AND (a" & _
        "rcFrequenzaFr = ? OR ? IS NULL AND arcFrequenzaFr IS NULL) AND (arcFrequenzaFrIn " & _
        "= ? OR ? IS NULL AND arcFrequenzaFrIn IS NULL) AND (arcFrequenzaFrOut = ? OR ? IS" & _
        " NULL AND arcFrequenzaFrOut IS NULL) AND (arcFrequenzaFrPl = ? OR ? IS NULL AND a" & _
        "rcFrequenzaFrPl IS NULL) AND (arcFrequenzaFrSil = ? OR ? IS NULL AND arcFrequenza" & _
        "FrSil IS NULL) AND (arcGravitaSe = ? OR ? IS NULL AND arcGravitaSe IS NULL) AND (" & _
        "arcGravitaSeIn = ? OR ? IS NULL AND arcGravitaSeIn IS NULL) AND (arcGravitaSeOut " & _
        "= ? OR ? IS NULL AND arcGravitaSeOut IS NULL) AND (arcGravitaSePl = ? OR ? IS NUL" & _
        "L AND arcGravitaSePl IS NULL) AND (arcGravitaSeSil = ? OR ? IS NULL AND arcGravit" & _
        "aSeSil IS NULL) AND (arcNoteNum = ? OR ? IS NULL AND arcNoteNum IS NULL) AND (arc" & _
        "Ordine = ? OR ? IS NULL AND arcOrdine IS NULL) AND (arcPerNo = ? OR ? IS NULL AND" & _
        " arcPerNo IS NULL) AND (arcProbabilitaPr = ? OR ? IS NULL AND arcProbabilitaPr IS" & _
        " NULL) AND (arcProbabilitaPrIn = ? OR ? IS NULL AND arcProbabilitaPrIn IS NULL) A" & _
        "ND (arcProbabilitaPrOut = ? OR ? IS NULL AND arcProbabilitaPrOut IS NULL) AND (ar" & _
        "cProbabilitaPrPl = ? OR ? IS NULL AND arcProbabilitaPrPl IS NULL) AND (arcProbabi" & _
        "litaPrSil = ? OR ? IS NULL AND arcProbabilitaPrSil IS NULL) AND (arcSerNo = ? OR " & _
        "? IS NULL AND arcSerNo IS NULL) AND (arcTempIntA = ? OR ? IS NULL AND arcTempIntA" & _
        " IS NULL) AND (arcTempIntB = ? OR ? IS NULL AND arcTempIntB IS NULL) AND (arcTemp" & _
        "IntC = ? OR ? IS NULL AND arcTempIntC IS NULL) AND (arcTempIntD = ? OR ? IS NULL " & _
        "AND arcTempIntD IS NULL) AND (arcTempIntE = ? OR ? IS NULL AND arcTempIntE IS NUL" & _
        "L) AND (comCodice = ? OR ? IS NULL AND comCodice IS NULL)"
        Me.OleDbDeleteCommand34.Connection = Me.cnnSalvataggio
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseCl", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseCl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseCl1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseCl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClIn", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClIn1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClOut", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClOut1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClPl", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClPl1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClSil", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClSil1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAv", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAv", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAv1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAv", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvIn", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvIn1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvOut", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvOut1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvPl", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvPl1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvSil", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvSil1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFr", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFr", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFr1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFr", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrIn", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrIn1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrOut", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrOut1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrPl", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrPl1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrSil", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrSil1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSe", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSe", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSe1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSe", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeIn", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeIn1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeOut", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeOut1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSePl", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSePl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSePl1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSePl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeSil", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeSil1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcNoteNum", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcNoteNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcNoteNum1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcNoteNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcOrdine", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcOrdine1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcPerNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcPerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcPerNo1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcPerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPr", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPr", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPr1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPr", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrIn", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrIn1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrOut", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrOut1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrPl", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrPl1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrSil", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrSil1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcSerNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcSerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcSerNo1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcSerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntA", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntA", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntA1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntA", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntB", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntB", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntB1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntB", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntC", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntC", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntC1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntC", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntD", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntD", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntD1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntD", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntE", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntE", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntE1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntE", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand34
        '
        Me.OleDbInsertCommand34.CommandText = "INSERT INTO ArCriticita(arcClasseCl, arcCommenti, arcEvitabilitaAv, arcFrequenzaF" & _
        "r, arcGravitaSe, arcMisureSicurezza, arcNote, arcNoteNum, arcOrdine, arcPericolo," & _
        " arcPerNo, arcProbabilitaPr, arcSerNo, arcSicurezzaAdeguata, comCodice, arcRischi" & _
        "Residui, arcRischiResiduiCommento, arcClasseClColoreIn, arcClasseClColoreOut, arc" & _
        "ClasseClColorePl, arcClasseClColoreSil, arcClasseClDescrizioneIn, arcClasseClDesc" & _
        "rizioneOut, arcClasseClDescrizionePl, arcClasseClDescrizioneSil, arcClasseClIn, ar" & _
        "cClasseClOut, arcClasseClPl, arcClasseClSil, arcEvitabilitaAvIn, arcEvitabilitaAvO" & _
        "ut, arcEvitabilitaAvPl, arcEvitabilitaAvSil, arcFasiDiVita, arcFrequenzaFrIn, arc" & _
        "FrequenzaFrOut, arcFrequenzaFrPl, arcFrequenzaFrSil, arcGravitaSeIn, arcGravitaSe" & _
        "Out, arcGravitaSePl, arcGravitaSeSil, arcLocazionePericolo, arcPersoneEsposte, arc" & _
        "ProbabilitaPrIn, arcProbabilitaPrOut, arcProbabilitaPrPl, arcProbabilitaPrSil, arc" & _
        "TempIntA, arcTempIntB, arcTempIntC, arcTempIntD, arcTempIntE, arcTempStrA, arcTemp" & _
        "StrB, arcTempStrC, arcTempStrD, arcTempStrE, arcModelli, arcRid1, arcRid1Imm, arcR" & _
        "id2, arcRid2Imm, arcRid3, arcRid3Imm, arcPitt, arcOperazioni, arcIstrPitt) VALUES " & _
        "(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
        " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
        " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand34.Connection = Me.cnnSalvataggio
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseCl", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseCl"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcCommenti", System.Data.OleDb.OleDbType.VarWChar, 0, "arcCommenti"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAv", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAv"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFr", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFr"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSe", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSe"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcMisureSicurezza", System.Data.OleDb.OleDbType.VarWChar, 0, "arcMisureSicurezza"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcNote", System.Data.OleDb.OleDbType.VarWChar, 0, "arcNote"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcNoteNum", System.Data.OleDb.OleDbType.[Integer], 0, "arcNoteNum"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "arcOrdine"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPericolo", System.Data.OleDb.OleDbType.VarWChar, 0, "arcPericolo"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPerNo", System.Data.OleDb.OleDbType.[Integer], 0, "arcPerNo"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPr", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPr"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcSerNo", System.Data.OleDb.OleDbType.[Integer], 0, "arcSerNo"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcSicurezzaAdeguata", System.Data.OleDb.OleDbType.VarWChar, 0, "arcSicurezzaAdeguata"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRischiResidui", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRischiResidui"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRischiResiduiCommento", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRischiResiduiCommento"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColoreIn", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColoreIn"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColoreOut", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColoreOut"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColorePl", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColorePl"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColoreSil", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColoreSil"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizioneIn", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizioneIn"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizioneOut", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizioneOut"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizionePl", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizionePl"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizioneSil", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizioneSil"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClIn", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseClIn"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClOut", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseClOut"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClPl", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseClPl"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClSil", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseClSil"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvIn", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAvIn"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvOut", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAvOut"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvPl", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAvPl"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvSil", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAvSil"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFasiDiVita", System.Data.OleDb.OleDbType.VarWChar, 0, "arcFasiDiVita"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrIn", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFrIn"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrOut", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFrOut"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrPl", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFrPl"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrSil", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFrSil"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSeIn", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSeIn"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSeOut", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSeOut"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSePl", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSePl"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSeSil", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSeSil"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcLocazionePericolo", System.Data.OleDb.OleDbType.VarWChar, 0, "arcLocazionePericolo"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPersoneEsposte", System.Data.OleDb.OleDbType.VarWChar, 0, "arcPersoneEsposte"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrIn", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPrIn"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrOut", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPrOut"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrPl", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPrPl"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrSil", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPrSil"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntA", System.Data.OleDb.OleDbType.[Integer], 0, "arcTempIntA"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntB", System.Data.OleDb.OleDbType.[Integer], 0, "arcTempIntB"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntC", System.Data.OleDb.OleDbType.[Integer], 0, "arcTempIntC"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntD", System.Data.OleDb.OleDbType.[Integer], 0, "arcTempIntD"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntE", System.Data.OleDb.OleDbType.[Integer], 0, "arcTempIntE"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrA", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrA"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrB", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrB"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrC", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrC"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrD", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrD"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrE", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrE"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcModelli", System.Data.OleDb.OleDbType.VarWChar, 0, "arcModelli"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid1", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid1"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid1Imm", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid1Imm"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid2", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid2"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid2Imm", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid2Imm"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid3", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid3"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid3Imm", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid3Imm"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPitt", System.Data.OleDb.OleDbType.VarWChar, 0, "arcPitt"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcOperazioni", System.Data.OleDb.OleDbType.VarWChar, 0, "arcOperazioni"))
        Me.OleDbInsertCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcIstrPitt", System.Data.OleDb.OleDbType.VarWChar, 0, "arcIstrPitt"))
        '
        'OleDbSelectCommand35
        '
        Me.OleDbSelectCommand35.CommandText = "SELECT arcClasseCl, arcCommenti, arcEvitabilitaAv, arcFrequenzaFr, arcGravitaSe, " & _
        "arcId, arcMisureSicurezza, arcNote, arcNoteNum, arcOrdine, arcPericolo, arcPerNo," & _
        " arcProbabilitaPr, arcSerNo, arcSicurezzaAdeguata, comCodice, arcRischiResidui, a" & _
        "rcRischiResiduiCommento, arcClasseClColoreIn, arcClasseClColoreOut, arcClasseClCo" & _
        "lorePl, arcClasseClColoreSil, arcClasseClDescrizioneIn, arcClasseClDescrizioneOut," & _
        " arcClasseClDescrizionePl, arcClasseClDescrizioneSil, arcClasseClIn, arcClasseClOu" & _
        "t, arcClasseClPl, arcClasseClSil, arcEvitabilitaAvIn, arcEvitabilitaAvOut, arcEvit" & _
        "abilitaAvPl, arcEvitabilitaAvSil, arcFasiDiVita, arcFrequenzaFrIn, arcFrequenzaFr" & _
        "Out, arcFrequenzaFrPl, arcFrequenzaFrSil, arcGravitaSeIn, arcGravitaSeOut, arcGrav" & _
        "itaSePl, arcGravitaSeSil, arcLocazionePericolo, arcPersoneEsposte, arcProbabilitaP" & _
        "rIn, arcProbabilitaPrOut, arcProbabilitaPrPl, arcProbabilitaPrSil, arcTempIntA, ar" & _
        "cTempIntB, arcTempIntC, arcTempIntD, arcTempIntE, arcTempStrA, arcTempStrB, arcTem" & _
        "pStrC, arcTempStrD, arcTempStrE, arcModelli, arcRid1, arcRid1Imm, arcRid2, arcRid2" & _
        "Imm, arcRid3, arcRid3Imm, arcPitt, arcOperazioni, arcIstrPitt FROM ArCriticita WHE" & _
        "RE (comCodice = ?) ORDER BY comCodice, arcOrdine"
        Me.OleDbSelectCommand35.Connection = Me.cnnSalvataggio
        Me.OleDbSelectCommand35.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        '
        'OleDbUpdateCommand34
        '
        Me.OleDbUpdateCommand34.CommandText = "UPDATE ArCriticita SET arcClasseCl = ?, arcCommenti = ?, arcEvitabilitaAv = ?, ar" & _
        "cFrequenzaFr = ?, arcGravitaSe = ?, arcMisureSicurezza = ?, arcNote = ?, arcNoteN" & _
        "um = ?, arcOrdine = ?, arcPericolo = ?, arcPerNo = ?, arcProbabilitaPr = ?, arcSe" & _
        "rNo = ?, arcSicurezzaAdeguata = ?, comCodice = ?, arcRischiResidui = ?, arcRischi" & _
        "ResiduiCommento = ?, arcClasseClColoreIn = ?, arcClasseClColoreOut = ?, arcClasseC" & _
        "lColorePl = ?, arcClasseClColoreSil = ?, arcClasseClDescrizioneIn = ?, arcClasseCl" & _
        "DescrizioneOut = ?, arcClasseClDescrizionePl = ?, arcClasseClDescrizioneSil = ?, ar" & _
        "cClasseClIn = ?, arcClasseClOut = ?, arcClasseClPl = ?, arcClasseClSil = ?, arcEvi" & _
        "tabilitaAvIn = ?, arcEvitabilitaAvOut = ?, arcEvitabilitaAvPl = ?, arcEvitabilitaAv" & _
        "Sil = ?, arcFasiDiVita = ?, arcFrequenzaFrIn = ?, arcFrequenzaFrOut = ?, arcFrequen" & _
        "zaFrPl = ?, arcFrequenzaFrSil = ?, arcGravitaSeIn = ?, arcGravitaSeOut = ?, arcGrav" & _
        "itaSePl = ?, arcGravitaSeSil = ?, arcLocazionePericolo = ?, arcPersoneEsposte = ?, " & _
        "arcProbabilitaPrIn = ?, arcProbabilitaPrOut = ?, arcProbabilitaPrPl = ?, arcProbab" & _
        "ilitaPrSil = ?, arcTempIntA = ?, arcTempIntB = ?, arcTempIntC = ?, arcTempIntD = ?" & _
        ", arcTempIntE = ?, arcTempStrA = ?, arcTempStrB = ?, arcTempStrC = ?, arcTempStrD " & _
        "= ?, arcTempStrE = ?, arcModelli = ?, arcRid1 = ?, arcRid1Imm = ?, arcRid2 = ?, ar" & _
        "cRid2Imm = ?, arcRid3 = ?, arcRid3Imm = ?, arcPitt = ?, arcOperazioni = ?, arcIstr" & _
        "Pitt = ? WHERE (arcId = ?) AND (arcClasseCl = ? OR ? IS NULL AND arcClasseCl IS N" & _
        "ULL) AND (arcClasseClIn = ? OR ? IS NULL AND arcClasseClIn IS NULL) AND (arcClasse" & _
        "ClOut = ? OR ? IS NULL AND arcClasseClOut IS NULL) AND (arcClasseClPl = ? OR ? IS " & _
        "NULL AND arcClasseClPl IS NULL) AND (arcClasseClSil = ? OR ? IS NULL AND arcClasse" & _
        "ClSil IS NULL) AND (arcEvitabilitaAv = ? OR ? IS NULL AND arcEvitabilitaAv IS NULL" & _
        ") AND (arcEvitabilitaAvIn = ? OR ? IS NULL AND arcEvitabilitaAvIn IS NULL) AND (ar" & _
        "cEvitabilitaAvOut = ? OR ? IS NULL AND arcEvitabilitaAvOut IS NULL) AND (arcEvitab" & _
        "ilitaAvPl = ? OR ? IS NULL AND arcEvitabilitaAvPl IS NULL) AND (arcEvitabilitaAvSi" & _
        "l = ? OR ? IS NULL AND arcEvitabilitaAvSil IS NULL) AND (arcFrequenzaFr = ? OR ? I" & _
        "S NULL AND arcFrequenzaFr IS NULL) AND (arcFrequenzaFrIn = ? OR ? IS NULL AND arcF" & _
        "requenzaFrIn IS NULL) AND (arcFrequenzaFrOut = ? OR ? IS NULL AND arcFrequenzaFrOu" & _
        "t IS NULL) AND (arcFrequenzaFrPl = ? OR ? IS NULL AND arcFrequenzaFrPl IS NULL) AN" & _
        "D (arcFrequenzaFrSil = ? OR ? IS NULL AND arcFrequenzaFrSil IS NULL) AND (arcGrav" & _
        "itaSe = ? OR ? IS NULL AND arcGravitaSe IS NULL) AND (arcGravitaSeIn = ? OR ? IS N" & _
        "ULL AND arcGravitaSeIn IS NULL) AND (arcGravitaSeOut = ? OR ? IS NULL AND arcGravi" & _
        "taSeOut IS NULL) AND (arcGravitaSePl = ? OR ? IS NULL AND arcGravitaSePl IS NULL) " & _
        "AND (arcGravitaSeSil = ? OR ? IS NULL AND arcGravitaSeSil IS NULL) AND (arcNoteNum" & _
        " = ? OR ? IS NULL AND arcNoteNum IS NULL) AND (arcOrdine = ? OR ? IS NULL AND arcO" & _
        "rdine IS NULL) AND (arcPerNo = ? OR ? IS NULL AND arcPerNo IS NULL) AND (arcProbab" & _
        "ilitaPr = ? OR ? IS NULL AND arcProbabilitaPr IS NULL) AND (arcProbabilitaPrIn = ?" & _
        " OR ? IS NULL AND arcProbabilitaPrIn IS NULL) AND (arcProbabilitaPrOut = ? OR ? IS" & _
        " NULL AND arcProbabilitaPrOut IS NULL) AND (arcProbabilitaPrPl = ? OR ? IS NULL AN" & _
        "D arcProbabilitaPrPl IS NULL) AND (arcProbabilitaPrSil = ? OR ? IS NULL AND arcPro" & _
        "babilitaPrSil IS NULL) AND (arcSerNo = ? OR ? IS NULL AND arcSerNo IS NULL) AND (ar" & _
        "cTempIntA = ? OR ? IS NULL AND arcTempIntA IS NULL) AND (arcTempIntB = ? OR ? IS NU" & _
        "LL AND arcTempIntB IS NULL) AND (arcTempIntC = ? OR ? IS NULL AND arcTempIntC IS NU" & _
        "LL) AND (arcTempIntD = ? OR ? IS NULL AND arcTempIntD IS NULL) AND (arcTempIntE = " & _
        "? OR ? IS NULL AND arcTempIntE IS NULL) AND (comCodice = ? OR ? IS NULL AND comCod" & _
        "ice IS NULL)"
        Me.OleDbUpdateCommand34.Connection = Me.cnnSalvataggio
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseCl", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseCl"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcCommenti", System.Data.OleDb.OleDbType.VarWChar, 0, "arcCommenti"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAv", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAv"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFr", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFr"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSe", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSe"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcMisureSicurezza", System.Data.OleDb.OleDbType.VarWChar, 0, "arcMisureSicurezza"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcNote", System.Data.OleDb.OleDbType.VarWChar, 0, "arcNote"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcNoteNum", System.Data.OleDb.OleDbType.[Integer], 0, "arcNoteNum"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "arcOrdine"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPericolo", System.Data.OleDb.OleDbType.VarWChar, 0, "arcPericolo"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPerNo", System.Data.OleDb.OleDbType.[Integer], 0, "arcPerNo"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPr", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPr"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcSerNo", System.Data.OleDb.OleDbType.[Integer], 0, "arcSerNo"))
    End Sub

End Class
