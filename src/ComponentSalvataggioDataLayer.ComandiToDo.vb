#Region " Component Designer generated code "

Imports System.Data.OleDb

Partial Public Class ComponentSalvataggioDataLayer
    Inherits System.ComponentModel.Component

    ' Nota: la procedura che segue è richiesta da Progettazione componenti.
    ' Può essere modificata in Progettazione componenti.
    ' Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        '
        'OleDbUpdateCommand34
        '
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcSicurezzaAdeguata", System.Data.OleDb.OleDbType.VarWChar, 0, "arcSicurezzaAdeguata"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRischiResidui", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRischiResidui"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRischiResiduiCommento", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRischiResiduiCommento"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColoreIn", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColoreIn"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColoreOut", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColoreOut"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColorePl", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColorePl"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClColoreSil", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClColoreSil"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizioneIn", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizioneIn"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizioneOut", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizioneOut"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizionePl", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizionePl"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClDescrizioneSil", System.Data.OleDb.OleDbType.VarWChar, 0, "arcClasseClDescrizioneSil"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClIn", System.Data.OleDb.OleDbType.Integer, 0, "arcClasseClIn"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClOut", System.Data.OleDb.OleDbType.Integer, 0, "arcClasseClOut"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClPl", System.Data.OleDb.OleDbType.Integer, 0, "arcClasseClPl"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcClasseClSil", System.Data.OleDb.OleDbType.Integer, 0, "arcClasseClSil"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvIn", System.Data.OleDb.OleDbType.Integer, 0, "arcEvitabilitaAvIn"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvOut", System.Data.OleDb.OleDbType.Integer, 0, "arcEvitabilitaAvOut"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvPl", System.Data.OleDb.OleDbType.Integer, 0, "arcEvitabilitaAvPl"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcEvitabilitaAvSil", System.Data.OleDb.OleDbType.Integer, 0, "arcEvitabilitaAvSil"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFasiDiVita", System.Data.OleDb.OleDbType.VarWChar, 0, "arcFasiDiVita"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrIn", System.Data.OleDb.OleDbType.Integer, 0, "arcFrequenzaFrIn"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrOut", System.Data.OleDb.OleDbType.Integer, 0, "arcFrequenzaFrOut"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrPl", System.Data.OleDb.OleDbType.Integer, 0, "arcFrequenzaFrPl"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcFrequenzaFrSil", System.Data.OleDb.OleDbType.Integer, 0, "arcFrequenzaFrSil"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSeIn", System.Data.OleDb.OleDbType.Integer, 0, "arcGravitaSeIn"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSeOut", System.Data.OleDb.OleDbType.Integer, 0, "arcGravitaSeOut"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSePl", System.Data.OleDb.OleDbType.Integer, 0, "arcGravitaSePl"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcGravitaSeSil", System.Data.OleDb.OleDbType.Integer, 0, "arcGravitaSeSil"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcLocazionePericolo", System.Data.OleDb.OleDbType.VarWChar, 0, "arcLocazionePericolo"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPersoneEsposte", System.Data.OleDb.OleDbType.VarWChar, 0, "arcPersoneEsposte"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrIn", System.Data.OleDb.OleDbType.Integer, 0, "arcProbabilitaPrIn"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrOut", System.Data.OleDb.OleDbType.Integer, 0, "arcProbabilitaPrOut"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrPl", System.Data.OleDb.OleDbType.Integer, 0, "arcProbabilitaPrPl"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcProbabilitaPrSil", System.Data.OleDb.OleDbType.Integer, 0, "arcProbabilitaPrSil"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntA", System.Data.OleDb.OleDbType.Integer, 0, "arcTempIntA"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntB", System.Data.OleDb.OleDbType.Integer, 0, "arcTempIntB"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntC", System.Data.OleDb.OleDbType.Integer, 0, "arcTempIntC"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntD", System.Data.OleDb.OleDbType.Integer, 0, "arcTempIntD"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempIntE", System.Data.OleDb.OleDbType.Integer, 0, "arcTempIntE"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrA", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrA"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrB", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrB"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrC", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrC"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrD", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrD"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcTempStrE", System.Data.OleDb.OleDbType.VarWChar, 0, "arcTempStrE"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcModelli", System.Data.OleDb.OleDbType.VarWChar, 0, "arcModelli"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid1", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid1"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid1Imm", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid1Imm"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid2", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid2"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid2Imm", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid2Imm"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid3", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid3"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcRid3Imm", System.Data.OleDb.OleDbType.VarWChar, 0, "arcRid3Imm"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcPitt", System.Data.OleDb.OleDbType.VarWChar, 0, "arcPitt"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcOperazioni", System.Data.OleDb.OleDbType.VarWChar, 0, "arcOperazioni"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("arcIstrPitt", System.Data.OleDb.OleDbType.VarWChar, 0, "arcIstrPitt"))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcId", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseCl", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseCl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseCl1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseCl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClIn", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClIn1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClOut", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClOut1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClPl", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClPl1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClSil", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcClasseClSil1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcClasseClSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAv", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAv", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAv1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAv", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvIn", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvIn1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvOut", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvOut1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvPl", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvPl1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvSil", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcEvitabilitaAvSil1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcEvitabilitaAvSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFr", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFr", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFr1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFr", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrIn", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrIn1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrOut", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrOut1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrPl", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrPl1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrSil", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcFrequenzaFrSil1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcFrequenzaFrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSe", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSe", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSe1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSe", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeIn", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeIn1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeOut", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeOut1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSePl", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSePl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSePl1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSePl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeSil", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcGravitaSeSil1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcGravitaSeSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcNoteNum", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcNoteNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcNoteNum1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcNoteNum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcOrdine", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcOrdine1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcPerNo", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcPerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcPerNo1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcPerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPr", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPr", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPr1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPr", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrIn", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrIn1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrIn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrOut", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrOut1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrOut", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrPl", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrPl1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrPl", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrSil", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcProbabilitaPrSil1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcProbabilitaPrSil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcSerNo", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcSerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcSerNo1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcSerNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntA", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntA", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntA1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntA", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntB", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntB", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntB1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntB", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntC", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntC", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntC1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntC", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntD", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntD", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntD1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntD", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntE", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntE", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_arcTempIntE1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "arcTempIntE", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand34.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'daArCriticitaTipologia
        '
        Me.daArCriticitaTipologia.DeleteCommand = Me.OleDbDeleteCommand35
        Me.daArCriticitaTipologia.InsertCommand = Me.OleDbInsertCommand35
        Me.daArCriticitaTipologia.SelectCommand = Me.OleDbSelectCommand36
        Me.daArCriticitaTipologia.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ArCriticitaTipologia", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("actTipo", "actTipo"), New System.Data.Common.DataColumnMapping("comCodice", "comCodice")})})
        Me.daArCriticitaTipologia.UpdateCommand = Me.OleDbUpdateCommand35
        '
        'OleDbDeleteCommand35
        '
        Me.OleDbDeleteCommand35.CommandText = "DELETE FROM ArCriticitaTipologia WHERE (comCodice = ?)"
        Me.OleDbDeleteCommand35.Connection = Me.cnnSalvataggio
        Me.OleDbDeleteCommand35.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand35
        '
        Me.OleDbInsertCommand35.CommandText = "INSERT INTO ArCriticitaTipologia(actTipo, comCodice) VALUES (?, ?)"
        Me.OleDbInsertCommand35.Connection = Me.cnnSalvataggio
        Me.OleDbInsertCommand35.Parameters.Add(New System.Data.OleDb.OleDbParameter("actTipo", System.Data.OleDb.OleDbType.Integer, 0, "actTipo"))
        Me.OleDbInsertCommand35.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        '
        'OleDbSelectCommand36
        '
        Me.OleDbSelectCommand36.CommandText = "SELECT actTipo, comCodice FROM ArCriticitaTipologia ORDER BY comCodice"
        Me.OleDbSelectCommand36.Connection = Me.cnnSalvataggio
        '
        'OleDbUpdateCommand35
        '
        Me.OleDbUpdateCommand35.CommandText = "UPDATE ArCriticitaTipologia SET actTipo = ?, comCodice = ? WHERE (comCodice = ?)" & _
        ""
        Me.OleDbUpdateCommand35.Connection = Me.cnnSalvataggio
        Me.OleDbUpdateCommand35.Parameters.Add(New System.Data.OleDb.OleDbParameter("actTipo", System.Data.OleDb.OleDbType.Integer, 0, "actTipo"))
        Me.OleDbUpdateCommand35.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbUpdateCommand35.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'daArCriticitaTipologiaComCodice
        '
        Me.daArCriticitaTipologiaComCodice.DeleteCommand = Me.OleDbDeleteCommand36
        Me.daArCriticitaTipologiaComCodice.InsertCommand = Me.OleDbInsertCommand36
        Me.daArCriticitaTipologiaComCodice.SelectCommand = Me.OleDbSelectCommand37
        Me.daArCriticitaTipologiaComCodice.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ArCriticitaTipologia", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("actTipo", "actTipo"), New System.Data.Common.DataColumnMapping("comCodice", "comCodice")})})
        Me.daArCriticitaTipologiaComCodice.UpdateCommand = Me.OleDbUpdateCommand36
        '
        'OleDbDeleteCommand36
        '
        Me.OleDbDeleteCommand36.CommandText = "DELETE FROM ArCriticitaTipologia WHERE (comCodice = ?)"
        Me.OleDbDeleteCommand36.Connection = Me.cnnSalvataggio
        Me.OleDbDeleteCommand36.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand36
        '
        Me.OleDbInsertCommand36.CommandText = "INSERT INTO ArCriticitaTipologia(actTipo, comCodice) VALUES (?, ?)"
        Me.OleDbInsertCommand36.Connection = Me.cnnSalvataggio
        Me.OleDbInsertCommand36.Parameters.Add(New System.Data.OleDb.OleDbParameter("actTipo", System.Data.OleDb.OleDbType.Integer, 0, "actTipo"))
        Me.OleDbInsertCommand36.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        '
        'OleDbSelectCommand37
        '
        Me.OleDbSelectCommand37.CommandText = "SELECT actTipo, comCodice FROM ArCriticitaTipologia WHERE (comCodice = ?) ORDER " & _
        "BY comCodice"
        Me.OleDbSelectCommand37.Connection = Me.cnnSalvataggio
        Me.OleDbSelectCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        '
        'OleDbUpdateCommand36
        '
        Me.OleDbUpdateCommand36.CommandText = "UPDATE ArCriticitaTipologia SET actTipo = ?, comCodice = ? WHERE (comCodice = ?)" & _
        ""
        Me.OleDbUpdateCommand36.Connection = Me.cnnSalvataggio
        Me.OleDbUpdateCommand36.Parameters.Add(New System.Data.OleDb.OleDbParameter("actTipo", System.Data.OleDb.OleDbType.Integer, 0, "actTipo"))
        Me.OleDbUpdateCommand36.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbUpdateCommand36.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'daDocumentiAllegati
        '
        Me.daDocumentiAllegati.DeleteCommand = Me.OleDbDeleteCommand37
        Me.daDocumentiAllegati.InsertCommand = Me.OleDbInsertCommand37
        Me.daDocumentiAllegati.SelectCommand = Me.OleDbSelectCommand38
        Me.daDocumentiAllegati.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "DocumentiAllegati", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("dalDescrizione", "dalDescrizione"), New System.Data.Common.DataColumnMapping("dalFile", "dalFile"), New System.Data.Common.DataColumnMapping("dalId", "dalId"), New System.Data.Common.DataColumnMapping("dalNote", "dalNote"), New System.Data.Common.DataColumnMapping("dalOrdine", "dalOrdine"), New System.Data.Common.DataColumnMapping("dalPercorso", "dalPercorso"), New System.Data.Common.DataColumnMapping("dalSupA", "dalSupA"), New System.Data.Common.DataColumnMapping("dalSupB", "dalSupB"), New System.Data.Common.DataColumnMapping("dalSupC", "dalSupC"), New System.Data.Common.DataColumnMapping("dalSupD", "dalSupD"), New System.Data.Common.DataColumnMapping("dalSupE", "dalSupE")})})
        Me.daDocumentiAllegati.UpdateCommand = Me.OleDbUpdateCommand37
        '
        'OleDbDeleteCommand37
        '
        Me.OleDbDeleteCommand37.CommandText = "DELETE FROM DocumentiAllegati WHERE (dalId = ?)"
        Me.OleDbDeleteCommand37.Connection = Me.cnnSalvataggio
        Me.OleDbDeleteCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_dalId", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "dalId", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand37
        '
        Me.OleDbInsertCommand37.CommandText = "INSERT INTO DocumentiAllegati(dalDescrizione, dalFile, dalNote, dalOrdine, dalPer" & _
        "corso, dalSupA, dalSupB, dalSupC, dalSupD, dalSupE) VALUES (?, ?, ?, ?, ?, ?, ?," & _
        " ?, ?, ?)"
        Me.OleDbInsertCommand37.Connection = Me.cnnSalvataggio
        Me.OleDbInsertCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "dalDescrizione"))
        Me.OleDbInsertCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalFile", System.Data.OleDb.OleDbType.VarWChar, 0, "dalFile"))
        Me.OleDbInsertCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalNote", System.Data.OleDb.OleDbType.VarWChar, 0, "dalNote"))
        Me.OleDbInsertCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalOrdine", System.Data.OleDb.OleDbType.Integer, 0, "dalOrdine"))
        Me.OleDbInsertCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalPercorso", System.Data.OleDb.OleDbType.VarWChar, 0, "dalPercorso"))
        Me.OleDbInsertCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalSupA", System.Data.OleDb.OleDbType.VarWChar, 0, "dalSupA"))
        Me.OleDbInsertCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalSupB", System.Data.OleDb.OleDbType.VarWChar, 0, "dalSupB"))
        Me.OleDbInsertCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalSupC", System.Data.OleDb.OleDbType.VarWChar, 0, "dalSupC"))
        Me.OleDbInsertCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalSupD", System.Data.OleDb.OleDbType.VarWChar, 0, "dalSupD"))
        Me.OleDbInsertCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalSupE", System.Data.OleDb.OleDbType.VarWChar, 0, "dalSupE"))
        '
        'OleDbSelectCommand38
        '
        Me.OleDbSelectCommand38.CommandText = "SELECT dalDescrizione, dalFile, dalId, dalNote, dalOrdine, dalPercorso, dalSupA, " & _
        "dalSupB, dalSupC, dalSupD, dalSupE FROM DocumentiAllegati ORDER BY dalOrdine"
        Me.OleDbSelectCommand38.Connection = Me.cnnSalvataggio
        '
        'OleDbUpdateCommand37
        '
        Me.OleDbUpdateCommand37.CommandText = "UPDATE DocumentiAllegati SET dalDescrizione = ?, dalFile = ?, dalNote = ?, dalOrd" & _
        "ine = ?, dalPercorso = ?, dalSupA = ?, dalSupB = ?, dalSupC = ?, dalSupD = ?, da" & _
        "lSupE = ? WHERE (dalId = ?)"
        Me.OleDbUpdateCommand37.Connection = Me.cnnSalvataggio
        Me.OleDbUpdateCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "dalDescrizione"))
        Me.OleDbUpdateCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalFile", System.Data.OleDb.OleDbType.VarWChar, 0, "dalFile"))
        Me.OleDbUpdateCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalNote", System.Data.OleDb.OleDbType.VarWChar, 0, "dalNote"))
        Me.OleDbUpdateCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalOrdine", System.Data.OleDb.OleDbType.Integer, 0, "dalOrdine"))
        Me.OleDbUpdateCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalPercorso", System.Data.OleDb.OleDbType.VarWChar, 0, "dalPercorso"))
        Me.OleDbUpdateCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalSupA", System.Data.OleDb.OleDbType.VarWChar, 0, "dalSupA"))
        Me.OleDbUpdateCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalSupB", System.Data.OleDb.OleDbType.VarWChar, 0, "dalSupB"))
        Me.OleDbUpdateCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalSupC", System.Data.OleDb.OleDbType.VarWChar, 0, "dalSupC"))
        Me.OleDbUpdateCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalSupD", System.Data.OleDb.OleDbType.VarWChar, 0, "dalSupD"))
        Me.OleDbUpdateCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("dalSupE", System.Data.OleDb.OleDbType.VarWChar, 0, "dalSupE"))
        Me.OleDbUpdateCommand37.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_dalId", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "dalId", System.Data.DataRowVersion.Original, Nothing))
        '
        'daToDo
        '
        Me.daToDo.DeleteCommand = Me.OleDbDeleteCommand38
        Me.daToDo.InsertCommand = Me.OleDbInsertCommand38
        Me.daToDo.SelectCommand = Me.OleDbSelectCommand39
        Me.daToDo.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ToDo", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("tdlAssegnatoA", "tdlAssegnatoA"), New System.Data.Common.DataColumnMapping("tdlDataCompletamento", "tdlDataCompletamento"), New System.Data.Common.DataColumnMapping("tdlDataInserimento", "tdlDataInserimento"), New System.Data.Common.DataColumnMapping("tdlDescrizione", "tdlDescrizione"), New System.Data.Common.DataColumnMapping("tdlId", "tdlId"), New System.Data.Common.DataColumnMapping("tdlInseritoDa", "tdlInseritoDa"), New System.Data.Common.DataColumnMapping("tdlNote", "tdlNote"), New System.Data.Common.DataColumnMapping("tdlOrdine", "tdlOrdine"), New System.Data.Common.DataColumnMapping("tdlStato", "tdlStato"), New System.Data.Common.DataColumnMapping("tdlSupA", "tdlSupA"), New System.Data.Common.DataColumnMapping("tdlSupB", "tdlSupB"), New System.Data.Common.DataColumnMapping("tdlSupC", "tdlSupC"), New System.Data.Common.DataColumnMapping("tdlSupD", "tdlSupD"), New System.Data.Common.DataColumnMapping("tdlSupE", "tdlSupE"), New System.Data.Common.DataColumnMapping("tdlTipologia", "tdlTipologia")})})
        Me.daToDo.UpdateCommand = Me.OleDbUpdateCommand38
        '
        'OleDbDeleteCommand38
        '
        Me.OleDbDeleteCommand38.CommandText = "DELETE FROM ToDo WHERE (tdlId = ?)"
        Me.OleDbDeleteCommand38.Connection = Me.cnnSalvataggio
        Me.OleDbDeleteCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_tdlId", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tdlId", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand38
        '
        Me.OleDbInsertCommand38.CommandText = "INSERT INTO ToDo(tdlAssegnatoA, tdlDataCompletamento, tdlDataInserimento, tdlDesc" & _
        "rizione, tdlInseritoDa, tdlNote, tdlOrdine, tdlStato, tdlSupA, tdlSupB, tdlSupC," & _
        " tdlSupD, tdlSupE, tdlTipologia) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
        ")"
        Me.OleDbInsertCommand38.Connection = Me.cnnSalvataggio
        Me.OleDbInsertCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlAssegnatoA", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlAssegnatoA"))
        Me.OleDbInsertCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlDataCompletamento", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlDataCompletamento"))
        Me.OleDbInsertCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlDataInserimento", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlDataInserimento"))
        Me.OleDbInsertCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlDescrizione"))
        Me.OleDbInsertCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlInseritoDa", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlInseritoDa"))
        Me.OleDbInsertCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlNote", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlNote"))
        Me.OleDbInsertCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlOrdine", System.Data.OleDb.OleDbType.Integer, 0, "tdlOrdine"))
        Me.OleDbInsertCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlStato", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlStato"))
        Me.OleDbInsertCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlSupA", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlSupA"))
        Me.OleDbInsertCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlSupB", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlSupB"))
        Me.OleDbInsertCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlSupC", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlSupC"))
        Me.OleDbInsertCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlSupD", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlSupD"))
        Me.OleDbInsertCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlSupE", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlSupE"))
        Me.OleDbInsertCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlTipologia", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlTipologia"))
        '
        'OleDbSelectCommand39
        '
        Me.OleDbSelectCommand39.CommandText = "SELECT tdlAssegnatoA, tdlDataCompletamento, tdlDataInserimento, tdlDescrizione, t" & _
        "dlId, tdlInseritoDa, tdlNote, tdlOrdine, tdlStato, tdlSupA, tdlSupB, tdlSupC, td" & _
        "lSupD, tdlSupE, tdlTipologia FROM ToDo ORDER BY tdlOrdine"
        Me.OleDbSelectCommand39.Connection = Me.cnnSalvataggio
        '
        'OleDbUpdateCommand38
        '
        Me.OleDbUpdateCommand38.CommandText = "UPDATE ToDo SET tdlAssegnatoA = ?, tdlDataCompletamento = ?, tdlDataInserimento =" & _
        " ?, tdlDescrizione = ?, tdlInseritoDa = ?, tdlNote = ?, tdlOrdine = ?, tdlStato " & _
        "= ?, tdlSupA = ?, tdlSupB = ?, tdlSupC = ?, tdlSupD = ?, tdlSupE = ?, tdlTipologi" & _
        "a = ? WHERE (tdlId = ?)"
        Me.OleDbUpdateCommand38.Connection = Me.cnnSalvataggio
        Me.OleDbUpdateCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlAssegnatoA", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlAssegnatoA"))
        Me.OleDbUpdateCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlDataCompletamento", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlDataCompletamento"))
        Me.OleDbUpdateCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlDataInserimento", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlDataInserimento"))
        Me.OleDbUpdateCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlDescrizione"))
        Me.OleDbUpdateCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlInseritoDa", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlInseritoDa"))
        Me.OleDbUpdateCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlNote", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlNote"))
        Me.OleDbUpdateCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlOrdine", System.Data.OleDb.OleDbType.Integer, 0, "tdlOrdine"))
        Me.OleDbUpdateCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlStato", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlStato"))
        Me.OleDbUpdateCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlSupA", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlSupA"))
        Me.OleDbUpdateCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlSupB", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlSupB"))
        Me.OleDbUpdateCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlSupC", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlSupC"))
        Me.OleDbUpdateCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlSupD", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlSupD"))
        Me.OleDbUpdateCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlSupE", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlSupE"))
        Me.OleDbUpdateCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("tdlTipologia", System.Data.OleDb.OleDbType.VarWChar, 0, "tdlTipologia"))
        Me.OleDbUpdateCommand38.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_tdlId", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tdlId", System.Data.DataRowVersion.Original, Nothing))
        '
        'daGestioneZone
        '
        Me.daGestioneZone.DeleteCommand = Me.OleDbDeleteCommand39
        Me.daGestioneZone.InsertCommand = Me.OleDbInsertCommand39
        Me.daGestioneZone.SelectCommand = Me.OleDbSelectCommand40
        Me.daGestioneZone.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GestioneZone", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("gzCodice", "gzCodice"), New System.Data.Common.DataColumnMapping("gzDescrizione", "gzDescrizione"), New System.Data.Common.DataColumnMapping("gzId", "gzId"), New System.Data.Common.DataColumnMapping("gzNoteUtente", "gzNoteUtente"), New System.Data.Common.DataColumnMapping("gzOrdine", "gzOrdine")})})
        Me.daGestioneZone.UpdateCommand = Me.OleDbUpdateCommand39
        '
        'OleDbDeleteCommand39
        '
        Me.OleDbDeleteCommand39.CommandText = "DELETE FROM GestioneZone WHERE (gzId = ?) AND (gzCodice = ? OR ? IS NULL AND gzC" & _
        "odice IS NULL) AND (gzOrdine = ? OR ? IS NULL AND gzOrdine IS NULL)"
        Me.OleDbDeleteCommand39.Connection = Me.cnnSalvataggio
        Me.OleDbDeleteCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_gzId", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gzId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_gzCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gzCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_gzCodice1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gzCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_gzOrdine", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gzOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_gzOrdine1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gzOrdine", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand39
        '
        Me.OleDbInsertCommand39.CommandText = "INSERT INTO GestioneZone(gzCodice, gzDescrizione, gzNoteUtente, gzOrdine) VALUES " & _
        "(?, ?, ?, ?)"
        Me.OleDbInsertCommand39.Connection = Me.cnnSalvataggio
        Me.OleDbInsertCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("gzCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "gzCodice"))
        Me.OleDbInsertCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("gzDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "gzDescrizione"))
        Me.OleDbInsertCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("gzNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 0, "gzNoteUtente"))
        Me.OleDbInsertCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("gzOrdine", System.Data.OleDb.OleDbType.Integer, 0, "gzOrdine"))
        '
        'OleDbSelectCommand40
        '
        Me.OleDbSelectCommand40.CommandText = "SELECT gzCodice, gzDescrizione, gzId, gzNoteUtente, gzOrdine FROM GestioneZone O" & _
        "RDER BY gzOrdine"
        Me.OleDbSelectCommand40.Connection = Me.cnnSalvataggio
        '
        'OleDbUpdateCommand39
        '
        Me.OleDbUpdateCommand39.CommandText = "UPDATE GestioneZone SET gzCodice = ?, gzDescrizione = ?, gzNoteUtente = ?, gzOrdi" & _
        "ne = ? WHERE (gzId = ?) AND (gzCodice = ? OR ? IS NULL AND gzCodice IS NULL) AND" & _
        " (gzOrdine = ? OR ? IS NULL AND gzOrdine IS NULL)"
        Me.OleDbUpdateCommand39.Connection = Me.cnnSalvataggio
        Me.OleDbUpdateCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("gzCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "gzCodice"))
        Me.OleDbUpdateCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("gzDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "gzDescrizione"))
        Me.OleDbUpdateCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("gzNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 0, "gzNoteUtente"))
        Me.OleDbUpdateCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("gzOrdine", System.Data.OleDb.OleDbType.Integer, 0, "gzOrdine"))
        Me.OleDbUpdateCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_gzId", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gzId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_gzCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gzCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_gzCodice1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gzCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_gzOrdine", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gzOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand39.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_gzOrdine1", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gzOrdine", System.Data.DataRowVersion.Original, Nothing))
        '
        'daModelli
        '
        Me.daModelli.DeleteCommand = Me.OleDbDeleteCommand40
        Me.daModelli.InsertCommand = Me.OleDbInsertCommand40
    End Sub

End Class
#End Region
