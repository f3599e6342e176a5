Imports System.Data.OleDb

Partial Public Class ComponentSalvataggioDataLayer
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        '
        'daModelli
        '
        Me.daModelli.SelectCommand = Me.OleDbSelectCommand41
        Me.daModelli.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Modelli", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("moCodice", "moCodice"), New System.Data.Common.DataColumnMapping("moDescrizione", "moDescrizione"), New System.Data.Common.DataColumnMapping("moId", "moId"), New System.Data.Common.DataColumnMapping("moNoteUtente", "moNoteUtente"), New System.Data.Common.DataColumnMapping("moOrdine", "moOrdine")})})
        Me.daModelli.UpdateCommand = Me.OleDbUpdateCommand40
        '
        'OleDbDeleteCommand40
        '
        Me.OleDbDeleteCommand40.CommandText = "DELETE FROM Modelli WHERE (moId = ?) AND (moCodice = ? OR ? IS NULL AND moCodice " & _
        "IS NULL) AND (moOrdine = ? OR ? IS NULL AND moOrdine IS NULL)"
        Me.OleDbDeleteCommand40.Connection = Me.cnnSalvataggio
        Me.OleDbDeleteCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_moId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "moId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_moCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "moCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_moCodice1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "moCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_moOrdine", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "moOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_moOrdine1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "moOrdine", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand40
        '
        Me.OleDbInsertCommand40.CommandText = "INSERT INTO Modelli(moCodice, moDescrizione, moNoteUtente, moOrdine) VALUES (?, ?, " & _
        "?, ?)"
        Me.OleDbInsertCommand40.Connection = Me.cnnSalvataggio
        Me.OleDbInsertCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("moCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "moCodice"))
        Me.OleDbInsertCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("moDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "moDescrizione"))
        Me.OleDbInsertCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("moNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 0, "moNoteUtente"))
        Me.OleDbInsertCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("moOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "moOrdine"))
        '
        'OleDbSelectCommand41
        '
        Me.OleDbSelectCommand41.CommandText = "SELECT moCodice, moDescrizione, moId, moNoteUtente, moOrdine FROM Modelli ORDER BY" & _
        " moOrdine"
        Me.OleDbSelectCommand41.Connection = Me.cnnSalvataggio
        '
        'OleDbUpdateCommand40
        '
        Me.OleDbUpdateCommand40.CommandText = "UPDATE Modelli SET moCodice = ?, moDescrizione = ?, moNoteUtente = ?, moOrdine = ?" & _
        " WHERE (moId = ?) AND (moCodice = ? OR ? IS NULL AND moCodice IS NULL) AND (moOrd" & _
        "ine = ? OR ? IS NULL AND moOrdine IS NULL)"
        Me.OleDbUpdateCommand40.Connection = Me.cnnSalvataggio
        Me.OleDbUpdateCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("moCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "moCodice"))
        Me.OleDbUpdateCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("moDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "moDescrizione"))
        Me.OleDbUpdateCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("moNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 0, "moNoteUtente"))
        Me.OleDbUpdateCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("moOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "moOrdine"))
        Me.OleDbUpdateCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_moId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "moId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_moCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "moCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_moCodice1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "moCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_moOrdine", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "moOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand40.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_moOrdine1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "moOrdine", System.Data.DataRowVersion.Original, Nothing))
        '
        'daOperazioni
        '
        Me.daOperazioni.DeleteCommand = Me.OleDbDeleteCommand41
        Me.daOperazioni.InsertCommand = Me.OleDbInsertCommand41
        Me.daOperazioni.SelectCommand = Me.OleDbSelectCommand42
        Me.daOperazioni.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Operazioni", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("opDescrizione", "opDescrizione"), New System.Data.Common.DataColumnMapping("opId", "opId"), New System.Data.Common.DataColumnMapping("opNoteUtente", "opNoteUtente"), New System.Data.Common.DataColumnMapping("opOrdine", "opOrdine")})})
        Me.daOperazioni.UpdateCommand = Me.OleDbUpdateCommand41
        '
        'OleDbDeleteCommand41
        '
        Me.OleDbDeleteCommand41.CommandText = "DELETE FROM Operazioni WHERE (opId = ?) AND (opOrdine = ? OR ? IS NULL AND opOrdin" & _
        "e IS NULL)"
        Me.OleDbDeleteCommand41.Connection = Me.cnnSalvataggio
        Me.OleDbDeleteCommand41.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_opId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "opId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand41.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_opOrdine", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "opOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand41.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_opOrdine1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "opOrdine", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand41
        '
        Me.OleDbInsertCommand41.CommandText = "INSERT INTO Operazioni(opDescrizione, opNoteUtente, opOrdine) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand41.Connection = Me.cnnSalvataggio
        Me.OleDbInsertCommand41.Parameters.Add(New System.Data.OleDb.OleDbParameter("opDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "opDescrizione"))
        Me.OleDbInsertCommand41.Parameters.Add(New System.Data.OleDb.OleDbParameter("opNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 0, "opNoteUtente"))
        Me.OleDbInsertCommand41.Parameters.Add(New System.Data.OleDb.OleDbParameter("opOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "opOrdine"))
        '
        'OleDbSelectCommand42
        '
        Me.OleDbSelectCommand42.CommandText = "SELECT opDescrizione, opId, opNoteUtente, opOrdine FROM Operazioni ORDER BY opOrdi" & _
        "ne"
        Me.OleDbSelectCommand42.Connection = Me.cnnSalvataggio
        '
        'OleDbUpdateCommand41
        '
        Me.OleDbUpdateCommand41.CommandText = "UPDATE Operazioni SET opDescrizione = ?, opNoteUtente = ?, opOrdine = ? WHERE (opId" & _
        " = ?) AND (opOrdine = ? OR ? IS NULL AND opOrdine IS NULL)"
        Me.OleDbUpdateCommand41.Connection = Me.cnnSalvataggio
        Me.OleDbUpdateCommand41.Parameters.Add(New System.Data.OleDb.OleDbParameter("opDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "opDescrizione"))
        Me.OleDbUpdateCommand41.Parameters.Add(New System.Data.OleDb.OleDbParameter("opNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 0, "opNoteUtente"))
        Me.OleDbUpdateCommand41.Parameters.Add(New System.Data.OleDb.OleDbParameter("opOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "opOrdine"))
        Me.OleDbUpdateCommand41.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_opId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "opId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand41.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_opOrdine", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "opOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand41.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_opOrdine1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "opOrdine", System.Data.DataRowVersion.Original, Nothing))
        '
        'daMisRischio
        '
        Me.daMisRischio.DeleteCommand = Me.OleDbDeleteCommand42
        Me.daMisRischio.InsertCommand = Me.OleDbInsertCommand42
        Me.daMisRischio.SelectCommand = Me.OleDbSelectCommand43
        Me.daMisRischio.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "MisRischio", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("mrId", "mrId"), New System.Data.Common.DataColumnMapping("mrLink", "mrLink"), New System.Data.Common.DataColumnMapping("mrNoteUtente", "mrNoteUtente"), New System.Data.Common.DataColumnMapping("mrOrdine", "mrOrdine"), New System.Data.Common.DataColumnMapping("mrTipologia", "mrTipologia")})})
        Me.daMisRischio.UpdateCommand = Me.OleDbUpdateCommand42
        '
        'OleDbDeleteCommand42
        '
        Me.OleDbDeleteCommand42.CommandText = "DELETE FROM MisRischio WHERE (mrId = ?) AND (mrOrdine = ? OR ? IS NULL AND mrOrdin" & _
        "e IS NULL)"
        Me.OleDbDeleteCommand42.Connection = Me.cnnSalvataggio
        Me.OleDbDeleteCommand42.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_mrId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "mrId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand42.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_mrOrdine", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "mrOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand42.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_mrOrdine1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "mrOrdine", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand42
        '
        Me.OleDbInsertCommand42.CommandText = "INSERT INTO MisRischio(mrLink, mrNoteUtente, mrOrdine, mrTipologia) VALUES " & _
        "(?, ?, ?, ?)"
        Me.OleDbInsertCommand42.Connection = Me.cnnSalvataggio
        Me.OleDbInsertCommand42.Parameters.Add(New System.Data.OleDb.OleDbParameter("mrLink", System.Data.OleDb.OleDbType.VarWChar, 0, "mrLink"))
        Me.OleDbInsertCommand42.Parameters.Add(New System.Data.OleDb.OleDbParameter("mrNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 0, "mrNoteUtente"))
        Me.OleDbInsertCommand42.Parameters.Add(New System.Data.OleDb.OleDbParameter("mrOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "mrOrdine"))
        Me.OleDbInsertCommand42.Parameters.Add(New System.Data.OleDb.OleDbParameter("mrTipologia", System.Data.OleDb.OleDbType.VarWChar, 0, "mrTipologia"))
        '
        'OleDbSelectCommand43
        '
        Me.OleDbSelectCommand43.CommandText = "SELECT mrId, mrLink, mrNoteUtente, mrOrdine, mrTipologia FROM MisRischio ORDER BY " & _
        "mrOrdine"
        Me.OleDbSelectCommand43.Connection = Me.cnnSalvataggio
        '
        'OleDbUpdateCommand42
        '
        Me.OleDbUpdateCommand42.CommandText = "UPDATE MisRischio SET mrLink = ?, mrNoteUtente = ?, mrOrdine = ?, mrTipologia = ? " & _
        "WHERE (mrId = ?) AND (mrOrdine = ? OR ? IS NULL AND mrOrdine IS NULL)"
        Me.OleDbUpdateCommand42.Connection = Me.cnnSalvataggio
        Me.OleDbUpdateCommand42.Parameters.Add(New System.Data.OleDb.OleDbParameter("mrLink", System.Data.OleDb.OleDbType.VarWChar, 0, "mrLink"))
        Me.OleDbUpdateCommand42.Parameters.Add(New System.Data.OleDb.OleDbParameter("mrNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 0, "mrNoteUtente"))
        Me.OleDbUpdateCommand42.Parameters.Add(New System.Data.OleDb.OleDbParameter("mrOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "mrOrdine"))
        Me.OleDbUpdateCommand42.Parameters.Add(New System.Data.OleDb.OleDbParameter("mrTipologia", System.Data.OleDb.OleDbType.VarWChar, 0, "mrTipologia"))
        Me.OleDbUpdateCommand42.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_mrId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "mrId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand42.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_mrOrdine", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "mrOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand42.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_mrOrdine1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "mrOrdine", System.Data.DataRowVersion.Original, Nothing))
        '
        'daPittogrammi
        '
        Me.daPittogrammi.DeleteCommand = Me.OleDbDeleteCommand43
        Me.daPittogrammi.InsertCommand = Me.OleDbInsertCommand43
        Me.daPittogrammi.SelectCommand = Me.OleDbSelectCommand44
        Me.daPittogrammi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Pittogrammi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ptCodice", "ptCodice"), New System.Data.Common.DataColumnMapping("ptDescrizione", "ptDescrizione"), New System.Data.Common.DataColumnMapping("ptId", "ptId"), New System.Data.Common.DataColumnMapping("ptLink", "ptLink"), New System.Data.Common.DataColumnMapping("ptNoteUtente", "ptNoteUtente"), New System.Data.Common.DataColumnMapping("ptOrdine", "ptOrdine")})})
        Me.daPittogrammi.UpdateCommand = Me.OleDbUpdateCommand43
        '
        'OleDbDeleteCommand43
        '
        Me.OleDbDeleteCommand43.CommandText = "DELETE FROM Pittogrammi WHERE (ptId = ?) AND (ptCodice = ?) AND (ptOrdine = ? OR ?" & _
        " IS NULL AND ptOrdine IS NULL)"
        Me.OleDbDeleteCommand43.Connection = Me.cnnSalvataggio
        Me.OleDbDeleteCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ptId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ptId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ptCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ptCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ptOrdine", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ptOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ptOrdine1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ptOrdine", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand43
        '
        Me.OleDbInsertCommand43.CommandText = "INSERT INTO Pittogrammi(ptCodice, ptDescrizione, ptLink, ptNoteUtente, ptOrdine) V" & _
        "ALUES (?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand43.Connection = Me.cnnSalvataggio
        Me.OleDbInsertCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("ptCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "ptCodice"))
        Me.OleDbInsertCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("ptDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "ptDescrizione"))
        Me.OleDbInsertCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("ptLink", System.Data.OleDb.OleDbType.VarWChar, 0, "ptLink"))
        Me.OleDbInsertCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("ptNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 0, "ptNoteUtente"))
        Me.OleDbInsertCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("ptOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "ptOrdine"))
        '
        'OleDbSelectCommand44
        '
        Me.OleDbSelectCommand44.CommandText = "SELECT ptCodice, ptDescrizione, ptId, ptLink, ptNoteUtente, ptOrdine FROM Pittogra" & _
        "mmi ORDER BY ptOrdine"
        Me.OleDbSelectCommand44.Connection = Me.cnnSalvataggio
        '
        'OleDbUpdateCommand43
        '
        Me.OleDbUpdateCommand43.CommandText = "UPDATE Pittogrammi SET ptCodice = ?, ptDescrizione = ?, ptLink = ?, ptNoteUtente =" & _
        " ?, ptOrdine = ? WHERE (ptId = ?) AND (ptCodice = ?) AND (ptOrdine = ? OR ? IS NU" & _
        "LL AND ptOrdine IS NULL)"
        Me.OleDbUpdateCommand43.Connection = Me.cnnSalvataggio
        Me.OleDbUpdateCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("ptCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "ptCodice"))
        Me.OleDbUpdateCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("ptDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "ptDescrizione"))
        Me.OleDbUpdateCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("ptLink", System.Data.OleDb.OleDbType.VarWChar, 0, "ptLink"))
        Me.OleDbUpdateCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("ptNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 0, "ptNoteUtente"))
        Me.OleDbUpdateCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("ptOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "ptOrdine"))
        Me.OleDbUpdateCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ptId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ptId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ptCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ptCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ptOrdine", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ptOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand43.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ptOrdine1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ptOrdine", System.Data.DataRowVersion.Original, Nothing))
        '
        'daFasiVita
        '
        Me.daFasiVita.DeleteCommand = Me.OleDbDeleteCommand44
        Me.daFasiVita.InsertCommand = Me.OleDbInsertCommand44
        Me.daFasiVita.SelectCommand = Me.OleDbSelectCommand45
        Me.daFasiVita.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "FasiVita", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("fvDescrizione", "fvDescrizione"), New System.Data.Common.DataColumnMapping("fvId", "fvId"), New System.Data.Common.DataColumnMapping("fvNoteUtente", "fvNoteUtente"), New System.Data.Common.DataColumnMapping("fvOrdine", "fvOrdine")})})
        Me.daFasiVita.UpdateCommand = Me.OleDbUpdateCommand44
        '
        'OleDbDeleteCommand44
        '
        Me.OleDbDeleteCommand44.CommandText = "DELETE FROM FasiVita WHERE (fvId = ?) AND (fvOrdine = ? OR ? IS NULL AND fvOrdine " & _
        "IS NULL)"
        Me.OleDbDeleteCommand44.Connection = Me.cnnSalvataggio
        Me.OleDbDeleteCommand44.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fvId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fvId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand44.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fvOrdine", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fvOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand44.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fvOrdine1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fvOrdine", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand44
        '
        Me.OleDbInsertCommand44.CommandText = "INSERT INTO FasiVita(fvDescrizione, fvNoteUtente, fvOrdine) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand44.Connection = Me.cnnSalvataggio
        Me.OleDbInsertCommand44.Parameters.Add(New System.Data.OleDb.OleDbParameter("fvDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "fvDescrizione"))
        Me.OleDbInsertCommand44.Parameters.Add(New System.Data.OleDb.OleDbParameter("fvNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 0, "fvNoteUtente"))
        Me.OleDbInsertCommand44.Parameters.Add(New System.Data.OleDb.OleDbParameter("fvOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "fvOrdine"))
        '
        'OleDbSelectCommand45
        '
        Me.OleDbSelectCommand45.CommandText = "SELECT fvDescrizione, fvId, fvNoteUtente, fvOrdine FROM FasiVita ORDER BY fvOrdine"
        Me.OleDbSelectCommand45.Connection = Me.cnnSalvataggio
        '
        'OleDbUpdateCommand44
        '
        Me.OleDbUpdateCommand44.CommandText = "UPDATE FasiVita SET fvDescrizione = ?, fvNoteUtente = ?, fvOrdine = ? WHERE (fvId " & _
        "= ?) AND (fvOrdine = ? OR ? IS NULL AND fvOrdine IS NULL)"
        Me.OleDbUpdateCommand44.Connection = Me.cnnSalvataggio
        Me.OleDbUpdateCommand44.Parameters.Add(New System.Data.OleDb.OleDbParameter("fvDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "fvDescrizione"))
        Me.OleDbUpdateCommand44.Parameters.Add(New System.Data.OleDb.OleDbParameter("fvNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 0, "fvNoteUtente"))
        Me.OleDbUpdateCommand44.Parameters.Add(New System.Data.OleDb.OleDbParameter("fvOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "fvOrdine"))
        Me.OleDbUpdateCommand44.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fvId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fvId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand44.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fvOrdine", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fvOrdine", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand44.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_fvOrdine1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fvOrdine", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbSelectCommand28
        '
        Me.OleDbSelectCommand28.CommandText = "SELECT copAzienda, copCodice, copFile, copPercorso, copTitolo, immZoneFile, testoS" & _
        "tMisRi, testoStPittIstr FROM Copertine"
        Me.OleDbSelectCommand28.Connection = Me.cnnSalvataggio
        '
        'OleDbInsertCommand27
        '
        Me.OleDbInsertCommand27.CommandText = "INSERT INTO Copertine(copAzienda, copCodice, copFile, copPercorso, copTitolo, imm" & _
        "ZoneFile, testoStMisRi, testoStPittIstr) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand27.Connection = Me.cnnSalvataggio
        Me.OleDbInsertCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("copAzienda", System.Data.OleDb.OleDbType.VarWChar, 0, "copAzienda"))
        Me.OleDbInsertCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("copCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "copCodice"))
        Me.OleDbInsertCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("copFile", System.Data.OleDb.OleDbType.VarWChar, 0, "copFile"))
        Me.OleDbInsertCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("copPercorso", System.Data.OleDb.OleDbType.VarWChar, 0, "copPercorso"))
        Me.OleDbInsertCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("copTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "copTitolo"))
        Me.OleDbInsertCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("immZoneFile", System.Data.OleDb.OleDbType.VarWChar, 0, "immZoneFile"))
        Me.OleDbInsertCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("testoStMisRi", System.Data.OleDb.OleDbType.VarWChar, 0, "testoStMisRi"))
        Me.OleDbInsertCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("testoStPittIstr", System.Data.OleDb.OleDbType.VarWChar, 0, "testoStPittIstr"))
        '
        'OleDbUpdateCommand27
        '
        Me.OleDbUpdateCommand27.CommandText = "UPDATE Copertine SET copAzienda = ?, copCodice = ?, copFile = ?, copPercorso = ?," & _
        " copTitolo = ?, immZoneFile = ?, testoStMisRi = ?, testoStPittIstr = ? WHERE (cop" & _
        "Codice = ?)"
        Me.OleDbUpdateCommand27.Connection = Me.cnnSalvataggio
        Me.OleDbUpdateCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("copAzienda", System.Data.OleDb.OleDbType.VarWChar, 0, "copAzienda"))
        Me.OleDbUpdateCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("copCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "copCodice"))
        Me.OleDbUpdateCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("copFile", System.Data.OleDb.OleDbType.VarWChar, 0, "copFile"))
        Me.OleDbUpdateCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("copPercorso", System.Data.OleDb.OleDbType.VarWChar, 0, "copPercorso"))
        Me.OleDbUpdateCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("copTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "copTitolo"))
        Me.OleDbUpdateCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("immZoneFile", System.Data.OleDb.OleDbType.VarWChar, 0, "immZoneFile"))
        Me.OleDbUpdateCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("testoStMisRi", System.Data.OleDb.OleDbType.VarWChar, 0, "testoStMisRi"))
        Me.OleDbUpdateCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("testoStPittIstr", System.Data.OleDb.OleDbType.VarWChar, 0, "testoStPittIstr"))
        Me.OleDbUpdateCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_copCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "copCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand27
        '
        Me.OleDbDeleteCommand27.CommandText = "DELETE FROM Copertine WHERE (copCodice = ?)"
        Me.OleDbDeleteCommand27.Connection = Me.cnnSalvataggio
        Me.OleDbDeleteCommand27.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_copCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "copCodice", System.Data.DataRowVersion.Original, Nothing))
        CType(Me.dsSalvataggio, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
