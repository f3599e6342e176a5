Partial Public Class ComponentSalvataggioDataLayer
	Inherits System.ComponentModel.Component

	'NOTE: The following procedure is required by the Component Designer
	'It can be modified using the Component Designer.  Do not modify it
	'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrPl", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrPl1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrSil", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrSil1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSe", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSe", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSe1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSe", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeIn", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeIn1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeOut", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeOut1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSePl", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSePl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSePl1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSePl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeSil", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeSil1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcNoteNum", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcNoteNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcNoteNum1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcNoteNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcOrdine", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcOrdine1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcPerNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcPerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcPerNo1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcPerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPr", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPr", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPr1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPr", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrIn", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrIn1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrOut", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrOut1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrPl", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrPl1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrSil", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrSil1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcSerNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcSerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcSerNo1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcSerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntA", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntA", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntA1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntA", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntB", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntB", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntB1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntB", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntC", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntC", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntC1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntC", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntD", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntD", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntD1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntD", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntE", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntE", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntE1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntE", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand33
        '
        Me.OleDbInsertCommand33.CommandText = "INSERT INTO ArCriticita(arcClasseCl, arcCommenti, arcEvitabilitaAv, arcFrequenzaF" & _
        "r, arcGravitaSe, arcMisureSicurezza, arcNote, arcNoteNum, arcOrdine, arcPericolo," & _
        " arcPerNo, arcProbabilitaPr, arcSerNo, arcSicurezzaAdeguata, comCodice, arcRischi" & _
        "Residui, arcRischiResiduiCommento, arcClasseClColoreIn, arcClasseClColoreOut, ar" & _
        "cClasseClColorePl, arcClasseClColoreSil, arcClasseClDescrizioneIn, arcClasseClDe" & _
        "scrizioneOut, arcClasseClDescrizionePl, arcClasseClDescrizioneSil, arcClasseClIn" & _
        ", arcClasseClOut, arcClasseClPl, arcClasseClSil, arcEvitabilitaAvIn, arcEvitabili" & _
        "taAvOut, arcEvitabilitaAvPl, arcEvitabilitaAvSil, arcFasiDiVita, arcFrequenzaFrI" & _
        "n, arcFrequenzaFrOut, arcFrequenzaFrPl, arcFrequenzaFrSil, arcGravitaSeIn, arcGr" & _
        "avitaSeOut, arcGravitaSePl, arcGravitaSeSil, arcLocazionePericolo, arcPersoneEsp" & _
        "oste, arcProbabilitaPrIn, arcProbabilitaPrOut, arcProbabilitaPrPl, arcProbabilit" & _
        "aPrSil, arcTempIntA, arcTempIntB, arcTempIntC, arcTempIntD, arcTempIntE, arcTemp" & _
        "StrA, arcTempStrB, arcTempStrC, arcTempStrD, arcTempStrE, arcModelli, arcRid1, a" & _
        "rcRid1Imm, arcRid2, arcRid2Imm, arcRid3, arcRid3Imm, arcPitt, arcOperazioni, arc" & _
        "IstrPitt) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
        ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand33.Connection = Me.cnnSalvataggio
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseCl", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseCl"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcCommenti", System.Data.OleDb.OleDbType.VarWChar, 0, "arcCommenti"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAv", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAv"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFr", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFr"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSe", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSe"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcMisureSicurezza", System.Data.OleDb.OleDbType.VarWChar, 0, "arcMisureSicurezza"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcNote", System.Data.OleDb.OleDbType.VarWChar, 0, "arcNote"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcNoteNum", System.Data.OleDb.OleDbType.[Integer], 0, "arcNoteNum"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "arcOrdine"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPericolo", System.Data.OleDb.OleDbType.VarWChar, 0, "arcPericolo"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPerNo", System.Data.OleDb.OleDbType.[Integer], 0, "arcPerNo"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPr", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPr"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcSerNo", System.Data.OleDb.OleDbType.[Integer], 0, "arcSerNo"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcSicurezzaAdeguata", System.Data.OleDb.OleDbType.VarWChar, 0, "arcSicurezzaAdeguata"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRischiResidui", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRischiResidui"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRischiResiduiCommento", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRischiResiduiCommento"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColoreIn", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColoreIn"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColoreOut", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColoreOut"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColorePl", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColorePl"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColoreSil", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColoreSil"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizioneIn", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizioneIn"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizioneOut", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizioneOut"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizionePl", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizionePl"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizioneSil", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizioneSil"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClIn", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseClIn"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClOut", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseClOut"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClPl", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseClPl"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClSil", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseClSil"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvIn", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAvIn"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvOut", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAvOut"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvPl", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAvPl"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvSil", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAvSil"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFasiDiVita", System.Data.OleDb.OleDbType.VarWChar, 0, "arcFasiDiVita"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrIn", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFrIn"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrOut", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFrOut"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrPl", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFrPl"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrSil", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFrSil"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSeIn", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSeIn"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSeOut", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSeOut"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSePl", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSePl"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSeSil", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSeSil"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcLocazionePericolo", System.Data.OleDb.OleDbType.VarWChar, 0, "arcLocazionePericolo"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPersoneEsposte", System.Data.OleDb.OleDbType.VarWChar, 0, "arcPersoneEsposte"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrIn", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPrIn"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrOut", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPrOut"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrPl", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPrPl"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrSil", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPrSil"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntA", System.Data.OleDb.OleDbType.[Integer], 0, "arcTempIntA"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntB", System.Data.OleDb.OleDbType.[Integer], 0, "arcTempIntB"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntC", System.Data.OleDb.OleDbType.[Integer], 0, "arcTempIntC"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntD", System.Data.OleDb.OleDbType.[Integer], 0, "arcTempIntD"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntE", System.Data.OleDb.OleDbType.[Integer], 0, "arcTempIntE"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrA", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrA"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrB", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrB"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrC", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrC"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrD", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrD"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrE", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrE"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcModelli", System.Data.OleDb.OleDbType.VarWChar, 0, "arcModelli"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid1", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid1"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid1Imm", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid1Imm"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid2", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid2"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid2Imm", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid2Imm"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid3", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid3"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid3Imm", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid3Imm"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPitt", System.Data.OleDb.OleDbType.VarWChar, 0, "arcPitt"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcOperazioni", System.Data.OleDb.OleDbType.VarWChar, 0, "arcOperazioni"))
        Me.OleDbInsertCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcIstrPitt", System.Data.OleDb.OleDbType.VarWChar, 0, "arcIstrPitt"))
        '
        'OleDbSelectCommand34
        '
        Me.OleDbSelectCommand34.CommandText = "SELECT arcClasseCl, arcCommenti, arcEvitabilitaAv, arcFrequenzaFr, arcGravitaSe, " & _
        "arcId, arcMisureSicurezza, arcNote, arcNoteNum, arcOrdine, arcPericolo, arcPerNo, " & _
        "arcProbabilitaPr, arcSerNo, arcSicurezzaAdeguata, comCodice, arcRischiResidui, a" & _
        "rcRischiResiduiCommento, arcClasseClColoreIn, arcClasseClColoreOut, arcClasseClC" & _
        "olorePl, arcClasseClColoreSil, arcClasseClDescrizioneIn, arcClasseClDescrizioneO" & _
        "ut, arcClasseClDescrizionePl, arcClasseClDescrizioneSil, arcClasseClIn, arcClass" & _
        "eClOut, arcClasseClPl, arcClasseClSil, arcEvitabilitaAvIn, arcEvitabilitaAvOut, " & _
        "arcEvitabilitaAvPl, arcEvitabilitaAvSil, arcFasiDiVita, arcFrequenzaFrIn, arcFre" & _
        "quenzaFrOut, arcFrequenzaFrPl, arcFrequenzaFrSil, arcGravitaSeIn, arcGravitaSeOu" & _
        "t, arcGravitaSePl, arcGravitaSeSil, arcLocazionePericolo, arcPersoneEsposte, arc" & _
        "ProbabilitaPrIn, arcProbabilitaPrOut, arcProbabilitaPrPl, arcProbabilitaPrSil, a" & _
        "rcTempIntA, arcTempIntB, arcTempIntC, arcTempIntD, arcTempIntE, arcTempStrA, arc" & _
        "TempStrB, arcTempStrC, arcTempStrD, arcTempStrE, arcModelli, arcRid1, arcRid1Imm" & _
        ", arcRid2, arcRid2Imm, arcRid3, arcRid3Imm, arcPitt, arcOperazioni, arcIstrPitt F" & _
        "ROM ArCriticita ORDER BY comCodice, arcOrdine"
        Me.OleDbSelectCommand34.Connection = Me.cnnSalvataggio
        '
        'OleDbUpdateCommand33
        '
        Me.OleDbUpdateCommand33.CommandText = "UPDATE ArCriticita SET arcClasseCl = ?, arcCommenti = ?, arcEvitabilitaAv = ?, ar" & _
        "cFrequenzaFr = ?, arcGravitaSe = ?, arcMisureSicurezza = ?, arcNote = ?, arcNote" & _
        "Num = ?, arcOrdine = ?, arcPericolo = ?, arcPerNo = ?, arcProbabilitaPr = ?, arc" & _
        "SerNo = ?, arcSicurezzaAdeguata = ?, comCodice = ?, arcRischiResidui = ?, arcRis" & _
        "chiResiduiCommento = ?, arcClasseClColoreIn = ?, arcClasseClColoreOut = ?, arcCl" & _
        "asseClColorePl = ?, arcClasseClColoreSil = ?, arcClasseClDescrizioneIn = ?, arcC" & _
        "lasseClDescrizioneOut = ?, arcClasseClDescrizionePl = ?, arcClasseClDescrizioneS" & _
        "il = ?, arcClasseClIn = ?, arcClasseClOut = ?, arcClasseClPl = ?, arcClasseClSil " & _
        "= ?, arcEvitabilitaAvIn = ?, arcEvitabilitaAvOut = ?, arcEvitabilitaAvPl = ?, ar" & _
        "cEvitabilitaAvSil = ?, arcFasiDiVita = ?, arcFrequenzaFrIn = ?, arcFrequenzaFrOu" & _
        "t = ?, arcFrequenzaFrPl = ?, arcFrequenzaFrSil = ?, arcGravitaSeIn = ?, arcGravi" & _
        "taSeOut = ?, arcGravitaSePl = ?, arcGravitaSeSil = ?, arcLocazionePericolo = ?, a" & _
        "rcPersoneEsposte = ?, arcProbabilitaPrIn = ?, arcProbabilitaPrOut = ?, arcProbab" & _
        "ilitaPrPl = ?, arcProbabilitaPrSil = ?, arcTempIntA = ?, arcTempIntB = ?, arcTemp" & _
        "IntC = ?, arcTempIntD = ?, arcTempIntE = ?, arcTempStrA = ?, arcTempStrB = ?, arc" & _
        "TempStrC = ?, arcTempStrD = ?, arcTempStrE = ?, arcModelli = ?, arcRid1 = ?, arcR" & _
        "id1Imm = ?, arcRid2 = ?, arcRid2Imm = ?, arcRid3 = ?, arcRid3Imm = ?, arcPitt = ?" & _
        ", arcOperazioni = ?, arcIstrPitt = ? WHERE (arcId = ?) AND (arcClasseCl = ? OR ?" & _
        " IS NULL AND arcClasseCl IS NULL) AND (arcClasseClIn = ? OR ? IS NULL AND arcCla" & _
        "sseClIn IS NULL) AND (arcClasseClOut = ? OR ? IS NULL AND arcClasseClOut IS NULL" & _
        ") AND (arcClasseClPl = ? OR ? IS NULL AND arcClasseClPl IS NULL) AND (arcClasseC" & _
        "lSil = ? OR ? IS NULL AND arcClasseClSil IS NULL) AND (arcEvitabilitaAv = ? OR ?" & _
        " IS NULL AND arcEvitabilitaAv IS NULL) AND (arcEvitabilitaAvIn = ? OR ? IS NULL A" & _
        "ND arcEvitabilitaAvIn IS NULL) AND (arcEvitabilitaAvOut = ? OR ? IS NULL AND arcE" & _
        "vitabilitaAvOut IS NULL) AND (arcEvitabilitaAvPl = ? OR ? IS NULL AND arcEvitabil" & _
        "itaAvPl IS NULL) AND (arcEvitabilitaAvSil = ? OR ? IS NULL AND arcEvitabilitaAvSi" & _
        "l IS NULL) AND (arcFrequenzaFr = ? OR ? IS NULL AND arcFrequenzaFr IS NULL) AND (" & _
        "arcFrequenzaFrIn = ? OR ? IS NULL AND arcFrequenzaFrIn IS NULL) AND (arcFrequenz" & _
        "aFrOut = ? OR ? IS NULL AND arcFrequenzaFrOut IS NULL) AND (arcFrequenzaFrPl = ?" & _
        " OR ? IS NULL AND arcFrequenzaFrPl IS NULL) AND (arcFrequenzaFrSil = ? OR ? IS N" & _
        "ULL AND arcFrequenzaFrSil IS NULL) AND (arcGravitaSe = ? OR ? IS NULL AND arcGra" & _
        "vitaSe IS NULL) AND (arcGravitaSeIn = ? OR ? IS NULL AND arcGravitaSeIn IS NULL)" & _
        " AND (arcGravitaSeOut = ? OR ? IS NULL AND arcGravitaSeOut IS NULL) AND (arcGrav" & _
        "itaSePl = ? OR ? IS NULL AND arcGravitaSePl IS NULL) AND (arcGravitaSeSil = ? OR" & _
        " ? IS NULL AND arcGravitaSeSil IS NULL) AND (arcNoteNum = ? OR ? IS NULL AND arcN" & _
        "oteNum IS NULL) AND (arcOrdine = ? OR ? IS NULL AND arcOrdine IS NULL) AND (arcPe" & _
        "rNo = ? OR ? IS NULL AND arcPerNo IS NULL) AND (arcProbabilitaPr = ? OR ? IS NULL" & _
        " AND arcProbabilitaPr IS NULL) AND (arcProbabilitaPrIn = ? OR ? IS NULL AND arcP" & _
        "robabilitaPrIn IS NULL) AND (arcProbabilitaPrOut = ? OR ? IS NULL AND arcProbabi" & _
        "litaPrOut IS NULL) AND (arcProbabilitaPrPl = ? OR ? IS NULL AND arcProbabilitaPr" & _
        "Pl IS NULL) AND (arcProbabilitaPrSil = ? OR ? IS NULL AND arcProbabilitaPrSil IS" & _
        " NULL) AND (arcSerNo = ? OR ? IS NULL AND arcSerNo IS NULL) AND (arcTempIntA = ? " & _
        "OR ? IS NULL AND arcTempIntA IS NULL) AND (arcTempIntB = ? OR ? IS NULL AND arcT" & _
        "empIntB IS NULL) AND (arcTempIntC = ? OR ? IS NULL AND arcTempIntC IS NULL) AND " & _
        "(arcTempIntD = ? OR ? IS NULL AND arcTempIntD IS NULL) AND (arcTempIntE = ? OR ?" & _
        " IS NULL AND arcTempIntE IS NULL) AND (comCodice = ? OR ? IS NULL AND comCodice " & _
        "IS NULL)"
        Me.OleDbUpdateCommand33.Connection = Me.cnnSalvataggio
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseCl", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseCl"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcCommenti", System.Data.OleDb.OleDbType.VarWChar, 0, "arcCommenti"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAv", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAv"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFr", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFr"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSe", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSe"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcMisureSicurezza", System.Data.OleDb.OleDbType.VarWChar, 0, "arcMisureSicurezza"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcNote", System.Data.OleDb.OleDbType.VarWChar, 0, "arcNote"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcNoteNum", System.Data.OleDb.OleDbType.[Integer], 0, "arcNoteNum"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "arcOrdine"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPericolo", System.Data.OleDb.OleDbType.VarWChar, 0, "arcPericolo"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPerNo", System.Data.OleDb.OleDbType.[Integer], 0, "arcPerNo"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPr", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPr"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcSerNo", System.Data.OleDb.OleDbType.[Integer], 0, "arcSerNo"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcSicurezzaAdeguata", System.Data.OleDb.OleDbType.VarWChar, 0, "arcSicurezzaAdeguata"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRischiResidui", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRischiResidui"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRischiResiduiCommento", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRischiResiduiCommento"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColoreIn", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColoreIn"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColoreOut", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColoreOut"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColorePl", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColorePl"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColoreSil", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColoreSil"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizioneIn", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizioneIn"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizioneOut", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizioneOut"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizionePl", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizionePl"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizioneSil", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizioneSil"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClIn", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseClIn"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClOut", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseClOut"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClPl", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseClPl"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClSil", System.Data.OleDb.OleDbType.[Integer], 0, "arcClasseClSil"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvIn", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAvIn"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvOut", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAvOut"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvPl", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAvPl"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvSil", System.Data.OleDb.OleDbType.[Integer], 0, "arcEvitabilitaAvSil"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFasiDiVita", System.Data.OleDb.OleDbType.VarWChar, 0, "arcFasiDiVita"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrIn", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFrIn"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrOut", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFrOut"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrPl", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFrPl"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrSil", System.Data.OleDb.OleDbType.[Integer], 0, "arcFrequenzaFrSil"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSeIn", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSeIn"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSeOut", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSeOut"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSePl", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSePl"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSeSil", System.Data.OleDb.OleDbType.[Integer], 0, "arcGravitaSeSil"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcLocazionePericolo", System.Data.OleDb.OleDbType.VarWChar, 0, "arcLocazionePericolo"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPersoneEsposte", System.Data.OleDb.OleDbType.VarWChar, 0, "arcPersoneEsposte"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrIn", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPrIn"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrOut", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPrOut"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrPl", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPrPl"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrSil", System.Data.OleDb.OleDbType.[Integer], 0, "arcProbabilitaPrSil"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntA", System.Data.OleDb.OleDbType.[Integer], 0, "arcTempIntA"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntB", System.Data.OleDb.OleDbType.[Integer], 0, "arcTempIntB"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntC", System.Data.OleDb.OleDbType.[Integer], 0, "arcTempIntC"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntD", System.Data.OleDb.OleDbType.[Integer], 0, "arcTempIntD"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntE", System.Data.OleDb.OleDbType.[Integer], 0, "arcTempIntE"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrA", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrA"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrB", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrB"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrC", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrC"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrD", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrD"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrE", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrE"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcModelli", System.Data.OleDb.OleDbType.VarWChar, 0, "arcModelli"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid1", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid1"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid1Imm", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid1Imm"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid2", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid2"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid2Imm", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid2Imm"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid3", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid3"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid3Imm", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid3Imm"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPitt", System.Data.OleDb.OleDbType.VarWChar, 0, "arcPitt"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcOperazioni", System.Data.OleDb.OleDbType.VarWChar, 0, "arcOperazioni"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcIstrPitt", System.Data.OleDb.OleDbType.VarWChar, 0, "arcIstrPitt"))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseCl", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseCl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseCl1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseCl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClIn", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClIn1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClOut", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClOut1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClPl", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClPl1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClSil", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClSil1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAv", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAv", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAv1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAv", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvIn", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvIn1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvOut", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvOut1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvPl", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvPl1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvSil", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvSil1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFr", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFr", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFr1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFr", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrIn", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrIn1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrOut", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrOut1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrPl", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrPl1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrSil", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrSil1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSe", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSe", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSe1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSe", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeIn", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeIn1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeOut", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeOut1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSePl", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSePl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSePl1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSePl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeSil", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeSil1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcNoteNum", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcNoteNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcNoteNum1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcNoteNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcOrdine", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcOrdine1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcPerNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcPerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcPerNo1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcPerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPr", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPr", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPr1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPr", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrIn", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand33.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrIn1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrIn", System.Data.DataRowVersion.Original, Nothing))

    End Sub

End Class
