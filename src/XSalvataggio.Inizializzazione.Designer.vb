Partial Public Class XSalvataggio
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("DatiModulo")) Is Nothing) Then
                Me.Tables.Add(New DatiModuloDataTable(ds.Tables("DatiModulo")))
            End If
            If (Not (ds.Tables("ElementiCompilativi")) Is Nothing) Then
                Me.Tables.Add(New ElementiCompilativiDataTable(ds.Tables("ElementiCompilativi")))
            End If
            If (Not (ds.Tables("Variabili")) Is Nothing) Then
                Me.Tables.Add(New VariabiliDataTable(ds.Tables("Variabili")))
            End If
            If (Not (ds.Tables("FtRiepilogo")) Is Nothing) Then
                Me.Tables.Add(New FtRiepilogoDataTable(ds.Tables("FtRiepilogo")))
            End If
            If (Not (ds.Tables("FtValutazione")) Is Nothing) Then
                Me.Tables.Add(New FtValutazioneDataTable(ds.Tables("FtValutazione")))
            End If
            If (Not (ds.Tables("FtAllegati")) Is Nothing) Then
                Me.Tables.Add(New FtAllegatiDataTable(ds.Tables("FtAllegati")))
            End If
            If (Not (ds.Tables("FtImmagini")) Is Nothing) Then
                Me.Tables.Add(New FtImmaginiDataTable(ds.Tables("FtImmagini")))
            End If
            If (Not (ds.Tables("ArVariabili")) Is Nothing) Then
                Me.Tables.Add(New ArVariabiliDataTable(ds.Tables("ArVariabili")))
            End If
            If (Not (ds.Tables("FtVariabili")) Is Nothing) Then
                Me.Tables.Add(New FtVariabiliDataTable(ds.Tables("FtVariabili")))
            End If
            If (Not (ds.Tables("ArImmagini")) Is Nothing) Then
                Me.Tables.Add(New ArImmaginiDataTable(ds.Tables("ArImmagini")))
            End If
            If (Not (ds.Tables("ArValutazione")) Is Nothing) Then
                Me.Tables.Add(New ArValutazioneDataTable(ds.Tables("ArValutazione")))
            End If
            If (Not (ds.Tables("ArRiepilogo")) Is Nothing) Then
                Me.Tables.Add(New ArRiepilogoDataTable(ds.Tables("ArRiepilogo")))
            End If
            If (Not (ds.Tables("ArValutazioneAssistita")) Is Nothing) Then
                Me.Tables.Add(New ArValutazioneAssistitaDataTable(ds.Tables("ArValutazioneAssistita")))
            End If
            If (Not (ds.Tables("ArVAElementi")) Is Nothing) Then
                Me.Tables.Add(New ArVAElementiDataTable(ds.Tables("ArVAElementi")))
            End If
            If (Not (ds.Tables("ArVASequenza")) Is Nothing) Then
                Me.Tables.Add(New ArVASequenzaDataTable(ds.Tables("ArVASequenza")))
            End If
            If (Not (ds.Tables("ArVARisposte")) Is Nothing) Then
                Me.Tables.Add(New ArVARisposteDataTable(ds.Tables("ArVARisposte")))
            End If
            If (Not (ds.Tables("Copertine")) Is Nothing) Then
                Me.Tables.Add(New CopertineDataTable(ds.Tables("Copertine")))
            End If
            If (Not (ds.Tables("Revisioni")) Is Nothing) Then
                Me.Tables.Add(New RevisioniDataTable(ds.Tables("Revisioni")))
            End If
            If (Not (ds.Tables("Norme")) Is Nothing) Then
                Me.Tables.Add(New NormeDataTable(ds.Tables("Norme")))
            End If
            If (Not (ds.Tables("Intestazioni")) Is Nothing) Then
                Me.Tables.Add(New IntestazioniDataTable(ds.Tables("Intestazioni")))
            End If
            If (Not (ds.Tables("Direttive")) Is Nothing) Then
                Me.Tables.Add(New DirettiveDataTable(ds.Tables("Direttive")))
            End If
            If (Not (ds.Tables("Disposizioni")) Is Nothing) Then
                Me.Tables.Add(New DisposizioniDataTable(ds.Tables("Disposizioni")))
            End If
            If (Not (ds.Tables("ArCriticitaTipologia")) Is Nothing) Then
                Me.Tables.Add(New ArCriticitaTipologiaDataTable(ds.Tables("ArCriticitaTipologia")))
            End If
            If (Not (ds.Tables("DocumentiAllegati")) Is Nothing) Then
                Me.Tables.Add(New DocumentiAllegatiDataTable(ds.Tables("DocumentiAllegati")))
            End If
            If (Not (ds.Tables("ToDo")) Is Nothing) Then
                Me.Tables.Add(New ToDoDataTable(ds.Tables("ToDo")))
            End If
            If (Not (ds.Tables("ArCriticita")) Is Nothing) Then
                Me.Tables.Add(New ArCriticitaDataTable(ds.Tables("ArCriticita")))
            End If
            If (Not (ds.Tables("GestioneZone")) Is Nothing) Then
                Me.Tables.Add(New GestioneZoneDataTable(ds.Tables("GestioneZone")))
            End If
            If (Not (ds.Tables("Modelli")) Is Nothing) Then
                Me.Tables.Add(New ModelliDataTable(ds.Tables("Modelli")))
            End If
            If (Not (ds.Tables("MisRischio")) Is Nothing) Then
                Me.Tables.Add(New MisRischioDataTable(ds.Tables("MisRischio")))
            End If
            If (Not (ds.Tables("Operazioni")) Is Nothing) Then
                Me.Tables.Add(New OperazioniDataTable(ds.Tables("Operazioni")))
            End If
            If (Not (ds.Tables("Pittogrammi")) Is Nothing) Then
                Me.Tables.Add(New PittogrammiDataTable(ds.Tables("Pittogrammi")))
            End If
            If (Not (ds.Tables("FasiVita")) Is Nothing) Then
                Me.Tables.Add(New FasiVitaDataTable(ds.Tables("FasiVita")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDatiModulo = CType(Me.Tables("DatiModulo"),DatiModuloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiModulo) Is Nothing) Then
                Me.tableDatiModulo.InitVars
            End If
        End If
        Me.tableElementiCompilativi = CType(Me.Tables("ElementiCompilativi"),ElementiCompilativiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableElementiCompilativi) Is Nothing) Then
                Me.tableElementiCompilativi.InitVars
            End If
        End If
        Me.tableVariabili = CType(Me.Tables("Variabili"),VariabiliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVariabili) Is Nothing) Then
                Me.tableVariabili.InitVars
            End If
        End If
        Me.tableFtRiepilogo = CType(Me.Tables("FtRiepilogo"),FtRiepilogoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFtRiepilogo) Is Nothing) Then
                Me.tableFtRiepilogo.InitVars
            End If
        End If
        Me.tableFtValutazione = CType(Me.Tables("FtValutazione"),FtValutazioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFtValutazione) Is Nothing) Then
                Me.tableFtValutazione.InitVars
            End If
        End If
        Me.tableFtAllegati = CType(Me.Tables("FtAllegati"),FtAllegatiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFtAllegati) Is Nothing) Then
                Me.tableFtAllegati.InitVars
            End If
        End If
        Me.tableFtImmagini = CType(Me.Tables("FtImmagini"),FtImmaginiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFtImmagini) Is Nothing) Then
                Me.tableFtImmagini.InitVars
            End If
        End If
        Me.tableArVariabili = CType(Me.Tables("ArVariabili"),ArVariabiliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArVariabili) Is Nothing) Then
                Me.tableArVariabili.InitVars
            End If
        End If
        Me.tableFtVariabili = CType(Me.Tables("FtVariabili"),FtVariabiliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFtVariabili) Is Nothing) Then
                Me.tableFtVariabili.InitVars
            End If
        End If
        Me.tableArImmagini = CType(Me.Tables("ArImmagini"),ArImmaginiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArImmagini) Is Nothing) Then
                Me.tableArImmagini.InitVars
            End If
        End If
        Me.tableArValutazione = CType(Me.Tables("ArValutazione"),ArValutazioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArValutazione) Is Nothing) Then
                Me.tableArValutazione.InitVars
            End If
        End If
        Me.tableArRiepilogo = CType(Me.Tables("ArRiepilogo"),ArRiepilogoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArRiepilogo) Is Nothing) Then
                Me.tableArRiepilogo.InitVars
            End If
        End If
        Me.tableArValutazioneAssistita = CType(Me.Tables("ArValutazioneAssistita"),ArValutazioneAssistitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArValutazioneAssistita) Is Nothing) Then
                Me.tableArValutazioneAssistita.InitVars
            End If
        End If
        Me.tableArVAElementi = CType(Me.Tables("ArVAElementi"),ArVAElementiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArVAElementi) Is Nothing) Then
                Me.tableArVAElementi.InitVars
            End If
        End If
        Me.tableArVASequenza = CType(Me.Tables("ArVASequenza"),ArVASequenzaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArVASequenza) Is Nothing) Then
                Me.tableArVASequenza.InitVars
            End If
        End If
        Me.tableArVARisposte = CType(Me.Tables("ArVARisposte"),ArVARisposteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArVARisposte) Is Nothing) Then
                Me.tableArVARisposte.InitVars
            End If
        End If
        Me.tableCopertine = CType(Me.Tables("Copertine"),CopertineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCopertine) Is Nothing) Then
                Me.tableCopertine.InitVars
            End If
        End If
        Me.tableRevisioni = CType(Me.Tables("Revisioni"),RevisioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRevisioni) Is Nothing) Then
                Me.tableRevisioni.InitVars
            End If
        End If
        Me.tableNorme = CType(Me.Tables("Norme"),NormeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNorme) Is Nothing) Then
                Me.tableNorme.InitVars
            End If
        End If
        Me.tableIntestazioni = CType(Me.Tables("Intestazioni"),IntestazioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIntestazioni) Is Nothing) Then
                Me.tableIntestazioni.InitVars
            End If
        End If
        Me.tableDirettive = CType(Me.Tables("Direttive"),DirettiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDirettive) Is Nothing) Then
                Me.tableDirettive.InitVars
            End If
        End If
        Me.tableDisposizioni = CType(Me.Tables("Disposizioni"),DisposizioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDisposizioni) Is Nothing) Then
                Me.tableDisposizioni.InitVars
            End If
        End If
        Me.tableArCriticitaTipologia = CType(Me.Tables("ArCriticitaTipologia"),ArCriticitaTipologiaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArCriticitaTipologia) Is Nothing) Then
                Me.tableArCriticitaTipologia.InitVars
            End If
        End If
        Me.tableDocumentiAllegati = CType(Me.Tables("DocumentiAllegati"),DocumentiAllegatiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentiAllegati) Is Nothing) Then
                Me.tableDocumentiAllegati.InitVars
            End If
        End If
        Me.tableToDo = CType(Me.Tables("ToDo"),ToDoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableToDo) Is Nothing) Then
                Me.tableToDo.InitVars
            End If
        End If
        Me.tableArCriticita = CType(Me.Tables("ArCriticita"),ArCriticitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArCriticita) Is Nothing) Then
                Me.tableArCriticita.InitVars
            End If
        End If
        Me.tableGestioneZone = CType(Me.Tables("GestioneZone"),GestioneZoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGestioneZone) Is Nothing) Then
                Me.tableGestioneZone.InitVars
            End If
        End If
        Me.tableModelli = CType(Me.Tables("Modelli"),ModelliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModelli) Is Nothing) Then
                Me.tableModelli.InitVars
            End If
        End If
        Me.tableMisRischio = CType(Me.Tables("MisRischio"),MisRischioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMisRischio) Is Nothing) Then
                Me.tableMisRischio.InitVars
            End If
        End If
        Me.tableOperazioni = CType(Me.Tables("Operazioni"),OperazioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperazioni) Is Nothing) Then
                Me.tableOperazioni.InitVars
            End If
        End If
        Me.tablePittogrammi = CType(Me.Tables("Pittogrammi"),PittogrammiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePittogrammi) Is Nothing) Then
                Me.tablePittogrammi.InitVars
            End If
        End If
        Me.tableFasiVita = CType(Me.Tables("FasiVita"),FasiVitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFasiVita) Is Nothing) Then
                Me.tableFasiVita.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "XSalvataggio"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/XSalvataggio.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("it-IT")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDatiModulo = New DatiModuloDataTable()
        Me.Tables.Add(Me.tableDatiModulo)
        Me.tableElementiCompilativi = New ElementiCompilativiDataTable()
        Me.Tables.Add(Me.tableElementiCompilativi)
        Me.tableVariabili = New VariabiliDataTable()
        Me.Tables.Add(Me.tableVariabili)
        Me.tableFtRiepilogo = New FtRiepilogoDataTable()
        Me.Tables.Add(Me.tableFtRiepilogo)
        Me.tableFtValutazione = New FtValutazioneDataTable()
        Me.Tables.Add(Me.tableFtValutazione)
        Me.tableFtAllegati = New FtAllegatiDataTable()
        Me.Tables.Add(Me.tableFtAllegati)
        Me.tableFtImmagini = New FtImmaginiDataTable()
        Me.Tables.Add(Me.tableFtImmagini)
        Me.tableArVariabili = New ArVariabiliDataTable()
        Me.Tables.Add(Me.tableArVariabili)
        Me.tableFtVariabili = New FtVariabiliDataTable()
        Me.Tables.Add(Me.tableFtVariabili)
        Me.tableArImmagini = New ArImmaginiDataTable()
        Me.Tables.Add(Me.tableArImmagini)
        Me.tableArValutazione = New ArValutazioneDataTable()
        Me.Tables.Add(Me.tableArValutazione)
        Me.tableArRiepilogo = New ArRiepilogoDataTable()
        Me.Tables.Add(Me.tableArRiepilogo)
        Me.tableArValutazioneAssistita = New ArValutazioneAssistitaDataTable()
        Me.Tables.Add(Me.tableArValutazioneAssistita)
        Me.tableArVAElementi = New ArVAElementiDataTable()
        Me.Tables.Add(Me.tableArVAElementi)
        Me.tableArVASequenza = New ArVASequenzaDataTable()
        Me.Tables.Add(Me.tableArVASequenza)
        Me.tableArVARisposte = New ArVARisposteDataTable()
        Me.Tables.Add(Me.tableArVARisposte)
        Me.tableCopertine = New CopertineDataTable()
        Me.Tables.Add(Me.tableCopertine)
        Me.tableRevisioni = New RevisioniDataTable()
        Me.Tables.Add(Me.tableRevisioni)
        Me.tableNorme = New NormeDataTable()
        Me.Tables.Add(Me.tableNorme)
        Me.tableIntestazioni = New IntestazioniDataTable()
        Me.Tables.Add(Me.tableIntestazioni)
        Me.tableDirettive = New DirettiveDataTable()
        Me.Tables.Add(Me.tableDirettive)
        Me.tableDisposizioni = New DisposizioniDataTable()
        Me.Tables.Add(Me.tableDisposizioni)
        Me.tableArCriticitaTipologia = New ArCriticitaTipologiaDataTable()
        Me.Tables.Add(Me.tableArCriticitaTipologia)
        Me.tableDocumentiAllegati = New DocumentiAllegatiDataTable()
        Me.Tables.Add(Me.tableDocumentiAllegati)
        Me.tableToDo = New ToDoDataTable()
        Me.Tables.Add(Me.tableToDo)
        Me.tableArCriticita = New ArCriticitaDataTable()
        Me.Tables.Add(Me.tableArCriticita)
        Me.tableGestioneZone = New GestioneZoneDataTable()
        Me.Tables.Add(Me.tableGestioneZone)
        Me.tableModelli = New ModelliDataTable()
        Me.Tables.Add(Me.tableModelli)
        Me.tableMisRischio = New MisRischioDataTable()
        Me.Tables.Add(Me.tableMisRischio)
        Me.tableOperazioni = New OperazioniDataTable()
        Me.Tables.Add(Me.tableOperazioni)
        Me.tablePittogrammi = New PittogrammiDataTable()
        Me.Tables.Add(Me.tablePittogrammi)
        Me.tableFasiVita = New FasiVitaDataTable()
        Me.Tables.Add(Me.tableFasiVita)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDatiModulo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeElementiCompilativi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVariabili() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFtRiepilogo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFtValutazione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFtAllegati() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFtImmagini() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArVariabili() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFtVariabili() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArImmagini() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArValutazione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArRiepilogo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArValutazioneAssistita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArVAElementi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArVASequenza() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArVARisposte() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCopertine() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRevisioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNorme() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIntestazioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDirettive() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDisposizioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArCriticitaTipologia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDocumentiAllegati() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeToDo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArCriticita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGestioneZone() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeModelli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMisRischio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOperazioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePittogrammi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFasiVita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As XSalvataggio = New XSalvataggio()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DatiModuloDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DatiModulo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmLinguaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmLingua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmSchemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmSchema
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmSoftwareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmSoftware
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmVersioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmVersione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DatiModuloRow
            Get
                Return CType(Me.Rows(index),DatiModuloRow)
            End Get
        End Property
        
        Public Event DatiModuloRowChanging As DatiModuloRowChangeEventHandler
        
        Public Event DatiModuloRowChanged As DatiModuloRowChangeEventHandler
        
    End Class
    
End Class
