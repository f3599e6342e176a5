Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "XModulo"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/XModulo.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("it-IT")
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAllegati = New AllegatiDataTable()
        MyBase.Tables.Add(Me.tableAllegati)
        Me.tableCapitoliCompilativi = New CapitoliCompilativiDataTable()
        MyBase.Tables.Add(Me.tableCapitoliCompilativi)
        Me.tableCapitoliValutativi = New CapitoliValutativiDataTable()
        MyBase.Tables.Add(Me.tableCapitoliValutativi)
        Me.tableCommi = New CommiDataTable()
        MyBase.Tables.Add(Me.tableCommi)
        Me.tableElementiCompilativi = New ElementiCompilativiDataTable()
        MyBase.Tables.Add(Me.tableElementiCompilativi)
        Me.tableElementiMultipli = New ElementiMultipliDataTable()
        MyBase.Tables.Add(Me.tableElementiMultipli)
        Me.tableElementiValutativi = New ElementiValutativiDataTable()
        MyBase.Tables.Add(Me.tableElementiValutativi)
        Me.tableNormeParagrafi = New NormeParagrafiDataTable()
        MyBase.Tables.Add(Me.tableNormeParagrafi)
        Me.tableNormeParagrafi_RequisitiCompilativi = New NormeParagrafi_RequisitiCompilativiDataTable()
        MyBase.Tables.Add(Me.tableNormeParagrafi_RequisitiCompilativi)
        Me.tableNormeParagrafi_RequisitiValutativi = New NormeParagrafi_RequisitiValutativiDataTable()
        MyBase.Tables.Add(Me.tableNormeParagrafi_RequisitiValutativi)
        Me.tableRequisitiCompilativi = New RequisitiCompilativiDataTable()
        MyBase.Tables.Add(Me.tableRequisitiCompilativi)
        Me.tableRequisitiValutativi = New RequisitiValutativiDataTable()
        MyBase.Tables.Add(Me.tableRequisitiValutativi)
        Me.tableRisposteMultiple = New RisposteMultipleDataTable()
        MyBase.Tables.Add(Me.tableRisposteMultiple)
        Me.tableSezioni = New SezioniDataTable()
        MyBase.Tables.Add(Me.tableSezioni)
        Me.tableParagrafi = New ParagrafiDataTable()
        MyBase.Tables.Add(Me.tableParagrafi)
        Me.tableAiutiCompilativi = New AiutiCompilativiDataTable()
        MyBase.Tables.Add(Me.tableAiutiCompilativi)
        Me.tableAiutiValutativi = New AiutiValutativiDataTable()
        MyBase.Tables.Add(Me.tableAiutiValutativi)
        Me.tableEsempi = New EsempiDataTable()
        MyBase.Tables.Add(Me.tableEsempi)
        Me.tableVariabili = New VariabiliDataTable()
        MyBase.Tables.Add(Me.tableVariabili)
        Me.tableDatiModulo = New DatiModuloDataTable()
        MyBase.Tables.Add(Me.tableDatiModulo)
        Me.tableNorme = New NormeDataTable()
        MyBase.Tables.Add(Me.tableNorme)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("CommiAllegati", New Global.System.Data.DataColumn() {Me.tableCommi.comCodiceColumn}, New Global.System.Data.DataColumn() {Me.tableAllegati.comCodiceColumn})
        Me.tableAllegati.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("SezioniCapitoliCompilativi", New Global.System.Data.DataColumn() {Me.tableSezioni.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableCapitoliCompilativi.sezNumeroColumn})
        Me.tableCapitoliCompilativi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("SezioniCapitoliValutativi", New Global.System.Data.DataColumn() {Me.tableSezioni.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableCapitoliValutativi.sezNumeroColumn})
        Me.tableCapitoliValutativi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RequisitiValutativiCommi", New Global.System.Data.DataColumn() {Me.tableRequisitiValutativi.cvNumeroColumn, Me.tableRequisitiValutativi.rvNumeroColumn, Me.tableRequisitiValutativi.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableCommi.cvNumeroColumn, Me.tableCommi.rvNumeroColumn, Me.tableCommi.sezNumeroColumn})
        Me.tableCommi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ParagrafiElementiCompilativi", New Global.System.Data.DataColumn() {Me.tableParagrafi.ccNumeroColumn, Me.tableParagrafi.parNumeroColumn, Me.tableParagrafi.rcNumeroColumn, Me.tableParagrafi.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableElementiCompilativi.ccNumeroColumn, Me.tableElementiCompilativi.parNumeroColumn, Me.tableElementiCompilativi.rcNumeroColumn, Me.tableElementiCompilativi.sezNumeroColumn})
        Me.tableElementiCompilativi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ElementiValutativiElementiMultipli", New Global.System.Data.DataColumn() {Me.tableElementiValutativi.comCodiceColumn, Me.tableElementiValutativi.evIdColumn}, New Global.System.Data.DataColumn() {Me.tableElementiMultipli.comCodiceColumn, Me.tableElementiMultipli.evIdColumn})
        Me.tableElementiMultipli.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CommiElementiValutativi", New Global.System.Data.DataColumn() {Me.tableCommi.comCodiceColumn}, New Global.System.Data.DataColumn() {Me.tableElementiValutativi.comCodiceColumn})
        Me.tableElementiValutativi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NormeNormeParagrafi", New Global.System.Data.DataColumn() {Me.tableNorme.norEnColumn, Me.tableNorme.norIsoColumn, Me.tableNorme.norNumeroColumn, Me.tableNorme.norRevisioneColumn, Me.tableNorme.norUniceiColumn}, New Global.System.Data.DataColumn() {Me.tableNormeParagrafi.norEnColumn, Me.tableNormeParagrafi.norIsoColumn, Me.tableNormeParagrafi.norNumeroColumn, Me.tableNormeParagrafi.norRevisioneColumn, Me.tableNormeParagrafi.norUniceiColumn})
        Me.tableNormeParagrafi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NormeParagrafiNormeParagrafi_RequisitiCompilativi", New Global.System.Data.DataColumn() {Me.tableNormeParagrafi.norEnColumn, Me.tableNormeParagrafi.norIsoColumn, Me.tableNormeParagrafi.norNumeroColumn, Me.tableNormeParagrafi.norRevisioneColumn, Me.tableNormeParagrafi.norUniceiColumn, Me.tableNormeParagrafi.npParagrafoColumn}, New Global.System.Data.DataColumn() {Me.tableNormeParagrafi_RequisitiCompilativi.norEnColumn, Me.tableNormeParagrafi_RequisitiCompilativi.norIsoColumn, Me.tableNormeParagrafi_RequisitiCompilativi.norNumeroColumn, Me.tableNormeParagrafi_RequisitiCompilativi.norRevisioneColumn, Me.tableNormeParagrafi_RequisitiCompilativi.norUniceiColumn, Me.tableNormeParagrafi_RequisitiCompilativi.npParagrafoColumn})
        Me.tableNormeParagrafi_RequisitiCompilativi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RequisitiCompilativiNormeParagrafi_RequisitiCompilativi", New Global.System.Data.DataColumn() {Me.tableRequisitiCompilativi.ccNumeroColumn, Me.tableRequisitiCompilativi.rcNumeroColumn, Me.tableRequisitiCompilativi.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableNormeParagrafi_RequisitiCompilativi.ccNumeroColumn, Me.tableNormeParagrafi_RequisitiCompilativi.rcNumeroColumn, Me.tableNormeParagrafi_RequisitiCompilativi.sezNumeroColumn})
        Me.tableNormeParagrafi_RequisitiCompilativi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("NormeParagrafiNormeParagrafi_RequisitiValutativi", New Global.System.Data.DataColumn() {Me.tableNormeParagrafi.norEnColumn, Me.tableNormeParagrafi.norIsoColumn, Me.tableNormeParagrafi.norNumeroColumn, Me.tableNormeParagrafi.norRevisioneColumn, Me.tableNormeParagrafi.norUniceiColumn, Me.tableNormeParagrafi.npParagrafoColumn}, New Global.System.Data.DataColumn() {Me.tableNormeParagrafi_RequisitiValutativi.norEnColumn, Me.tableNormeParagrafi_RequisitiValutativi.norIsoColumn, Me.tableNormeParagrafi_RequisitiValutativi.norNumeroColumn, Me.tableNormeParagrafi_RequisitiValutativi.norRevisioneColumn, Me.tableNormeParagrafi_RequisitiValutativi.norUniceiColumn, Me.tableNormeParagrafi_RequisitiValutativi.npParagrafoColumn})
        Me.tableNormeParagrafi_RequisitiValutativi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RequisitiValutativiNormeParagrafi_RequisitiValutativi", New Global.System.Data.DataColumn() {Me.tableRequisitiValutativi.cvNumeroColumn, Me.tableRequisitiValutativi.rvNumeroColumn, Me.tableRequisitiValutativi.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableNormeParagrafi_RequisitiValutativi.cvNumeroColumn, Me.tableNormeParagrafi_RequisitiValutativi.rvNumeroColumn, Me.tableNormeParagrafi_RequisitiValutativi.sezNumeroColumn})
        Me.tableNormeParagrafi_RequisitiValutativi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CapitoliCompilativiRequisitiCompilativi", New Global.System.Data.DataColumn() {Me.tableCapitoliCompilativi.ccNumeroColumn, Me.tableCapitoliCompilativi.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableRequisitiCompilativi.ccNumeroColumn, Me.tableRequisitiCompilativi.sezNumeroColumn})
        Me.tableRequisitiCompilativi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CapitoliValutativiRequisitiValutativi", New Global.System.Data.DataColumn() {Me.tableCapitoliValutativi.cvNumeroColumn, Me.tableCapitoliValutativi.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableRequisitiValutativi.cvNumeroColumn, Me.tableRequisitiValutativi.sezNumeroColumn})
        Me.tableRequisitiValutativi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ElementiMultipliRisposteMultiple", New Global.System.Data.DataColumn() {Me.tableElementiMultipli.comCodiceColumn, Me.tableElementiMultipli.emIdColumn, Me.tableElementiMultipli.evIdColumn}, New Global.System.Data.DataColumn() {Me.tableRisposteMultiple.comCodiceColumn, Me.tableRisposteMultiple.emIdColumn, Me.tableRisposteMultiple.evIdColumn})
        Me.tableRisposteMultiple.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RequisitiCompilativiParagrafi", New Global.System.Data.DataColumn() {Me.tableRequisitiCompilativi.ccNumeroColumn, Me.tableRequisitiCompilativi.rcNumeroColumn, Me.tableRequisitiCompilativi.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableParagrafi.ccNumeroColumn, Me.tableParagrafi.rcNumeroColumn, Me.tableParagrafi.sezNumeroColumn})
        Me.tableParagrafi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CommiAiutiCompilativi", New Global.System.Data.DataColumn() {Me.tableCommi.comCodiceColumn}, New Global.System.Data.DataColumn() {Me.tableAiutiCompilativi.comCodiceColumn})
        Me.tableAiutiCompilativi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CommiAiutiValutativi", New Global.System.Data.DataColumn() {Me.tableCommi.comCodiceColumn}, New Global.System.Data.DataColumn() {Me.tableAiutiValutativi.comCodiceColumn})
        Me.tableAiutiValutativi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CommiEsempi", New Global.System.Data.DataColumn() {Me.tableCommi.comCodiceColumn}, New Global.System.Data.DataColumn() {Me.tableEsempi.comCodiceColumn})
        Me.tableEsempi.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationCommiAllegati = New Global.System.Data.DataRelation("CommiAllegati", New Global.System.Data.DataColumn() {Me.tableCommi.comCodiceColumn}, New Global.System.Data.DataColumn() {Me.tableAllegati.comCodiceColumn}, False)
        Me.Relations.Add(Me.relationCommiAllegati)
        Me.relationSezioniCapitoliCompilativi = New Global.System.Data.DataRelation("SezioniCapitoliCompilativi", New Global.System.Data.DataColumn() {Me.tableSezioni.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableCapitoliCompilativi.sezNumeroColumn}, False)
        Me.Relations.Add(Me.relationSezioniCapitoliCompilativi)
        Me.relationSezioniCapitoliValutativi = New Global.System.Data.DataRelation("SezioniCapitoliValutativi", New Global.System.Data.DataColumn() {Me.tableSezioni.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableCapitoliValutativi.sezNumeroColumn}, False)
        Me.Relations.Add(Me.relationSezioniCapitoliValutativi)
        Me.relationRequisitiValutativiCommi = New Global.System.Data.DataRelation("RequisitiValutativiCommi", New Global.System.Data.DataColumn() {Me.tableRequisitiValutativi.cvNumeroColumn, Me.tableRequisitiValutativi.rvNumeroColumn, Me.tableRequisitiValutativi.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableCommi.cvNumeroColumn, Me.tableCommi.rvNumeroColumn, Me.tableCommi.sezNumeroColumn}, False)
        Me.Relations.Add(Me.relationRequisitiValutativiCommi)
        Me.relationParagrafiElementiCompilativi = New Global.System.Data.DataRelation("ParagrafiElementiCompilativi", New Global.System.Data.DataColumn() {Me.tableParagrafi.ccNumeroColumn, Me.tableParagrafi.parNumeroColumn, Me.tableParagrafi.rcNumeroColumn, Me.tableParagrafi.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableElementiCompilativi.ccNumeroColumn, Me.tableElementiCompilativi.parNumeroColumn, Me.tableElementiCompilativi.rcNumeroColumn, Me.tableElementiCompilativi.sezNumeroColumn}, False)
        Me.Relations.Add(Me.relationParagrafiElementiCompilativi)
        Me.relationElementiValutativiElementiMultipli = New Global.System.Data.DataRelation("ElementiValutativiElementiMultipli", New Global.System.Data.DataColumn() {Me.tableElementiValutativi.comCodiceColumn, Me.tableElementiValutativi.evIdColumn}, New Global.System.Data.DataColumn() {Me.tableElementiMultipli.comCodiceColumn, Me.tableElementiMultipli.evIdColumn}, False)
        Me.Relations.Add(Me.relationElementiValutativiElementiMultipli)
        Me.relationCommiElementiValutativi = New Global.System.Data.DataRelation("CommiElementiValutativi", New Global.System.Data.DataColumn() {Me.tableCommi.comCodiceColumn}, New Global.System.Data.DataColumn() {Me.tableElementiValutativi.comCodiceColumn}, False)
        Me.Relations.Add(Me.relationCommiElementiValutativi)
        Me.relationNormeNormeParagrafi = New Global.System.Data.DataRelation("NormeNormeParagrafi", New Global.System.Data.DataColumn() {Me.tableNorme.norEnColumn, Me.tableNorme.norIsoColumn, Me.tableNorme.norNumeroColumn, Me.tableNorme.norRevisioneColumn, Me.tableNorme.norUniceiColumn}, New Global.System.Data.DataColumn() {Me.tableNormeParagrafi.norEnColumn, Me.tableNormeParagrafi.norIsoColumn, Me.tableNormeParagrafi.norNumeroColumn, Me.tableNormeParagrafi.norRevisioneColumn, Me.tableNormeParagrafi.norUniceiColumn}, False)
        Me.Relations.Add(Me.relationNormeNormeParagrafi)
        Me.relationNormeParagrafiNormeParagrafi_RequisitiCompilativi = New Global.System.Data.DataRelation("NormeParagrafiNormeParagrafi_RequisitiCompilativi", New Global.System.Data.DataColumn() {Me.tableNormeParagrafi.norEnColumn, Me.tableNormeParagrafi.norIsoColumn, Me.tableNormeParagrafi.norNumeroColumn, Me.tableNormeParagrafi.norRevisioneColumn, Me.tableNormeParagrafi.norUniceiColumn, Me.tableNormeParagrafi.npParagrafoColumn}, New Global.System.Data.DataColumn() {Me.tableNormeParagrafi_RequisitiCompilativi.norEnColumn, Me.tableNormeParagrafi_RequisitiCompilativi.norIsoColumn, Me.tableNormeParagrafi_RequisitiCompilativi.norNumeroColumn, Me.tableNormeParagrafi_RequisitiCompilativi.norRevisioneColumn, Me.tableNormeParagrafi_RequisitiCompilativi.norUniceiColumn, Me.tableNormeParagrafi_RequisitiCompilativi.npParagrafoColumn}, False)
        Me.Relations.Add(Me.relationNormeParagrafiNormeParagrafi_RequisitiCompilativi)
        Me.relationRequisitiCompilativiNormeParagrafi_RequisitiCompilativi = New Global.System.Data.DataRelation("RequisitiCompilativiNormeParagrafi_RequisitiCompilativi", New Global.System.Data.DataColumn() {Me.tableRequisitiCompilativi.ccNumeroColumn, Me.tableRequisitiCompilativi.rcNumeroColumn, Me.tableRequisitiCompilativi.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableNormeParagrafi_RequisitiCompilativi.ccNumeroColumn, Me.tableNormeParagrafi_RequisitiCompilativi.rcNumeroColumn, Me.tableNormeParagrafi_RequisitiCompilativi.sezNumeroColumn}, False)
        Me.Relations.Add(Me.relationRequisitiCompilativiNormeParagrafi_RequisitiCompilativi)
        Me.relationNormeParagrafiNormeParagrafi_RequisitiValutativi = New Global.System.Data.DataRelation("NormeParagrafiNormeParagrafi_RequisitiValutativi", New Global.System.Data.DataColumn() {Me.tableNormeParagrafi.norEnColumn, Me.tableNormeParagrafi.norIsoColumn, Me.tableNormeParagrafi.norNumeroColumn, Me.tableNormeParagrafi.norRevisioneColumn, Me.tableNormeParagrafi.norUniceiColumn, Me.tableNormeParagrafi.npParagrafoColumn}, New Global.System.Data.DataColumn() {Me.tableNormeParagrafi_RequisitiValutativi.norEnColumn, Me.tableNormeParagrafi_RequisitiValutativi.norIsoColumn, Me.tableNormeParagrafi_RequisitiValutativi.norNumeroColumn, Me.tableNormeParagrafi_RequisitiValutativi.norRevisioneColumn, Me.tableNormeParagrafi_RequisitiValutativi.norUniceiColumn, Me.tableNormeParagrafi_RequisitiValutativi.npParagrafoColumn}, False)
        Me.Relations.Add(Me.relationNormeParagrafiNormeParagrafi_RequisitiValutativi)
        Me.relationRequisitiValutativiNormeParagrafi_RequisitiValutativi = New Global.System.Data.DataRelation("RequisitiValutativiNormeParagrafi_RequisitiValutativi", New Global.System.Data.DataColumn() {Me.tableRequisitiValutativi.cvNumeroColumn, Me.tableRequisitiValutativi.rvNumeroColumn, Me.tableRequisitiValutativi.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableNormeParagrafi_RequisitiValutativi.cvNumeroColumn, Me.tableNormeParagrafi_RequisitiValutativi.rvNumeroColumn, Me.tableNormeParagrafi_RequisitiValutativi.sezNumeroColumn}, False)
        Me.Relations.Add(Me.relationRequisitiValutativiNormeParagrafi_RequisitiValutativi)
        Me.relationCapitoliCompilativiRequisitiCompilativi = New Global.System.Data.DataRelation("CapitoliCompilativiRequisitiCompilativi", New Global.System.Data.DataColumn() {Me.tableCapitoliCompilativi.ccNumeroColumn, Me.tableCapitoliCompilativi.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableRequisitiCompilativi.ccNumeroColumn, Me.tableRequisitiCompilativi.sezNumeroColumn}, False)
        Me.Relations.Add(Me.relationCapitoliCompilativiRequisitiCompilativi)
        Me.relationCapitoliValutativiRequisitiValutativi = New Global.System.Data.DataRelation("CapitoliValutativiRequisitiValutativi", New Global.System.Data.DataColumn() {Me.tableCapitoliValutativi.cvNumeroColumn, Me.tableCapitoliValutativi.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableRequisitiValutativi.cvNumeroColumn, Me.tableRequisitiValutativi.sezNumeroColumn}, False)
        Me.Relations.Add(Me.relationCapitoliValutativiRequisitiValutativi)
        Me.relationElementiMultipliRisposteMultiple = New Global.System.Data.DataRelation("ElementiMultipliRisposteMultiple", New Global.System.Data.DataColumn() {Me.tableElementiMultipli.comCodiceColumn, Me.tableElementiMultipli.emIdColumn, Me.tableElementiMultipli.evIdColumn}, New Global.System.Data.DataColumn() {Me.tableRisposteMultiple.comCodiceColumn, Me.tableRisposteMultiple.emIdColumn, Me.tableRisposteMultiple.evIdColumn}, False)
        Me.Relations.Add(Me.relationElementiMultipliRisposteMultiple)
        Me.relationRequisitiCompilativiParagrafi = New Global.System.Data.DataRelation("RequisitiCompilativiParagrafi", New Global.System.Data.DataColumn() {Me.tableRequisitiCompilativi.ccNumeroColumn, Me.tableRequisitiCompilativi.rcNumeroColumn, Me.tableRequisitiCompilativi.sezNumeroColumn}, New Global.System.Data.DataColumn() {Me.tableParagrafi.ccNumeroColumn, Me.tableParagrafi.rcNumeroColumn, Me.tableParagrafi.sezNumeroColumn}, False)
        Me.Relations.Add(Me.relationRequisitiCompilativiParagrafi)
        Me.relationCommiAiutiCompilativi = New Global.System.Data.DataRelation("CommiAiutiCompilativi", New Global.System.Data.DataColumn() {Me.tableCommi.comCodiceColumn}, New Global.System.Data.DataColumn() {Me.tableAiutiCompilativi.comCodiceColumn}, False)
        Me.Relations.Add(Me.relationCommiAiutiCompilativi)
        Me.relationCommiAiutiValutativi = New Global.System.Data.DataRelation("CommiAiutiValutativi", New Global.System.Data.DataColumn() {Me.tableCommi.comCodiceColumn}, New Global.System.Data.DataColumn() {Me.tableAiutiValutativi.comCodiceColumn}, False)
        Me.Relations.Add(Me.relationCommiAiutiValutativi)
        Me.relationCommiEsempi = New Global.System.Data.DataRelation("CommiEsempi", New Global.System.Data.DataColumn() {Me.tableCommi.comCodiceColumn}, New Global.System.Data.DataColumn() {Me.tableEsempi.comCodiceColumn}, False)
        Me.Relations.Add(Me.relationCommiEsempi)
    End Sub
    
End Class
