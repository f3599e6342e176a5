Partial Public Class ComponentModuloDataLayer
    Inherits System.ComponentModel.Component

    'NOTA: la procedura che segue è richiesta da Progettazione componenti
    'Può essere modificata in Progettazione componenti.  Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cnnModulo = New System.Data.OleDb.OleDbConnection
        Me.daAiutiCompilativi = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daAiutiValutativi = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.daAllegati = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.daCapitoliCompilativi = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.daCapitoliValutativi = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.daCommi = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.daElementiCompilativi = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.daElementiMultipli = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.daElementiValutativi = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand9 = New System.Data.OleDb.OleDbCommand
        Me.daEsempi = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand10 = New System.Data.OleDb.OleDbCommand
        Me.daNorme = New System.Data.OleDb.OleDbDataAdapter
        Me.daNormeParagrafi = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand12 = New System.Data.OleDb.OleDbCommand
        Me.daNormeParagrafi_RequisitiCompilativi = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand13 = New System.Data.OleDb.OleDbCommand
        Me.daNormeParagrafi_RequisitiValutativi = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand14 = New System.Data.OleDb.OleDbCommand
        Me.daParagrafi = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand15 = New System.Data.OleDb.OleDbCommand
        Me.daRequisitiCompilativi = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand16 = New System.Data.OleDb.OleDbCommand
        Me.daRequisitiValutativi = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand17 = New System.Data.OleDb.OleDbCommand
        Me.daRisposteMultiple = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand18 = New System.Data.OleDb.OleDbCommand
        Me.daSezioni = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand19 = New System.Data.OleDb.OleDbCommand
        Me.dsModulo = New CynoRo.XModulo
        Me.daVariabili = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand20 = New System.Data.OleDb.OleDbCommand
        Me.daDatiModulo = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand11 = New System.Data.OleDb.OleDbCommand
        CType(Me.dsModulo, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'cnnModulo
        '
        Me.cnnModulo.ConnectionString = "Jet OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Registry Path=;Jet OLEDB:Database " & _
        "Locking Mode=1;Jet OLEDB:Database Password=;Data Source=""D:\Lavorincorso\DSBranotixFast5" & _
        "\DataBaseSenzaPassword\dbmodulo.mdb"";Password=;Jet OLEDB:Engine Type=5;Jet OLEDB:Global" & _
        " Bulk Transactions=1;Provider=""Microsoft.Jet.OLEDB.4.0"";Jet OLEDB:System database=;" & _
        "Jet OLEDB:SFP=False;Extended Properties=;Mode=Share Deny None;Jet OLEDB:New Datab" & _
        "ase Password=;Jet OLEDB:Create System Database=False;Jet OLEDB:Don't Copy Locale " & _
        "on Compact=False;Jet OLEDB:Compact Without Replica Repair=False;User ID=Admin;Je" & _
        "t OLEDB:Encrypt Database=False"
        '
        'daAiutiCompilativi
        '
        Me.daAiutiCompilativi.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daAiutiCompilativi.InsertCommand = Me.OleDbInsertCommand1
        Me.daAiutiCompilativi.SelectCommand = Me.OleDbSelectCommand1
        Me.daAiutiCompilativi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "AiutiCompilativi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("acDescrizioneA", "acDescrizioneA"), New System.Data.Common.DataColumnMapping("acDescrizioneB", "acDescrizioneB"), New System.Data.Common.DataColumnMapping("acDescrizioneC", "acDescrizioneC"), New System.Data.Common.DataColumnMapping("acId", "acId"), New System.Data.Common.DataColumnMapping("acTipo", "acTipo"), New System.Data.Common.DataColumnMapping("acTitolo", "acTitolo"), New System.Data.Common.DataColumnMapping("comCodice", "comCodice")})})
        Me.daAiutiCompilativi.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM AiutiCompilativi WHERE (comCodice = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO AiutiCompilativi(acDescrizioneA, acDescrizioneB, acDescrizioneC, acTi" & _
        "po, acTitolo, comCodice) VALUES (?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.cnnModulo
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("acDescrizioneA", System.Data.OleDb.OleDbType.VarWChar, 0, "acDescrizioneA"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("acDescrizioneB", System.Data.OleDb.OleDbType.VarWChar, 0, "acDescrizioneB"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("acDescrizioneC", System.Data.OleDb.OleDbType.VarWChar, 0, "acDescrizioneC"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("acTipo", System.Data.OleDb.OleDbType.VarWChar, 1, "acTipo"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("acTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "acTitolo"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT acDescrizioneA, acDescrizioneB, acDescrizioneC, acId, acTipo, acTitolo, co" & _
        "mCodice FROM AiutiCompilativi"
        Me.OleDbSelectCommand1.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE AiutiCompilativi SET acDescrizioneA = ?, acDescrizioneB = ?, acDescrizione" & _
        "C = ?, acTipo = ?, acTitolo = ?, comCodice = ? WHERE (comCodice = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("acDescrizioneA", System.Data.OleDb.OleDbType.VarWChar, 0, "acDescrizioneA"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("acDescrizioneB", System.Data.OleDb.OleDbType.VarWChar, 0, "acDescrizioneB"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("acDescrizioneC", System.Data.OleDb.OleDbType.VarWChar, 0, "acDescrizioneC"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("acTipo", System.Data.OleDb.OleDbType.VarWChar, 1, "acTipo"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("acTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "acTitolo"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'daAiutiValutativi
        '
        Me.daAiutiValutativi.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daAiutiValutativi.InsertCommand = Me.OleDbInsertCommand2
        Me.daAiutiValutativi.SelectCommand = Me.OleDbSelectCommand2
        Me.daAiutiValutativi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "AiutiValutativi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("avDescrizioneA", "avDescrizioneA"), New System.Data.Common.DataColumnMapping("avDescrizioneB", "avDescrizioneB"), New System.Data.Common.DataColumnMapping("avDescrizioneC", "avDescrizioneC"), New System.Data.Common.DataColumnMapping("avId", "avId"), New System.Data.Common.DataColumnMapping("avTipo", "avTipo"), New System.Data.Common.DataColumnMapping("avTitolo", "avTitolo"), New System.Data.Common.DataColumnMapping("comCodice", "comCodice")})})
        Me.daAiutiValutativi.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM AiutiValutativi WHERE (comCodice = ?)"
        Me.OleDbDeleteCommand2.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO AiutiValutativi(avDescrizioneA, avDescrizioneB, avDescrizioneC, avTip" & _
        "o, avTitolo, comCodice) VALUES (?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.cnnModulo
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("avDescrizioneA", System.Data.OleDb.OleDbType.VarWChar, 0, "avDescrizioneA"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("avDescrizioneB", System.Data.OleDb.OleDbType.VarWChar, 0, "avDescrizioneB"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("avDescrizioneC", System.Data.OleDb.OleDbType.VarWChar, 0, "avDescrizioneC"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("avTipo", System.Data.OleDb.OleDbType.VarWChar, 1, "avTipo"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("avTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "avTitolo"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT avDescrizioneA, avDescrizioneB, avDescrizioneC, avId, avTipo, avTitolo, co" & _
        "mCodice FROM AiutiValutativi"
        Me.OleDbSelectCommand2.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE AiutiValutativi SET avDescrizioneA = ?, avDescrizioneB = ?, avDescrizioneC" & _
        " = ?, avTipo = ?, avTitolo = ?, comCodice = ? WHERE (comCodice = ?)"
        Me.OleDbUpdateCommand2.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("avDescrizioneA", System.Data.OleDb.OleDbType.VarWChar, 0, "avDescrizioneA"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("avDescrizioneB", System.Data.OleDb.OleDbType.VarWChar, 0, "avDescrizioneB"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("avDescrizioneC", System.Data.OleDb.OleDbType.VarWChar, 0, "avDescrizioneC"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("avTipo", System.Data.OleDb.OleDbType.VarWChar, 1, "avTipo"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("avTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "avTitolo"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'daAllegati
        '
        Me.daAllegati.DeleteCommand = Me.OleDbDeleteCommand3
        Me.daAllegati.InsertCommand = Me.OleDbInsertCommand3
        Me.daAllegati.SelectCommand = Me.OleDbSelectCommand3
        Me.daAllegati.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Allegati", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("alCollocazione", "alCollocazione"), New System.Data.Common.DataColumnMapping("alContenuto", "alContenuto"), New System.Data.Common.DataColumnMapping("alDenominazione", "alDenominazione"), New System.Data.Common.DataColumnMapping("alId", "alId"), New System.Data.Common.DataColumnMapping("alIdentificativo", "alIdentificativo"), New System.Data.Common.DataColumnMapping("alNumero", "alNumero"), New System.Data.Common.DataColumnMapping("alOrdine", "alOrdine"), New System.Data.Common.DataColumnMapping("comCodice", "comCodice")})})
        Me.daAllegati.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM Allegati WHERE (alId = ?) AND (comCodice = ?)"
        Me.OleDbDeleteCommand3.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_alId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "alId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO Allegati(alCollocazione, alContenuto, alDenominazione, alIdentificati" & _
        "vo, alNumero, alOrdine, comCodice) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand3.Connection = Me.cnnModulo
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("alCollocazione", System.Data.OleDb.OleDbType.VarWChar, 0, "alCollocazione"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("alContenuto", System.Data.OleDb.OleDbType.VarWChar, 0, "alContenuto"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("alDenominazione", System.Data.OleDb.OleDbType.VarWChar, 0, "alDenominazione"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("alIdentificativo", System.Data.OleDb.OleDbType.VarWChar, 0, "alIdentificativo"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("alNumero", System.Data.OleDb.OleDbType.VarWChar, 0, "alNumero"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("alOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "alOrdine"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT alCollocazione, alContenuto, alDenominazione, alId, alIdentificativo, alNu" & _
        "mero, alOrdine, comCodice FROM Allegati"
        Me.OleDbSelectCommand3.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE Allegati SET alCollocazione = ?, alContenuto = ?, alDenominazione = ?, alI" & _
        "dentificativo = ?, alNumero = ?, alOrdine = ?, comCodice = ? WHERE (alId = ?) AN" & _
        "D (comCodice = ?)"
        Me.OleDbUpdateCommand3.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("alCollocazione", System.Data.OleDb.OleDbType.VarWChar, 0, "alCollocazione"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("alContenuto", System.Data.OleDb.OleDbType.VarWChar, 0, "alContenuto"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("alDenominazione", System.Data.OleDb.OleDbType.VarWChar, 0, "alDenominazione"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("alIdentificativo", System.Data.OleDb.OleDbType.VarWChar, 0, "alIdentificativo"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("alNumero", System.Data.OleDb.OleDbType.VarWChar, 0, "alNumero"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("alOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "alOrdine"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_alId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "alId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'daCapitoliCompilativi
        '
        Me.daCapitoliCompilativi.DeleteCommand = Me.OleDbDeleteCommand4
        Me.daCapitoliCompilativi.InsertCommand = Me.OleDbInsertCommand4
        Me.daCapitoliCompilativi.SelectCommand = Me.OleDbSelectCommand4
        Me.daCapitoliCompilativi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "CapitoliCompilativi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ccDescrizione", "ccDescrizione"), New System.Data.Common.DataColumnMapping("ccNoteUtente", "ccNoteUtente"), New System.Data.Common.DataColumnMapping("ccNumero", "ccNumero"), New System.Data.Common.DataColumnMapping("ccOrdine", "ccOrdine"), New System.Data.Common.DataColumnMapping("ccStampabile", "ccStampabile"), New System.Data.Common.DataColumnMapping("ccTitolo", "ccTitolo"), New System.Data.Common.DataColumnMapping("sezNumero", "sezNumero")})})
        Me.daCapitoliCompilativi.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM CapitoliCompilativi WHERE (ccNumero = ?) AND (sezNumero = ?)"
        Me.OleDbDeleteCommand4.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ccNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.CommandText = "INSERT INTO CapitoliCompilativi(ccDescrizione, ccNoteUtente, ccNumero, ccOrdine, " & _
        "ccStampabile, ccTitolo, sezNumero) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand4.Connection = Me.cnnModulo
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "ccDescrizione"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "ccNoteUtente"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "ccNumero"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "ccOrdine"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccStampabile", System.Data.OleDb.OleDbType.[Boolean], 2, "ccStampabile"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "ccTitolo"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT ccDescrizione, ccNoteUtente, ccNumero, ccOrdine, ccStampabile, ccTitolo, s" & _
        "ezNumero FROM CapitoliCompilativi"
        Me.OleDbSelectCommand4.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE CapitoliCompilativi SET ccDescrizione = ?, ccNoteUtente = ?, ccNumero = ?," & _
        " ccOrdine = ?, ccStampabile = ?, ccTitolo = ?, sezNumero = ? WHERE (ccNumero = ?" & _
        ") AND (sezNumero = ?)"
        Me.OleDbUpdateCommand4.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "ccDescrizione"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "ccNoteUtente"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "ccNumero"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "ccOrdine"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccStampabile", System.Data.OleDb.OleDbType.[Boolean], 2, "ccStampabile"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "ccTitolo"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ccNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'daCapitoliValutativi
        '
        Me.daCapitoliValutativi.DeleteCommand = Me.OleDbDeleteCommand5
        Me.daCapitoliValutativi.InsertCommand = Me.OleDbInsertCommand5
        Me.daCapitoliValutativi.SelectCommand = Me.OleDbSelectCommand5
        Me.daCapitoliValutativi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "CapitoliValutativi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("cvDescrizione", "cvDescrizione"), New System.Data.Common.DataColumnMapping("cvNoteUtente", "cvNoteUtente"), New System.Data.Common.DataColumnMapping("cvNumero", "cvNumero"), New System.Data.Common.DataColumnMapping("cvOrdine", "cvOrdine"), New System.Data.Common.DataColumnMapping("cvStampabile", "cvStampabile"), New System.Data.Common.DataColumnMapping("cvTitolo", "cvTitolo"), New System.Data.Common.DataColumnMapping("sezNumero", "sezNumero")})})
        Me.daCapitoliValutativi.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'OleDbDeleteCommand5
        '
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM CapitoliValutativi WHERE (cvNumero = ?) AND (sezNumero = ?)"
        Me.OleDbDeleteCommand5.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_cvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cvNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand5
        '
        Me.OleDbInsertCommand5.CommandText = "INSERT INTO CapitoliValutativi(cvDescrizione, cvNoteUtente, cvNumero, cvOrdine, c" & _
        "vStampabile, cvTitolo, sezNumero) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand5.Connection = Me.cnnModulo
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "cvDescrizione"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "cvNoteUtente"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "cvNumero"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "cvOrdine"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvStampabile", System.Data.OleDb.OleDbType.[Boolean], 2, "cvStampabile"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "cvTitolo"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT cvDescrizione, cvNoteUtente, cvNumero, cvOrdine, cvStampabile, cvTitolo, s" & _
        "ezNumero FROM CapitoliValutativi"
        Me.OleDbSelectCommand5.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = "UPDATE CapitoliValutativi SET cvDescrizione = ?, cvNoteUtente = ?, cvNumero = ?, " & _
        "cvOrdine = ?, cvStampabile = ?, cvTitolo = ?, sezNumero = ? WHERE (cvNumero = ?)" & _
        " AND (sezNumero = ?)"
        Me.OleDbUpdateCommand5.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "cvDescrizione"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "cvNoteUtente"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "cvNumero"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "cvOrdine"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvStampabile", System.Data.OleDb.OleDbType.[Boolean], 2, "cvStampabile"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "cvTitolo"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_cvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cvNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'daCommi
        '
        Me.daCommi.DeleteCommand = Me.OleDbDeleteCommand6
        Me.daCommi.InsertCommand = Me.OleDbInsertCommand6
        Me.daCommi.SelectCommand = Me.OleDbSelectCommand6
        Me.daCommi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Commi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("comCheckSum", "comCheckSum"), New System.Data.Common.DataColumnMapping("comCodice", "comCodice"), New System.Data.Common.DataColumnMapping("comDescrizione", "comDescrizione"), New System.Data.Common.DataColumnMapping("comNoteUtente", "comNoteUtente"), New System.Data.Common.DataColumnMapping("comNumero", "comNumero"), New System.Data.Common.DataColumnMapping("comOrdine", "comOrdine"), New System.Data.Common.DataColumnMapping("comSottoVersione", "comSottoVersione"), New System.Data.Common.DataColumnMapping("comTesto", "comTesto"), New System.Data.Common.DataColumnMapping("comTipo", "comTipo"), New System.Data.Common.DataColumnMapping("comTitolo", "comTitolo"), New System.Data.Common.DataColumnMapping("comVersione", "comVersione"), New System.Data.Common.DataColumnMapping("cvNumero", "cvNumero"), New System.Data.Common.DataColumnMapping("rvNumero", "rvNumero"), New System.Data.Common.DataColumnMapping("sezNumero", "sezNumero")})})
        Me.daCommi.UpdateCommand = Me.OleDbUpdateCommand6
        '
        'OleDbDeleteCommand6
        '
        Me.OleDbDeleteCommand6.CommandText = "DELETE FROM Commi WHERE (comCodice = ?)"
        Me.OleDbDeleteCommand6.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand6
        '
        Me.OleDbInsertCommand6.CommandText = "INSERT INTO Commi(comCheckSum, comCodice, comDescrizione, comNoteUtente, comNumer" & _
        "o, comOrdine, comSottoVersione, comTesto, comTipo, comTitolo, comVersione, cvNumer" & _
        "o, rvNumero, sezNumero) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand6.Connection = Me.cnnModulo
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCheckSum", System.Data.OleDb.OleDbType.VarWChar, 0, "comCheckSum"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "comDescrizione"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "comNoteUtente"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comNumero", System.Data.OleDb.OleDbType.[Integer], 0, "comNumero"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "comOrdine"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comSottoVersione", System.Data.OleDb.OleDbType.[Integer], 0, "comSottoVersione"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comTesto", System.Data.OleDb.OleDbType.VarWChar, 0, "comTesto"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comTipo", System.Data.OleDb.OleDbType.VarWChar, 1, "comTipo"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "comTitolo"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comVersione", System.Data.OleDb.OleDbType.[Integer], 0, "comVersione"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "cvNumero"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "rvNumero"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        '
        'OleDbSelectCommand6
        '
        Me.OleDbSelectCommand6.CommandText = "SELECT comCheckSum, comCodice, comDescrizione, comNoteUtente, comNumero, comOrdine" & _
        ", comSottoVersione, comTesto, comTipo, comTitolo, comVersione, cvNumero, rvNumer" & _
        "o, sezNumero FROM Commi"
        Me.OleDbSelectCommand6.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand6
        '
        Me.OleDbUpdateCommand6.CommandText = "UPDATE Commi SET comCheckSum = ?, comCodice = ?, comDescrizione = ?, comNoteUtent" & _
        "e = ?, comNumero = ?, comOrdine = ?, comSottoVersione = ?, comTesto = ?, comTipo" & _
        " = ?, comTitolo = ?, comVersione = ?, cvNumero = ?, rvNumero = ?, sezNumero = ? " & _
        "WHERE (comCodice = ?)"
        Me.OleDbUpdateCommand6.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCheckSum", System.Data.OleDb.OleDbType.VarWChar, 0, "comCheckSum"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "comDescrizione"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "comNoteUtente"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comNumero", System.Data.OleDb.OleDbType.[Integer], 0, "comNumero"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "comOrdine"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comSottoVersione", System.Data.OleDb.OleDbType.[Integer], 0, "comSottoVersione"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comTesto", System.Data.OleDb.OleDbType.VarWChar, 0, "comTesto"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comTipo", System.Data.OleDb.OleDbType.VarWChar, 1, "comTipo"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "comTitolo"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("comVersione", System.Data.OleDb.OleDbType.[Integer], 0, "comVersione"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "cvNumero"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "rvNumero"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'daElementiCompilativi
        '
        Me.daElementiCompilativi.DeleteCommand = Me.OleDbDeleteCommand7
        Me.daElementiCompilativi.InsertCommand = Me.OleDbInsertCommand7
        Me.daElementiCompilativi.SelectCommand = Me.OleDbSelectCommand7
        Me.daElementiCompilativi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ElementiCompilativi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ccNumero", "ccNumero"), New System.Data.Common.DataColumnMapping("ecAiuto", "ecAiuto"), New System.Data.Common.DataColumnMapping("ecCodice", "ecCodice"), New System.Data.Common.DataColumnMapping("ecDescrizione", "ecDescrizione"), New System.Data.Common.DataColumnMapping("ecDimensione", "ecDimensione"), New System.Data.Common.DataColumnMapping("ecEsempio", "ecEsempio"), New System.Data.Common.DataColumnMapping("ecEtichetta", "ecEtichetta"), New System.Data.Common.DataColumnMapping("ecNoteUtente", "ecNoteUtente"), New System.Data.Common.DataColumnMapping("ecOrdine", "ecOrdine"), New System.Data.Common.DataColumnMapping("ecTipo", "ecTipo"), New System.Data.Common.DataColumnMapping("parNumero", "parNumero"), New System.Data.Common.DataColumnMapping("rcNumero", "rcNumero"), New System.Data.Common.DataColumnMapping("sezNumero", "sezNumero")})})
        Me.daElementiCompilativi.UpdateCommand = Me.OleDbUpdateCommand7
        '
        'OleDbDeleteCommand7
        '
        Me.OleDbDeleteCommand7.CommandText = "DELETE FROM ElementiCompilativi WHERE (ecCodice = ?)"
        Me.OleDbDeleteCommand7.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ecCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ecCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand7
        '
        Me.OleDbInsertCommand7.CommandText = "INSERT INTO ElementiCompilativi(ccNumero, ecAiuto, ecCodice, ecDescrizione, ecDim" & _
        "ensione, ecEsempio, ecEtichetta, ecNoteUtente, ecOrdine, ecTipo, parNumero, rcNum" & _
        "ero, sezNumero) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand7.Connection = Me.cnnModulo
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "ccNumero"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecAiuto", System.Data.OleDb.OleDbType.VarWChar, 0, "ecAiuto"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "ecCodice"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "ecDescrizione"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecDimensione", System.Data.OleDb.OleDbType.[Integer], 0, "ecDimensione"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecEsempio", System.Data.OleDb.OleDbType.VarWChar, 0, "ecEsempio"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecEtichetta", System.Data.OleDb.OleDbType.VarWChar, 0, "ecEtichetta"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "ecNoteUtente"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "ecOrdine"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecTipo", System.Data.OleDb.OleDbType.VarWChar, 1, "ecTipo"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("parNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "parNumero"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "rcNumero"))
        Me.OleDbInsertCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        '
        'OleDbSelectCommand7
        '
        Me.OleDbSelectCommand7.CommandText = "SELECT ccNumero, ecAiuto, ecCodice, ecDescrizione, ecDimensione, ecEsempio, ecEti" & _
        "chetta, ecNoteUtente, ecOrdine, ecTipo, parNumero, rcNumero, sezNumero FROM Elem" & _
        "entiCompilativi"
        Me.OleDbSelectCommand7.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand7
        '
        Me.OleDbUpdateCommand7.CommandText = "UPDATE ElementiCompilativi SET ccNumero = ?, ecAiuto = ?, ecCodice = ?, ecDescriz" & _
        "ione = ?, ecDimensione = ?, ecEsempio = ?, ecEtichetta = ?, ecNoteUtente = ?, ecO" & _
        "rdine = ?, ecTipo = ?, parNumero = ?, rcNumero = ?, sezNumero = ? WHERE (ecCodice" & _
        " = ?)"
        Me.OleDbUpdateCommand7.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "ccNumero"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecAiuto", System.Data.OleDb.OleDbType.VarWChar, 0, "ecAiuto"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "ecCodice"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "ecDescrizione"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecDimensione", System.Data.OleDb.OleDbType.[Integer], 0, "ecDimensione"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecEsempio", System.Data.OleDb.OleDbType.VarWChar, 0, "ecEsempio"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecEtichetta", System.Data.OleDb.OleDbType.VarWChar, 0, "ecEtichetta"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "ecNoteUtente"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "ecOrdine"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("ecTipo", System.Data.OleDb.OleDbType.VarWChar, 1, "ecTipo"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("parNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "parNumero"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "rcNumero"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        Me.OleDbUpdateCommand7.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ecCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ecCodice", System.Data.DataRowVersion.Original, Nothing))
        '
        'daElementiMultipli
        '
        Me.daElementiMultipli.DeleteCommand = Me.OleDbDeleteCommand8
        Me.daElementiMultipli.InsertCommand = Me.OleDbInsertCommand8
        Me.daElementiMultipli.SelectCommand = Me.OleDbSelectCommand8
        Me.daElementiMultipli.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ElementiMultipli", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("comCodice", "comCodice"), New System.Data.Common.DataColumnMapping("emDescrizione", "emDescrizione"), New System.Data.Common.DataColumnMapping("emId", "emId"), New System.Data.Common.DataColumnMapping("emNoteUtente", "emNoteUtente"), New System.Data.Common.DataColumnMapping("emOrdine", "emOrdine"), New System.Data.Common.DataColumnMapping("emRisultati", "emRisultati"), New System.Data.Common.DataColumnMapping("emTitolo", "emTitolo"), New System.Data.Common.DataColumnMapping("evId", "evId")})})
        Me.daElementiMultipli.UpdateCommand = Me.OleDbUpdateCommand8
        '
        'OleDbDeleteCommand8
        '
        Me.OleDbDeleteCommand8.CommandText = "DELETE FROM ElementiMultipli WHERE (comCodice = ?) AND (emId = ?) AND (evId = ?)"
        Me.OleDbDeleteCommand8.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_emId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "emId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_evId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "evId", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand8
        '
        Me.OleDbInsertCommand8.CommandText = "INSERT INTO ElementiMultipli(comCodice, emDescrizione, emNoteUtente, emOrdine, em" & _
        "Risultati, emTitolo, evId) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand8.Connection = Me.cnnModulo
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("emDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "emDescrizione"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("emNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "emNoteUtente"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("emOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "emOrdine"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("emRisultati", System.Data.OleDb.OleDbType.VarWChar, 0, "emRisultati"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("emTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "emTitolo"))
        Me.OleDbInsertCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("evId", System.Data.OleDb.OleDbType.[Integer], 0, "evId"))
        '
        'OleDbSelectCommand8
        '
        Me.OleDbSelectCommand8.CommandText = "SELECT comCodice, emDescrizione, emId, emNoteUtente, emOrdine, emRisultati, emTit" & _
        "olo, evId FROM ElementiMultipli"
        Me.OleDbSelectCommand8.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand8
        '
        Me.OleDbUpdateCommand8.CommandText = "UPDATE ElementiMultipli SET comCodice = ?, emDescrizione = ?, emNoteUtente = ?, em" & _
        "Ordine = ?, emRisultati = ?, emTitolo = ?, evId = ? WHERE (comCodice = ?) AND (em" & _
        "Id = ?) AND (evId = ?)"
        Me.OleDbUpdateCommand8.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("emDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "emDescrizione"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("emNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "emNoteUtente"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("emOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "emOrdine"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("emRisultati", System.Data.OleDb.OleDbType.VarWChar, 0, "emRisultati"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("emTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "emTitolo"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("evId", System.Data.OleDb.OleDbType.[Integer], 0, "evId"))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_emId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "emId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_evId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "evId", System.Data.DataRowVersion.Original, Nothing))
        '
        'daElementiValutativi
        '
        Me.daElementiValutativi.DeleteCommand = Me.OleDbDeleteCommand9
        Me.daElementiValutativi.InsertCommand = Me.OleDbInsertCommand9
        Me.daElementiValutativi.SelectCommand = Me.OleDbSelectCommand9
        Me.daElementiValutativi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ElementiValutativi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("comCodice", "comCodice"), New System.Data.Common.DataColumnMapping("evCommentoNo", "evCommentoNo"), New System.Data.Common.DataColumnMapping("evCommentoSi", "evCommentoSi"), New System.Data.Common.DataColumnMapping("evDescrizione", "evDescrizione"), New System.Data.Common.DataColumnMapping("evDestinazioneNo", "evDestinazioneNo"), New System.Data.Common.DataColumnMapping("evDestinazioneSi", "evDestinazioneSi"), New System.Data.Common.DataColumnMapping("evId", "evId"), New System.Data.Common.DataColumnMapping("evNoteUtente", "evNoteUtente"), New System.Data.Common.DataColumnMapping("evOrdine", "evOrdine"), New System.Data.Common.DataColumnMapping("evRisultatoNo", "evRisultatoNo"), New System.Data.Common.DataColumnMapping("evRisultatoSi", "evRisultatoSi"), New System.Data.Common.DataColumnMapping("evTesto", "evTesto"), New System.Data.Common.DataColumnMapping("evTipo", "evTipo"), New System.Data.Common.DataColumnMapping("evTitolo", "evTitolo")})})
        Me.daElementiValutativi.UpdateCommand = Me.OleDbUpdateCommand9
        '
        'OleDbDeleteCommand9
        '
        Me.OleDbDeleteCommand9.CommandText = "DELETE FROM ElementiValutativi WHERE (comCodice = ?) AND (evId = ?)"
        Me.OleDbDeleteCommand9.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_evId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "evId", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand9
        '
        Me.OleDbInsertCommand9.CommandText = "INSERT INTO ElementiValutativi(comCodice, evCommentoNo, evCommentoSi, evDescrizio" & _
        "ne, evDestinazioneNo, evDestinazioneSi, evNoteUtente, evOrdine, evRisultatoNo, ev" & _
        "RisultatoSi, evTesto, evTipo, evTitolo) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
        "?, ?)"
        Me.OleDbInsertCommand9.Connection = Me.cnnModulo
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evCommentoNo", System.Data.OleDb.OleDbType.VarWChar, 0, "evCommentoNo"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evCommentoSi", System.Data.OleDb.OleDbType.VarWChar, 0, "evCommentoSi"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "evDescrizione"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evDestinazioneNo", System.Data.OleDb.OleDbType.[Integer], 0, "evDestinazioneNo"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evDestinazioneSi", System.Data.OleDb.OleDbType.[Integer], 0, "evDestinazioneSi"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "evNoteUtente"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "evOrdine"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evRisultatoNo", System.Data.OleDb.OleDbType.[Integer], 0, "evRisultatoNo"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evRisultatoSi", System.Data.OleDb.OleDbType.[Integer], 0, "evRisultatoSi"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evTesto", System.Data.OleDb.OleDbType.VarWChar, 0, "evTesto"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evTipo", System.Data.OleDb.OleDbType.VarWChar, 1, "evTipo"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "evTitolo"))
        '
        'OleDbSelectCommand9
        '
        Me.OleDbSelectCommand9.CommandText = "SELECT comCodice, evCommentoNo, evCommentoSi, evDescrizione, evDestinazioneNo, ev" & _
        "DestinazioneSi, evId, evNoteUtente, evOrdine, evRisultatoNo, evRisultatoSi, evTes" & _
        "to, evTipo, evTitolo FROM ElementiValutativi"
        Me.OleDbSelectCommand9.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand9
        '
        Me.OleDbUpdateCommand9.CommandText = "UPDATE ElementiValutativi SET comCodice = ?, evCommentoNo = ?, evCommentoSi = ?, " & _
        "evDescrizione = ?, evDestinazioneNo = ?, evDestinazioneSi = ?, evNoteUtente = ?, " & _
        "evOrdine = ?, evRisultatoNo = ?, evRisultatoSi = ?, evTesto = ?, evTipo = ?, evTi" & _
        "tolo = ? WHERE (comCodice = ?) AND (evId = ?)"
        Me.OleDbUpdateCommand9.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evCommentoNo", System.Data.OleDb.OleDbType.VarWChar, 0, "evCommentoNo"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evCommentoSi", System.Data.OleDb.OleDbType.VarWChar, 0, "evCommentoSi"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "evDescrizione"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evDestinazioneNo", System.Data.OleDb.OleDbType.[Integer], 0, "evDestinazioneNo"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evDestinazioneSi", System.Data.OleDb.OleDbType.[Integer], 0, "evDestinazioneSi"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "evNoteUtente"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "evOrdine"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evRisultatoNo", System.Data.OleDb.OleDbType.[Integer], 0, "evRisultatoNo"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evRisultatoSi", System.Data.OleDb.OleDbType.[Integer], 0, "evRisultatoSi"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evTesto", System.Data.OleDb.OleDbType.VarWChar, 0, "evTesto"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evTipo", System.Data.OleDb.OleDbType.VarWChar, 1, "evTipo"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("evTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "evTitolo"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_evId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "evId", System.Data.DataRowVersion.Original, Nothing))
        '
        'daEsempi
        '
        Me.daEsempi.DeleteCommand = Me.OleDbDeleteCommand10
        Me.daEsempi.InsertCommand = Me.OleDbInsertCommand10
        Me.daEsempi.SelectCommand = Me.OleDbSelectCommand10
        Me.daEsempi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Esempi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("comCodice", "comCodice"), New System.Data.Common.DataColumnMapping("esDescrizioneA", "esDescrizioneA"), New System.Data.Common.DataColumnMapping("esDescrizioneB", "esDescrizioneB"), New System.Data.Common.DataColumnMapping("esDescrizioneC", "esDescrizioneC"), New System.Data.Common.DataColumnMapping("esId", "esId"), New System.Data.Common.DataColumnMapping("esTipo", "esTipo"), New System.Data.Common.DataColumnMapping("esTitolo", "esTitolo"), New System.Data.Common.DataColumnMapping("esOrdine", "esOrdine")})})
        Me.daEsempi.UpdateCommand = Me.OleDbUpdateCommand10
        '
        'OleDbDeleteCommand10
        '
        Me.OleDbDeleteCommand10.CommandText = "DELETE FROM Esempi WHERE (comCodice = ?) AND (esId = ?)"
        Me.OleDbDeleteCommand10.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_esId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "esId", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand10
        '
        Me.OleDbInsertCommand10.CommandText = "INSERT INTO Esempi(comCodice, esDescrizioneA, esDescrizioneB, esDescrizioneC, es" & _
        "Tipo, esTitolo, esOrdine) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand10.Connection = Me.cnnModulo
        Me.OleDbInsertCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbInsertCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("esDescrizioneA", System.Data.OleDb.OleDbType.VarWChar, 0, "esDescrizioneA"))
        Me.OleDbInsertCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("esDescrizioneB", System.Data.OleDb.OleDbType.VarWChar, 0, "esDescrizioneB"))
        Me.OleDbInsertCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("esDescrizioneC", System.Data.OleDb.OleDbType.VarWChar, 0, "esDescrizioneC"))
        Me.OleDbInsertCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("esTipo", System.Data.OleDb.OleDbType.VarWChar, 1, "esTipo"))
        Me.OleDbInsertCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("esTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "esTitolo"))
        Me.OleDbInsertCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("esOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "esOrdine"))
        '
        'OleDbSelectCommand10
        '
        Me.OleDbSelectCommand10.CommandText = "SELECT comCodice, esDescrizioneA, esDescrizioneB, esDescrizioneC, esId, esTipo, e" & _
        "sTitolo, esOrdine FROM Esempi"
        Me.OleDbSelectCommand10.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand10
        '
        Me.OleDbUpdateCommand10.CommandText = "UPDATE Esempi SET comCodice = ?, esDescrizioneA = ?, esDescrizioneB = ?, esDescri" & _
        "zioneC = ?, esTipo = ?, esTitolo = ?, esOrdine = ? WHERE (comCodice = ?) AND (esI" & _
        "d = ?)"
        Me.OleDbUpdateCommand10.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbUpdateCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("esDescrizioneA", System.Data.OleDb.OleDbType.VarWChar, 0, "esDescrizioneA"))
        Me.OleDbUpdateCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("esDescrizioneB", System.Data.OleDb.OleDbType.VarWChar, 0, "esDescrizioneB"))
        Me.OleDbUpdateCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("esDescrizioneC", System.Data.OleDb.OleDbType.VarWChar, 0, "esDescrizioneC"))
        Me.OleDbUpdateCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("esTipo", System.Data.OleDb.OleDbType.VarWChar, 1, "esTipo"))
        Me.OleDbUpdateCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("esTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "esTitolo"))
        Me.OleDbUpdateCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("esOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "esOrdine"))
        Me.OleDbUpdateCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand10.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_esId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "esId", System.Data.DataRowVersion.Original, Nothing))
        '
        'daNorme
        '
        Me.daNorme.DeleteCommand = Me.OleDbDeleteCommand11
        Me.daNorme.InsertCommand = Me.OleDbInsertCommand11
        Me.daNorme.SelectCommand = Me.OleDbSelectCommand11
        Me.daNorme.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Norme", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("norAnno", "norAnno"), New System.Data.Common.DataColumnMapping("norCorrispondenza", "norCorrispondenza"), New System.Data.Common.DataColumnMapping("norDescrizione", "norDescrizione"), New System.Data.Common.DataColumnMapping("norEn", "norEn"), New System.Data.Common.DataColumnMapping("norIso", "norIso"), New System.Data.Common.DataColumnMapping("norNumero", "norNumero"), New System.Data.Common.DataColumnMapping("norRevisione", "norRevisione"), New System.Data.Common.DataColumnMapping("norTipoNorma", "norTipoNorma"), New System.Data.Common.DataColumnMapping("norTitolo", "norTitolo"), New System.Data.Common.DataColumnMapping("norUnicei", "norUnicei"), New System.Data.Common.DataColumnMapping("norOrdinamentoDue", "norOrdinamentoDue"), New System.Data.Common.DataColumnMapping("norOrdinamentoTre", "norOrdinamentoTre"), New System.Data.Common.DataColumnMapping("norOrdinamentoUno", "norOrdinamentoUno")})})
        Me.daNorme.UpdateCommand = Me.OleDbUpdateCommand11
        '
        'daNormeParagrafi
        '
        Me.daNormeParagrafi.DeleteCommand = Me.OleDbDeleteCommand12
        Me.daNormeParagrafi.InsertCommand = Me.OleDbInsertCommand12
        Me.daNormeParagrafi.SelectCommand = Me.OleDbSelectCommand12
        Me.daNormeParagrafi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "NormeParagrafi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("norEn", "norEn"), New System.Data.Common.DataColumnMapping("norIso", "norIso"), New System.Data.Common.DataColumnMapping("norNumero", "norNumero"), New System.Data.Common.DataColumnMapping("norRevisione", "norRevisione"), New System.Data.Common.DataColumnMapping("norUnicei", "norUnicei"), New System.Data.Common.DataColumnMapping("npScopo", "npScopo"), New System.Data.Common.DataColumnMapping("npParagrafo", "npParagrafo")})})
        Me.daNormeParagrafi.UpdateCommand = Me.OleDbUpdateCommand12
        '
        'OleDbDeleteCommand12
        '
        Me.OleDbDeleteCommand12.CommandText = "DELETE FROM NormeParagrafi WHERE (norEn = ?) AND (norIso = ?) AND (norNumero = ?)" & _
        " AND (norRevisione = ?) AND (norUnicei = ?) AND (npParagrafo = ?)"
        Me.OleDbDeleteCommand12.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norEn", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norEn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norIso", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norIso", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norRevisione", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norUnicei", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_npParagrafo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "npParagrafo", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand12
        '
        Me.OleDbInsertCommand12.CommandText = "INSERT INTO NormeParagrafi(norEn, norIso, norNumero, norRevisione, norUnicei, npS" & _
        "copo, npParagrafo) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand12.Connection = Me.cnnModulo
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("norEn", System.Data.OleDb.OleDbType.VarWChar, 255, "norEn"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("norIso", System.Data.OleDb.OleDbType.VarWChar, 255, "norIso"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "norNumero"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, "norRevisione"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, "norUnicei"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("npScopo", System.Data.OleDb.OleDbType.VarWChar, 0, "npScopo"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("npParagrafo", System.Data.OleDb.OleDbType.VarWChar, 255, "npParagrafo"))
        '
        'OleDbSelectCommand12
        '
        Me.OleDbSelectCommand12.CommandText = "SELECT norEn, norIso, norNumero, norRevisione, norUnicei, npScopo, npParagrafo FR" & _
        "OM NormeParagrafi"
        Me.OleDbSelectCommand12.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand12
        '
        Me.OleDbUpdateCommand12.CommandText = "UPDATE NormeParagrafi SET norEn = ?, norIso = ?, norNumero = ?, norRevisione = ?," & _
        " norUnicei = ?, npScopo = ?, npParagrafo = ? WHERE (norEn = ?) AND (norIso = ?) " & _
        "AND (norNumero = ?) AND (norRevisione = ?) AND (norUnicei = ?) AND (npParagrafo " & _
        "= ?)"
        Me.OleDbUpdateCommand12.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("norEn", System.Data.OleDb.OleDbType.VarWChar, 255, "norEn"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("norIso", System.Data.OleDb.OleDbType.VarWChar, 255, "norIso"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "norNumero"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, "norRevisione"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, "norUnicei"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("npScopo", System.Data.OleDb.OleDbType.VarWChar, 0, "npScopo"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("npParagrafo", System.Data.OleDb.OleDbType.VarWChar, 255, "npParagrafo"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norEn", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norEn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norIso", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norIso", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norRevisione", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norUnicei", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_npParagrafo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "npParagrafo", System.Data.DataRowVersion.Original, Nothing))
        '
        'daNormeParagrafi_RequisitiCompilativi
        '
        Me.daNormeParagrafi_RequisitiCompilativi.DeleteCommand = Me.OleDbDeleteCommand13
        Me.daNormeParagrafi_RequisitiCompilativi.InsertCommand = Me.OleDbInsertCommand13
        Me.daNormeParagrafi_RequisitiCompilativi.SelectCommand = Me.OleDbSelectCommand13
        Me.daNormeParagrafi_RequisitiCompilativi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "NormeParagrafi_RequisitiCompilativi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ccNumero", "ccNumero"), New System.Data.Common.DataColumnMapping("norEn", "norEn"), New System.Data.Common.DataColumnMapping("norIso", "norIso"), New System.Data.Common.DataColumnMapping("norNumero", "norNumero"), New System.Data.Common.DataColumnMapping("norRevisione", "norRevisione"), New System.Data.Common.DataColumnMapping("norUnicei", "norUnicei"), New System.Data.Common.DataColumnMapping("npParagrafo", "npParagrafo"), New System.Data.Common.DataColumnMapping("rcNumero", "rcNumero"), New System.Data.Common.DataColumnMapping("sezNumero", "sezNumero")})})
        Me.daNormeParagrafi_RequisitiCompilativi.UpdateCommand = Me.OleDbUpdateCommand13
        '
        'OleDbDeleteCommand13
        '
        Me.OleDbDeleteCommand13.CommandText = "DELETE FROM NormeParagrafi_RequisitiCompilativi WHERE (ccNumero = ?) AND (norEn " & _
        "= ?) AND (norIso = ?) AND (norNumero = ?) AND (norRevisione = ?) AND (norUnicei " & _
        "= ?) AND (npParagrafo = ?) AND (rcNumero = ?) AND (sezNumero = ?)"
        Me.OleDbDeleteCommand13.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ccNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norEn", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norEn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norIso", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norIso", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norRevisione", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norUnicei", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_npParagrafo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "npParagrafo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_rcNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rcNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand13
        '
        Me.OleDbInsertCommand13.CommandText = "INSERT INTO NormeParagrafi_RequisitiCompilativi(ccNumero, norEn, norIso, norNumer" & _
        "o, norRevisione, norUnicei, npParagrafo, rcNumero, sezNumero) VALUES (?, ?, ?, ?," & _
        " ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand13.Connection = Me.cnnModulo
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "ccNumero"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("norEn", System.Data.OleDb.OleDbType.VarWChar, 255, "norEn"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("norIso", System.Data.OleDb.OleDbType.VarWChar, 255, "norIso"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "norNumero"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, "norRevisione"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, "norUnicei"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("npParagrafo", System.Data.OleDb.OleDbType.VarWChar, 255, "npParagrafo"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "rcNumero"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        '
        'OleDbSelectCommand13
        '
        Me.OleDbSelectCommand13.CommandText = "SELECT ccNumero, norEn, norIso, norNumero, norRevisione, norUnicei, npParagrafo, " & _
        "rcNumero, sezNumero FROM NormeParagrafi_RequisitiCompilativi"
        Me.OleDbSelectCommand13.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand13
        '
        Me.OleDbUpdateCommand13.CommandText = "UPDATE NormeParagrafi_RequisitiCompilativi SET ccNumero = ?, norEn = ?, norIso = " & _
        "?, norNumero = ?, norRevisione = ?, norUnicei = ?, npParagrafo = ?, rcNumero = ?," & _
        " sezNumero = ? WHERE (ccNumero = ?) AND (norEn = ?) AND (norIso = ?) AND (norNume" & _
        "ro = ?) AND (norRevisione = ?) AND (norUnicei = ?) AND (npParagrafo = ?) AND (rcN" & _
        "umero = ?) AND (sezNumero = ?)"
        Me.OleDbUpdateCommand13.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "ccNumero"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("norEn", System.Data.OleDb.OleDbType.VarWChar, 255, "norEn"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("norIso", System.Data.OleDb.OleDbType.VarWChar, 255, "norIso"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "norNumero"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, "norRevisione"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, "norUnicei"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("npParagrafo", System.Data.OleDb.OleDbType.VarWChar, 255, "npParagrafo"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "rcNumero"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ccNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norEn", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norEn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norIso", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norIso", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norRevisione", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norUnicei", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_npParagrafo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "npParagrafo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_rcNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rcNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'daNormeParagrafi_RequisitiValutativi
        '
        Me.daNormeParagrafi_RequisitiValutativi.DeleteCommand = Me.OleDbDeleteCommand14
        Me.daNormeParagrafi_RequisitiValutativi.InsertCommand = Me.OleDbInsertCommand14
        Me.daNormeParagrafi_RequisitiValutativi.SelectCommand = Me.OleDbSelectCommand14
        Me.daNormeParagrafi_RequisitiValutativi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "NormeParagrafi_RequisitiValutativi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("cvNumero", "cvNumero"), New System.Data.Common.DataColumnMapping("norEn", "norEn"), New System.Data.Common.DataColumnMapping("norIso", "norIso"), New System.Data.Common.DataColumnMapping("norNumero", "norNumero"), New System.Data.Common.DataColumnMapping("norRevisione", "norRevisione"), New System.Data.Common.DataColumnMapping("norUnicei", "norUnicei"), New System.Data.Common.DataColumnMapping("npParagrafo", "npParagrafo"), New System.Data.Common.DataColumnMapping("rvNumero", "rvNumero"), New System.Data.Common.DataColumnMapping("sezNumero", "sezNumero")})})
        Me.daNormeParagrafi_RequisitiValutativi.UpdateCommand = Me.OleDbUpdateCommand14
        '
        'OleDbDeleteCommand14
        '
        Me.OleDbDeleteCommand14.CommandText = "DELETE FROM NormeParagrafi_RequisitiValutativi WHERE (cvNumero = ?) AND (norEn =" & _
        " ?) AND (norIso = ?) AND (norNumero = ?) AND (norRevisione = ?) AND (norUnicei =" & _
        " ?) AND (npParagrafo = ?) AND (rvNumero = ?) AND (sezNumero = ?)"
        Me.OleDbDeleteCommand14.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_cvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cvNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norEn", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norEn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norIso", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norIso", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norRevisione", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norUnicei", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_npParagrafo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "npParagrafo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_rvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rvNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand14
        '
        Me.OleDbInsertCommand14.CommandText = "INSERT INTO NormeParagrafi_RequisitiValutativi(cvNumero, norEn, norIso, norNumero" & _
        ", norRevisione, norUnicei, npParagrafo, rvNumero, sezNumero) VALUES (?, ?, ?, ?, " & _
        "?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand14.Connection = Me.cnnModulo
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "cvNumero"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("norEn", System.Data.OleDb.OleDbType.VarWChar, 255, "norEn"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("norIso", System.Data.OleDb.OleDbType.VarWChar, 255, "norIso"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "norNumero"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, "norRevisione"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, "norUnicei"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("npParagrafo", System.Data.OleDb.OleDbType.VarWChar, 255, "npParagrafo"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "rvNumero"))
        Me.OleDbInsertCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        '
        'OleDbSelectCommand14
        '
        Me.OleDbSelectCommand14.CommandText = "SELECT cvNumero, norEn, norIso, norNumero, norRevisione, norUnicei, npParagrafo, " & _
        "rvNumero, sezNumero FROM NormeParagrafi_RequisitiValutativi"
        Me.OleDbSelectCommand14.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand14
        '
        Me.OleDbUpdateCommand14.CommandText = "UPDATE NormeParagrafi_RequisitiValutativi SET cvNumero = ?, norEn = ?, norIso = " & _
        "?, norNumero = ?, norRevisione = ?, norUnicei = ?, npParagrafo = ?, rvNumero = ?," & _
        " sezNumero = ? WHERE (cvNumero = ?) AND (norEn = ?) AND (norIso = ?) AND (norNume" & _
        "ro = ?) AND (norRevisione = ?) AND (norUnicei = ?) AND (npParagrafo = ?) AND (rvN" & _
        "umero = ?) AND (sezNumero = ?)"
        Me.OleDbUpdateCommand14.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "cvNumero"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("norEn", System.Data.OleDb.OleDbType.VarWChar, 255, "norEn"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("norIso", System.Data.OleDb.OleDbType.VarWChar, 255, "norIso"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "norNumero"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, "norRevisione"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, "norUnicei"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("npParagrafo", System.Data.OleDb.OleDbType.VarWChar, 255, "npParagrafo"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "rvNumero"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_cvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cvNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norEn", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norEn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norIso", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norIso", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norRevisione", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norUnicei", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_npParagrafo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "npParagrafo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_rvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rvNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand14.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'daParagrafi
        '
        Me.daParagrafi.DeleteCommand = Me.OleDbDeleteCommand15
        Me.daParagrafi.InsertCommand = Me.OleDbInsertCommand15
        Me.daParagrafi.SelectCommand = Me.OleDbSelectCommand15
        Me.daParagrafi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Paragrafi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ccNumero", "ccNumero"), New System.Data.Common.DataColumnMapping("parAiuto", "parAiuto"), New System.Data.Common.DataColumnMapping("parDescrizione", "parDescrizione"), New System.Data.Common.DataColumnMapping("parEsempio", "parEsempio"), New System.Data.Common.DataColumnMapping("parNoteUtente", "parNoteUtente"), New System.Data.Common.DataColumnMapping("parNumero", "parNumero"), New System.Data.Common.DataColumnMapping("parOrdine", "parOrdine"), New System.Data.Common.DataColumnMapping("parTesto", "parTesto"), New System.Data.Common.DataColumnMapping("parTitolo", "parTitolo"), New System.Data.Common.DataColumnMapping("rcNumero", "rcNumero"), New System.Data.Common.DataColumnMapping("sezNumero", "sezNumero")})})
        Me.daParagrafi.UpdateCommand = Me.OleDbUpdateCommand15
        '
        'OleDbDeleteCommand15
        '
        Me.OleDbDeleteCommand15.CommandText = "DELETE FROM Paragrafi WHERE (ccNumero = ?) AND (parNumero = ?) AND (rcNumero = ?)" & _
        " AND (sezNumero = ?)"
        Me.OleDbDeleteCommand15.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ccNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_parNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "parNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_rcNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rcNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand15
        '
        Me.OleDbInsertCommand15.CommandText = "INSERT INTO Paragrafi(ccNumero, parAiuto, parDescrizione, parEsempio, parNoteUtent" & _
        "e, parNumero, parOrdine, parTesto, parTitolo, rcNumero, sezNumero) VALUES (?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand15.Connection = Me.cnnModulo
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "ccNumero"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parAiuto", System.Data.OleDb.OleDbType.VarWChar, 0, "parAiuto"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "parDescrizione"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parEsempio", System.Data.OleDb.OleDbType.VarWChar, 0, "parEsempio"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "parNoteUtente"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "parNumero"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "parOrdine"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parTesto", System.Data.OleDb.OleDbType.VarWChar, 0, "parTesto"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "parTitolo"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "rcNumero"))
        Me.OleDbInsertCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        '
        'OleDbSelectCommand15
        '
        Me.OleDbSelectCommand15.CommandText = "SELECT ccNumero, parAiuto, parDescrizione, parEsempio, parNoteUtente, parNumero, " & _
        "parOrdine, parTesto, parTitolo, rcNumero, sezNumero FROM Paragrafi"
        Me.OleDbSelectCommand15.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand15
        '
        Me.OleDbUpdateCommand15.CommandText = "UPDATE Paragrafi SET ccNumero = ?, parAiuto = ?, parDescrizione = ?, parEsempio = " & _
        "?, parNoteUtente = ?, parNumero = ?, parOrdine = ?, parTesto = ?, parTitolo = ?, " & _
        "rcNumero = ?, sezNumero = ? WHERE (ccNumero = ?) AND (parNumero = ?) AND (rcNumer" & _
        "o = ?) AND (sezNumero = ?)"
        Me.OleDbUpdateCommand15.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "ccNumero"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parAiuto", System.Data.OleDb.OleDbType.VarWChar, 0, "parAiuto"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "parDescrizione"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parEsempio", System.Data.OleDb.OleDbType.VarWChar, 0, "parEsempio"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "parNoteUtente"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "parNumero"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "parOrdine"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parTesto", System.Data.OleDb.OleDbType.VarWChar, 0, "parTesto"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("parTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "parTitolo"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "rcNumero"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ccNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_parNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "parNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_rcNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rcNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand15.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'daRequisitiCompilativi
        '
        Me.daRequisitiCompilativi.DeleteCommand = Me.OleDbDeleteCommand16
        Me.daRequisitiCompilativi.InsertCommand = Me.OleDbInsertCommand16
        Me.daRequisitiCompilativi.SelectCommand = Me.OleDbSelectCommand16
        Me.daRequisitiCompilativi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "RequisitiCompilativi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ccNumero", "ccNumero"), New System.Data.Common.DataColumnMapping("rcDescrizione", "rcDescrizione"), New System.Data.Common.DataColumnMapping("rcNoteUtente", "rcNoteUtente"), New System.Data.Common.DataColumnMapping("rcNumero", "rcNumero"), New System.Data.Common.DataColumnMapping("rcOrdine", "rcOrdine"), New System.Data.Common.DataColumnMapping("rcTesto", "rcTesto"), New System.Data.Common.DataColumnMapping("rcTitolo", "rcTitolo"), New System.Data.Common.DataColumnMapping("sezNumero", "sezNumero")})})
        Me.daRequisitiCompilativi.UpdateCommand = Me.OleDbUpdateCommand16
        '
        'OleDbDeleteCommand16
        '
        Me.OleDbDeleteCommand16.CommandText = "DELETE FROM RequisitiCompilativi WHERE (ccNumero = ?) AND (rcNumero = ?) AND (se" & _
        "zNumero = ?)"
        Me.OleDbDeleteCommand16.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ccNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_rcNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rcNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand16
        '
        Me.OleDbInsertCommand16.CommandText = "INSERT INTO RequisitiCompilativi(ccNumero, rcDescrizione, rcNoteUtente, rcNumero," & _
        " rcOrdine, rcTesto, rcTitolo, sezNumero) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand16.Connection = Me.cnnModulo
        Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "ccNumero"))
        Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "rcDescrizione"))
        Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "rcNoteUtente"))
        Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "rcNumero"))
        Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "rcOrdine"))
        Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcTesto", System.Data.OleDb.OleDbType.VarWChar, 0, "rcTesto"))
        Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "rcTitolo"))
        Me.OleDbInsertCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        '
        'OleDbSelectCommand16
        '
        Me.OleDbSelectCommand16.CommandText = "SELECT ccNumero, rcDescrizione, rcNoteUtente, rcNumero, rcOrdine, rcTesto, rcTitol" & _
        "o, sezNumero FROM RequisitiCompilativi"
        Me.OleDbSelectCommand16.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand16
        '
        Me.OleDbUpdateCommand16.CommandText = "UPDATE RequisitiCompilativi SET ccNumero = ?, rcDescrizione = ?, rcNoteUtente = ?" & _
        ", rcNumero = ?, rcOrdine = ?, rcTesto = ?, rcTitolo = ?, sezNumero = ? WHERE (ccN" & _
        "umero = ?) AND (rcNumero = ?) AND (sezNumero = ?)"
        Me.OleDbUpdateCommand16.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "ccNumero"))
        Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "rcDescrizione"))
        Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "rcNoteUtente"))
        Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "rcNumero"))
        Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "rcOrdine"))
        Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcTesto", System.Data.OleDb.OleDbType.VarWChar, 0, "rcTesto"))
        Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("rcTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "rcTitolo"))
        Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ccNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ccNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_rcNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rcNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand16.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'daRequisitiValutativi
        '
        Me.daRequisitiValutativi.DeleteCommand = Me.OleDbDeleteCommand17
        Me.daRequisitiValutativi.InsertCommand = Me.OleDbInsertCommand17
        Me.daRequisitiValutativi.SelectCommand = Me.OleDbSelectCommand17
        Me.daRequisitiValutativi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "RequisitiValutativi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("cvNumero", "cvNumero"), New System.Data.Common.DataColumnMapping("rvDescrizione", "rvDescrizione"), New System.Data.Common.DataColumnMapping("rvNoteUtente", "rvNoteUtente"), New System.Data.Common.DataColumnMapping("rvNumero", "rvNumero"), New System.Data.Common.DataColumnMapping("rvOrdine", "rvOrdine"), New System.Data.Common.DataColumnMapping("rvTesto", "rvTesto"), New System.Data.Common.DataColumnMapping("rvTitolo", "rvTitolo"), New System.Data.Common.DataColumnMapping("sezNumero", "sezNumero")})})
        Me.daRequisitiValutativi.UpdateCommand = Me.OleDbUpdateCommand17
        '
        'OleDbDeleteCommand17
        '
        Me.OleDbDeleteCommand17.CommandText = "DELETE FROM RequisitiValutativi WHERE (cvNumero = ?) AND (rvNumero = ?) AND (sezN" & _
        "umero = ?)"
        Me.OleDbDeleteCommand17.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_cvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cvNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_rvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rvNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand17
        '
        Me.OleDbInsertCommand17.CommandText = "INSERT INTO RequisitiValutativi(cvNumero, rvDescrizione, rvNoteUtente, rvNumero, " & _
        "rvOrdine, rvTesto, rvTitolo, sezNumero) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand17.Connection = Me.cnnModulo
        Me.OleDbInsertCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "cvNumero"))
        Me.OleDbInsertCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "rvDescrizione"))
        Me.OleDbInsertCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "rvNoteUtente"))
        Me.OleDbInsertCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "rvNumero"))
        Me.OleDbInsertCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "rvOrdine"))
        Me.OleDbInsertCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvTesto", System.Data.OleDb.OleDbType.VarWChar, 0, "rvTesto"))
        Me.OleDbInsertCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "rvTitolo"))
        Me.OleDbInsertCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        '
        'OleDbSelectCommand17
        '
        Me.OleDbSelectCommand17.CommandText = "SELECT cvNumero, rvDescrizione, rvNoteUtente, rvNumero, rvOrdine, rvTesto, rvTitol" & _
        "o, sezNumero FROM RequisitiValutativi"
        Me.OleDbSelectCommand17.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand17
        '
        Me.OleDbUpdateCommand17.CommandText = "UPDATE RequisitiValutativi SET cvNumero = ?, rvDescrizione = ?, rvNoteUtente = ?," & _
        " rvNumero = ?, rvOrdine = ?, rvTesto = ?, rvTitolo = ?, sezNumero = ? WHERE (cvNu" & _
        "mero = ?) AND (rvNumero = ?) AND (sezNumero = ?)"
        Me.OleDbUpdateCommand17.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("cvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "cvNumero"))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "rvDescrizione"))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "rvNoteUtente"))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "rvNumero"))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "rvOrdine"))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvTesto", System.Data.OleDb.OleDbType.VarWChar, 0, "rvTesto"))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("rvTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "rvTitolo"))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_cvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cvNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_rvNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rvNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand17.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'daRisposteMultiple
        '
        Me.daRisposteMultiple.DeleteCommand = Me.OleDbDeleteCommand18
        Me.daRisposteMultiple.InsertCommand = Me.OleDbInsertCommand18
        Me.daRisposteMultiple.SelectCommand = Me.OleDbSelectCommand18
        Me.daRisposteMultiple.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "RisposteMultiple", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("comCodice", "comCodice"), New System.Data.Common.DataColumnMapping("emId", "emId"), New System.Data.Common.DataColumnMapping("evId", "evId"), New System.Data.Common.DataColumnMapping("rmDescrizione", "rmDescrizione"), New System.Data.Common.DataColumnMapping("rmId", "rmId"), New System.Data.Common.DataColumnMapping("rmNoteUtente", "rmNoteUtente"), New System.Data.Common.DataColumnMapping("rmOrdine", "rmOrdine"), New System.Data.Common.DataColumnMapping("rmTitolo", "rmTitolo")})})
        Me.daRisposteMultiple.UpdateCommand = Me.OleDbUpdateCommand18
        '
        'OleDbDeleteCommand18
        '
        Me.OleDbDeleteCommand18.CommandText = "DELETE FROM RisposteMultiple WHERE (comCodice = ?) AND (emId = ?) AND (evId = ?) " & _
        "AND (rmId = ?)"
        Me.OleDbDeleteCommand18.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_emId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "emId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_evId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "evId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_rmId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rmId", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand18
        '
        Me.OleDbInsertCommand18.CommandText = "INSERT INTO RisposteMultiple(comCodice, emId, evId, rmDescrizione, rmNoteUtente, r" & _
        "mOrdine, rmTitolo) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand18.Connection = Me.cnnModulo
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("emId", System.Data.OleDb.OleDbType.[Integer], 0, "emId"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("evId", System.Data.OleDb.OleDbType.[Integer], 0, "evId"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("rmDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "rmDescrizione"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("rmNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "rmNoteUtente"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("rmOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "rmOrdine"))
        Me.OleDbInsertCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("rmTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "rmTitolo"))
        '
        'OleDbSelectCommand18
        '
        Me.OleDbSelectCommand18.CommandText = "SELECT comCodice, emId, evId, rmDescrizione, rmId, rmNoteUtente, rmOrdine, rmTitol" & _
        "o FROM RisposteMultiple"
        Me.OleDbSelectCommand18.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand18
        '
        Me.OleDbUpdateCommand18.CommandText = "UPDATE RisposteMultiple SET comCodice = ?, emId = ?, evId = ?, rmDescrizione = ?, " & _
        "rmNoteUtente = ?, rmOrdine = ?, rmTitolo = ? WHERE (comCodice = ?) AND (emId = ?)" & _
        " AND (evId = ?) AND (rmId = ?)"
        Me.OleDbUpdateCommand18.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, "comCodice"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("emId", System.Data.OleDb.OleDbType.[Integer], 0, "emId"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("evId", System.Data.OleDb.OleDbType.[Integer], 0, "evId"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("rmDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "rmDescrizione"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("rmNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "rmNoteUtente"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("rmOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "rmOrdine"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("rmTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "rmTitolo"))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_comCodice", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comCodice", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_emId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "emId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_evId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "evId", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand18.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_rmId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rmId", System.Data.DataRowVersion.Original, Nothing))
        '
        'daSezioni
        '
        Me.daSezioni.DeleteCommand = Me.OleDbDeleteCommand19
        Me.daSezioni.InsertCommand = Me.OleDbInsertCommand19
        Me.daSezioni.SelectCommand = Me.OleDbSelectCommand19
        Me.daSezioni.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Sezioni", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("sezDescrizione", "sezDescrizione"), New System.Data.Common.DataColumnMapping("sezNoteUtente", "sezNoteUtente"), New System.Data.Common.DataColumnMapping("sezNumero", "sezNumero"), New System.Data.Common.DataColumnMapping("sezOrdine", "sezOrdine"), New System.Data.Common.DataColumnMapping("sezStampabile", "sezStampabile"), New System.Data.Common.DataColumnMapping("sezTipo", "sezTipo"), New System.Data.Common.DataColumnMapping("sezTitolo", "sezTitolo")})})
        Me.daSezioni.UpdateCommand = Me.OleDbUpdateCommand19
        '
        'OleDbDeleteCommand19
        '
        Me.OleDbDeleteCommand19.CommandText = "DELETE FROM Sezioni WHERE (sezNumero = ?)"
        Me.OleDbDeleteCommand19.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand19
        '
        Me.OleDbInsertCommand19.CommandText = "INSERT INTO Sezioni(sezDescrizione, sezNoteUtente, sezNumero, sezOrdine, sezStampa" & _
        "bile, sezTipo, sezTitolo) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand19.Connection = Me.cnnModulo
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "sezDescrizione"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNoteUtente"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "sezOrdine"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezStampabile", System.Data.OleDb.OleDbType.[Boolean], 2, "sezStampabile"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezTipo", System.Data.OleDb.OleDbType.VarWChar, 1, "sezTipo"))
        Me.OleDbInsertCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "sezTitolo"))
        '
        'OleDbSelectCommand19
        '
        Me.OleDbSelectCommand19.CommandText = "SELECT sezDescrizione, sezNoteUtente, sezNumero, sezOrdine, sezStampabile, sezTipo" & _
        ", sezTitolo FROM Sezioni"
        Me.OleDbSelectCommand19.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand19
        '
        Me.OleDbUpdateCommand19.CommandText = "UPDATE Sezioni SET sezDescrizione = ?, sezNoteUtente = ?, sezNumero = ?, sezOrdine" & _
        " = ?, sezStampabile = ?, sezTipo = ?, sezTitolo = ? WHERE (sezNumero = ?)"
        Me.OleDbUpdateCommand19.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "sezDescrizione"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNoteUtente", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNoteUtente"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "sezNumero"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezOrdine", System.Data.OleDb.OleDbType.[Integer], 0, "sezOrdine"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezStampabile", System.Data.OleDb.OleDbType.[Boolean], 2, "sezStampabile"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezTipo", System.Data.OleDb.OleDbType.VarWChar, 1, "sezTipo"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("sezTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "sezTitolo"))
        Me.OleDbUpdateCommand19.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_sezNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sezNumero", System.Data.DataRowVersion.Original, Nothing))
        '
        'dsModulo
        '
        Me.dsModulo.DataSetName = "XModulo"
        Me.dsModulo.Locale = New System.Globalization.CultureInfo("it-IT")
        '
        'daVariabili
        '
        Me.daVariabili.DeleteCommand = Me.OleDbDeleteCommand20
        Me.daVariabili.InsertCommand = Me.OleDbInsertCommand20
        Me.daVariabili.SelectCommand = Me.OleDbSelectCommand20
        Me.daVariabili.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Variabili", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("varValore", "varValore"), New System.Data.Common.DataColumnMapping("varVariabile", "varVariabile")})})
        Me.daVariabili.UpdateCommand = Me.OleDbUpdateCommand20
        '
        'OleDbDeleteCommand20
        '
        Me.OleDbDeleteCommand20.CommandText = "DELETE FROM Variabili WHERE (varVariabile = ?)"
        Me.OleDbDeleteCommand20.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_varVariabile", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "varVariabile", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand20
        '
        Me.OleDbInsertCommand20.CommandText = "INSERT INTO Variabili(varValore, varVariabile) VALUES (?, ?)"
        Me.OleDbInsertCommand20.Connection = Me.cnnModulo
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("varValore", System.Data.OleDb.OleDbType.VarWChar, 0, "varValore"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("varVariabile", System.Data.OleDb.OleDbType.VarWChar, 255, "varVariabile"))
        '
        'OleDbSelectCommand20
        '
        Me.OleDbSelectCommand20.CommandText = "SELECT varValore, varVariabile FROM Variabili"
        Me.OleDbSelectCommand20.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand20
        '
        Me.OleDbUpdateCommand20.CommandText = "UPDATE Variabili SET varValore = ?, varVariabile = ? WHERE (varVariabile = ?)"
        Me.OleDbUpdateCommand20.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("varValore", System.Data.OleDb.OleDbType.VarWChar, 0, "varValore"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("varVariabile", System.Data.OleDb.OleDbType.VarWChar, 255, "varVariabile"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_varVariabile", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "varVariabile", System.Data.DataRowVersion.Original, Nothing))
        '
        'daDatiModulo
        '
        Me.daDatiModulo.DeleteCommand = Me.OleDbDeleteCommand21
        Me.daDatiModulo.InsertCommand = Me.OleDbInsertCommand21
        Me.daDatiModulo.SelectCommand = Me.OleDbSelectCommand21
        Me.daDatiModulo.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "DatiModulo", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("dmData", "dmData"), New System.Data.Common.DataColumnMapping("dmId", "dmId"), New System.Data.Common.DataColumnMapping("dmLingua", "dmLingua"), New System.Data.Common.DataColumnMapping("dmNote", "dmNote"), New System.Data.Common.DataColumnMapping("dmSchema", "dmSchema"), New System.Data.Common.DataColumnMapping("dmSoftware", "dmSoftware"), New System.Data.Common.DataColumnMapping("dmTipo", "dmTipo"), New System.Data.Common.DataColumnMapping("dmVersione", "dmVersione"), New System.Data.Common.DataColumnMapping("dmSottoversione", "dmSottoversione")})})
        Me.daDatiModulo.UpdateCommand = Me.OleDbUpdateCommand21
        '
        'OleDbDeleteCommand21
        '
        Me.OleDbDeleteCommand21.CommandText = "DELETE FROM DatiModulo WHERE (dmId = ?)"
        Me.OleDbDeleteCommand21.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_dmId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "dmId", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand21
        '
        Me.OleDbInsertCommand21.CommandText = "INSERT INTO DatiModulo(dmData, dmLingua, dmNote, dmSchema, dmSoftware, dmTipo, dm" & _
        "Versione, dmSottoversione) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand21.Connection = Me.cnnModulo
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmData", System.Data.OleDb.OleDbType.VarWChar, 255, "dmData"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmLingua", System.Data.OleDb.OleDbType.VarWChar, 255, "dmLingua"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmNote", System.Data.OleDb.OleDbType.VarWChar, 255, "dmNote"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmSchema", System.Data.OleDb.OleDbType.[Integer], 0, "dmSchema"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmSoftware", System.Data.OleDb.OleDbType.VarWChar, 255, "dmSoftware"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmTipo", System.Data.OleDb.OleDbType.VarWChar, 255, "dmTipo"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmVersione", System.Data.OleDb.OleDbType.[Integer], 0, "dmVersione"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmSottoversione", System.Data.OleDb.OleDbType.[Integer], 0, "dmSottoversione"))
        '
        'OleDbSelectCommand21
        '
        Me.OleDbSelectCommand21.CommandText = "SELECT dmData, dmId, dmLingua, dmNote, dmSchema, dmSoftware, dmTipo, dmVersione, " & _
        "dmSottoversione FROM DatiModulo"
        Me.OleDbSelectCommand21.Connection = Me.cnnModulo
        '
        'OleDbUpdateCommand21
        '
        Me.OleDbUpdateCommand21.CommandText = "UPDATE DatiModulo SET dmData = ?, dmLingua = ?, dmNote = ?, dmSchema = ?, dmSoftwa" & _
        "re = ?, dmTipo = ?, dmVersione = ?, dmSottoversione = ? WHERE (dmId = ?)"
        Me.OleDbUpdateCommand21.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmData", System.Data.OleDb.OleDbType.VarWChar, 255, "dmData"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmLingua", System.Data.OleDb.OleDbType.VarWChar, 255, "dmLingua"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmNote", System.Data.OleDb.OleDbType.VarWChar, 255, "dmNote"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmSchema", System.Data.OleDb.OleDbType.[Integer], 0, "dmSchema"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmSoftware", System.Data.OleDb.OleDbType.VarWChar, 255, "dmSoftware"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmTipo", System.Data.OleDb.OleDbType.VarWChar, 255, "dmTipo"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmVersione", System.Data.OleDb.OleDbType.[Integer], 0, "dmVersione"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("dmSottoversione", System.Data.OleDb.OleDbType.[Integer], 0, "dmSottoversione"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_dmId", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "dmId", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbSelectCommand11
        '
        Me.OleDbSelectCommand11.CommandText = "SELECT norAnno, norCorrispondenza, norDescrizione, norEn, norIso, norNumero, norR" & _
        "evisione, norTipoNorma, norTitolo, norUnicei, norOrdinamentoDue, norOrdinamentoTr" & _
        "e, norOrdinamentoUno FROM Norme"
        Me.OleDbSelectCommand11.Connection = Me.cnnModulo
        '
        'OleDbInsertCommand11
        '
        Me.OleDbInsertCommand11.CommandText = "INSERT INTO Norme(norAnno, norCorrispondenza, norDescrizione, norEn, norIso, norN" & _
        "umero, norRevisione, norTipoNorma, norTitolo, norUnicei, norOrdinamentoDue, norOr" & _
        "dinamentoTre, norOrdinamentoUno) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand11.Connection = Me.cnnModulo
        Me.OleDbInsertCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norAnno", System.Data.OleDb.OleDbType.VarWChar, 255, "norAnno"))
        Me.OleDbInsertCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norCorrispondenza", System.Data.OleDb.OleDbType.VarWChar, 255, "norCorrispondenza"))
        Me.OleDbInsertCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "norDescrizione"))
        Me.OleDbInsertCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norEn", System.Data.OleDb.OleDbType.VarWChar, 255, "norEn"))
        Me.OleDbInsertCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norIso", System.Data.OleDb.OleDbType.VarWChar, 255, "norIso"))
        Me.OleDbInsertCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "norNumero"))
        Me.OleDbInsertCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, "norRevisione"))
        Me.OleDbInsertCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norTipoNorma", System.Data.OleDb.OleDbType.VarWChar, 255, "norTipoNorma"))
        Me.OleDbInsertCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "norTitolo"))
        Me.OleDbInsertCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, "norUnicei"))
        Me.OleDbInsertCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norOrdinamentoDue", System.Data.OleDb.OleDbType.VarWChar, 255, "norOrdinamentoDue"))
        Me.OleDbInsertCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norOrdinamentoTre", System.Data.OleDb.OleDbType.VarWChar, 255, "norOrdinamentoTre"))
        Me.OleDbInsertCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norOrdinamentoUno", System.Data.OleDb.OleDbType.VarWChar, 255, "norOrdinamentoUno"))
        '
        'OleDbUpdateCommand11
        '
        Me.OleDbUpdateCommand11.CommandText = "UPDATE Norme SET norAnno = ?, norCorrispondenza = ?, norDescrizione = ?, norEn = " & _
        "?, norIso = ?, norNumero = ?, norRevisione = ?, norTipoNorma = ?, norTitolo = ?, " & _
        "norUnicei = ?, norOrdinamentoDue = ?, norOrdinamentoTre = ?, norOrdinamentoUno = " & _
        "? WHERE (norEn = ?) AND (norIso = ?) AND (norNumero = ?) AND (norRevisione = ?) A" & _
        "ND (norUnicei = ?) AND (norAnno = ? OR ? IS NULL AND norAnno IS NULL) AND (norCor" & _
        "rispondenza = ? OR ? IS NULL AND norCorrispondenza IS NULL) AND (norOrdinamentoDu" & _
        "e = ? OR ? IS NULL AND norOrdinamentoDue IS NULL) AND (norOrdinamentoTre = ? OR ?" & _
        " IS NULL AND norOrdinamentoTre IS NULL) AND (norOrdinamentoUno = ? OR ? IS NULL A" & _
        "ND norOrdinamentoUno IS NULL) AND (norTipoNorma = ? OR ? IS NULL AND norTipoNorma" & _
        " IS NULL)"
        Me.OleDbUpdateCommand11.Connection = Me.cnnModulo
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norAnno", System.Data.OleDb.OleDbType.VarWChar, 255, "norAnno"))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norCorrispondenza", System.Data.OleDb.OleDbType.VarWChar, 255, "norCorrispondenza"))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norDescrizione", System.Data.OleDb.OleDbType.VarWChar, 0, "norDescrizione"))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norEn", System.Data.OleDb.OleDbType.VarWChar, 255, "norEn"))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norIso", System.Data.OleDb.OleDbType.VarWChar, 255, "norIso"))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, "norNumero"))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, "norRevisione"))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norTipoNorma", System.Data.OleDb.OleDbType.VarWChar, 255, "norTipoNorma"))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norTitolo", System.Data.OleDb.OleDbType.VarWChar, 0, "norTitolo"))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, "norUnicei"))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norOrdinamentoDue", System.Data.OleDb.OleDbType.VarWChar, 255, "norOrdinamentoDue"))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norOrdinamentoTre", System.Data.OleDb.OleDbType.VarWChar, 255, "norOrdinamentoTre"))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("norOrdinamentoUno", System.Data.OleDb.OleDbType.VarWChar, 255, "norOrdinamentoUno"))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norEn", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norEn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norIso", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norIso", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norRevisione", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norUnicei", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norAnno", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norAnno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norAnno1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norAnno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norCorrispondenza", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norCorrispondenza", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norCorrispondenza1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norCorrispondenza", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norOrdinamentoDue", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norOrdinamentoDue", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norOrdinamentoDue1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norOrdinamentoDue", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norOrdinamentoTre", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norOrdinamentoTre", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norOrdinamentoTre1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norOrdinamentoTre", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norOrdinamentoUno", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norOrdinamentoUno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norOrdinamentoUno1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norOrdinamentoUno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norTipoNorma", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norTipoNorma", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norTipoNorma1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norTipoNorma", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand11
        '
        Me.OleDbDeleteCommand11.CommandText = "DELETE FROM Norme WHERE (norEn = ?) AND (norIso = ?) AND (norNumero = ?) AND (nor" & _
        "Revisione = ?) AND (norUnicei = ?) AND (norAnno = ? OR ? IS NULL AND norAnno IS " & _
        "NULL) AND (norCorrispondenza = ? OR ? IS NULL AND norCorrispondenza IS NULL) AND" & _
        " (norOrdinamentoDue = ? OR ? IS NULL AND norOrdinamentoDue IS NULL) AND (norOrdin" & _
        "amentoTre = ? OR ? IS NULL AND norOrdinamentoTre IS NULL) AND (norOrdinamentoUno " & _
        "= ? OR ? IS NULL AND norOrdinamentoUno IS NULL) AND (norTipoNorma = ? OR ? IS NUL" & _
        "L AND norTipoNorma IS NULL)"
        Me.OleDbDeleteCommand11.Connection = Me.cnnModulo
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norEn", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norEn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norIso", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norIso", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norNumero", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norNumero", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norRevisione", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norRevisione", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norUnicei", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norUnicei", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norAnno", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norAnno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norAnno1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norAnno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norCorrispondenza", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norCorrispondenza", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norCorrispondenza1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norCorrispondenza", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norOrdinamentoDue", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norOrdinamentoDue", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norOrdinamentoDue1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norOrdinamentoDue", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norOrdinamentoTre", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norOrdinamentoTre", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norOrdinamentoTre1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norOrdinamentoTre", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norOrdinamentoUno", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norOrdinamentoUno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norOrdinamentoUno1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norOrdinamentoUno", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norTipoNorma", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norTipoNorma", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand11.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_norTipoNorma1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "norTipoNorma", System.Data.DataRowVersion.Original, Nothing))
        CType(Me.dsModulo, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
