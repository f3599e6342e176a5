Option Strict Off
Option Explicit On

<System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("XSalvataggio"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class XSalvataggio
    Inherits System.Data.DataSet
    
    Private tableDatiModulo As DatiModuloDataTable
    
    Private tableElementiCompilativi As ElementiCompilativiDataTable
    
    Private tableVariabili As VariabiliDataTable
    
    Private tableFtRiepilogo As FtRiepilogoDataTable
    
    Private tableFtValutazione As FtValutazioneDataTable
    
    Private tableFtAllegati As FtAllegatiDataTable
    
    Private tableFtImmagini As FtImmaginiDataTable
    
    Private tableArVariabili As ArVariabiliDataTable
    
    Private tableFtVariabili As FtVariabiliDataTable
    
    Private tableArImmagini As ArImmaginiDataTable
    
    Private tableArValutazione As ArValutazioneDataTable
    
    Private tableArRiepilogo As ArRiepilogoDataTable
    
    Private tableArValutazioneAssistita As ArValutazioneAssistitaDataTable
    
    Private tableArVAElementi As ArVAElementiDataTable
    
    Private tableArVASequenza As ArVASequenzaDataTable
    
    Private tableArVARisposte As ArVARisposteDataTable
    
    Private tableCopertine As CopertineDataTable
    
    Private tableRevisioni As RevisioniDataTable
    
    Private tableNorme As NormeDataTable
    
    Private tableIntestazioni As IntestazioniDataTable
    
    Private tableDirettive As DirettiveDataTable
    
    Private tableDisposizioni As DisposizioniDataTable
    
    Private tableArCriticitaTipologia As ArCriticitaTipologiaDataTable
    
    Private tableDocumentiAllegati As DocumentiAllegatiDataTable
    
    Private tableToDo As ToDoDataTable
    
    Private tableArCriticita As ArCriticitaDataTable
    
    Private tableGestioneZone As GestioneZoneDataTable
    
    Private tableModelli As ModelliDataTable
    
    Private tableMisRischio As MisRischioDataTable
    
    Private tableOperazioni As OperazioniDataTable
    
    Private tablePittogrammi As PittogrammiDataTable
    
    Private tableFasiVita As FasiVitaDataTable
    
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("DatiModulo")) Is Nothing) Then
                MyBase.Tables.Add(New DatiModuloDataTable(ds.Tables("DatiModulo")))
            End If
            If (Not (ds.Tables("ElementiCompilativi")) Is Nothing) Then
                MyBase.Tables.Add(New ElementiCompilativiDataTable(ds.Tables("ElementiCompilativi")))
            End If
            If (Not (ds.Tables("Variabili")) Is Nothing) Then
                MyBase.Tables.Add(New VariabiliDataTable(ds.Tables("Variabili")))
            End If
            If (Not (ds.Tables("FtRiepilogo")) Is Nothing) Then
                MyBase.Tables.Add(New FtRiepilogoDataTable(ds.Tables("FtRiepilogo")))
            End If
            If (Not (ds.Tables("FtValutazione")) Is Nothing) Then
                MyBase.Tables.Add(New FtValutazioneDataTable(ds.Tables("FtValutazione")))
            End If
            If (Not (ds.Tables("FtAllegati")) Is Nothing) Then
                MyBase.Tables.Add(New FtAllegatiDataTable(ds.Tables("FtAllegati")))
            End If
            If (Not (ds.Tables("FtImmagini")) Is Nothing) Then
                MyBase.Tables.Add(New FtImmaginiDataTable(ds.Tables("FtImmagini")))
            End If
            If (Not (ds.Tables("ArVariabili")) Is Nothing) Then
                MyBase.Tables.Add(New ArVariabiliDataTable(ds.Tables("ArVariabili")))
            End If
            If (Not (ds.Tables("FtVariabili")) Is Nothing) Then
                MyBase.Tables.Add(New FtVariabiliDataTable(ds.Tables("FtVariabili")))
            End If
            If (Not (ds.Tables("ArImmagini")) Is Nothing) Then
                MyBase.Tables.Add(New ArImmaginiDataTable(ds.Tables("ArImmagini")))
            End If
            If (Not (ds.Tables("ArValutazione")) Is Nothing) Then
                MyBase.Tables.Add(New ArValutazioneDataTable(ds.Tables("ArValutazione")))
            End If
            If (Not (ds.Tables("ArRiepilogo")) Is Nothing) Then
                MyBase.Tables.Add(New ArRiepilogoDataTable(ds.Tables("ArRiepilogo")))
            End If
            If (Not (ds.Tables("ArValutazioneAssistita")) Is Nothing) Then
                MyBase.Tables.Add(New ArValutazioneAssistitaDataTable(ds.Tables("ArValutazioneAssistita")))
            End If
            If (Not (ds.Tables("ArVAElementi")) Is Nothing) Then
                MyBase.Tables.Add(New ArVAElementiDataTable(ds.Tables("ArVAElementi")))
            End If
            If (Not (ds.Tables("ArVASequenza")) Is Nothing) Then
                MyBase.Tables.Add(New ArVASequenzaDataTable(ds.Tables("ArVASequenza")))
            End If
            If (Not (ds.Tables("ArVARisposte")) Is Nothing) Then
                MyBase.Tables.Add(New ArVARisposteDataTable(ds.Tables("ArVARisposte")))
            End If
            If (Not (ds.Tables("Copertine")) Is Nothing) Then
                MyBase.Tables.Add(New CopertineDataTable(ds.Tables("Copertine")))
            End If
            If (Not (ds.Tables("Revisioni")) Is Nothing) Then
                MyBase.Tables.Add(New RevisioniDataTable(ds.Tables("Revisioni")))
            End If
            If (Not (ds.Tables("Norme")) Is Nothing) Then
                MyBase.Tables.Add(New NormeDataTable(ds.Tables("Norme")))
            End If
            If (Not (ds.Tables("Intestazioni")) Is Nothing) Then
                MyBase.Tables.Add(New IntestazioniDataTable(ds.Tables("Intestazioni")))
            End If
            If (Not (ds.Tables("Direttive")) Is Nothing) Then
                MyBase.Tables.Add(New DirettiveDataTable(ds.Tables("Direttive")))
            End If
            If (Not (ds.Tables("Disposizioni")) Is Nothing) Then
                MyBase.Tables.Add(New DisposizioniDataTable(ds.Tables("Disposizioni")))
            End If
            If (Not (ds.Tables("ArCriticitaTipologia")) Is Nothing) Then
                MyBase.Tables.Add(New ArCriticitaTipologiaDataTable(ds.Tables("ArCriticitaTipologia")))
            End If
            If (Not (ds.Tables("DocumentiAllegati")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentiAllegatiDataTable(ds.Tables("DocumentiAllegati")))
            End If
            If (Not (ds.Tables("ToDo")) Is Nothing) Then
                MyBase.Tables.Add(New ToDoDataTable(ds.Tables("ToDo")))
            End If
            If (Not (ds.Tables("ArCriticita")) Is Nothing) Then
                MyBase.Tables.Add(New ArCriticitaDataTable(ds.Tables("ArCriticita")))
            End If
            If (Not (ds.Tables("GestioneZone")) Is Nothing) Then
                MyBase.Tables.Add(New GestioneZoneDataTable(ds.Tables("GestioneZone")))
            End If
            If (Not (ds.Tables("Modelli")) Is Nothing) Then
                MyBase.Tables.Add(New ModelliDataTable(ds.Tables("Modelli")))
            End If
            If (Not (ds.Tables("MisRischio")) Is Nothing) Then
                MyBase.Tables.Add(New MisRischioDataTable(ds.Tables("MisRischio")))
            End If
            If (Not (ds.Tables("Operazioni")) Is Nothing) Then
                MyBase.Tables.Add(New OperazioniDataTable(ds.Tables("Operazioni")))
            End If
            If (Not (ds.Tables("Pittogrammi")) Is Nothing) Then
                MyBase.Tables.Add(New PittogrammiDataTable(ds.Tables("Pittogrammi")))
            End If
            If (Not (ds.Tables("FasiVita")) Is Nothing) Then
                MyBase.Tables.Add(New FasiVitaDataTable(ds.Tables("FasiVita")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiModulo() As DatiModuloDataTable
        Get
            Return Me.tableDatiModulo
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ElementiCompilativi() As ElementiCompilativiDataTable
        Get
            Return Me.tableElementiCompilativi
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Variabili() As VariabiliDataTable
        Get
            Return Me.tableVariabili
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FtRiepilogo() As FtRiepilogoDataTable
        Get
            Return Me.tableFtRiepilogo
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FtValutazione() As FtValutazioneDataTable
        Get
            Return Me.tableFtValutazione
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FtAllegati() As FtAllegatiDataTable
        Get
            Return Me.tableFtAllegati
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FtImmagini() As FtImmaginiDataTable
        Get
            Return Me.tableFtImmagini
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArVariabili() As ArVariabiliDataTable
        Get
            Return Me.tableArVariabili
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FtVariabili() As FtVariabiliDataTable
        Get
            Return Me.tableFtVariabili
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArImmagini() As ArImmaginiDataTable
        Get
            Return Me.tableArImmagini
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArValutazione() As ArValutazioneDataTable
        Get
            Return Me.tableArValutazione
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArRiepilogo() As ArRiepilogoDataTable
        Get
            Return Me.tableArRiepilogo
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArValutazioneAssistita() As ArValutazioneAssistitaDataTable
        Get
            Return Me.tableArValutazioneAssistita
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArVAElementi() As ArVAElementiDataTable
        Get
            Return Me.tableArVAElementi
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArVASequenza() As ArVASequenzaDataTable
        Get
            Return Me.tableArVASequenza
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArVARisposte() As ArVARisposteDataTable
        Get
            Return Me.tableArVARisposte
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Copertine() As CopertineDataTable
        Get
            Return Me.tableCopertine
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Revisioni() As RevisioniDataTable
        Get
            Return Me.tableRevisioni
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Norme() As NormeDataTable
        Get
            Return Me.tableNorme
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Intestazioni() As IntestazioniDataTable
        Get
            Return Me.tableIntestazioni
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Direttive() As DirettiveDataTable
        Get
            Return Me.tableDirettive
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Disposizioni() As DisposizioniDataTable
        Get
            Return Me.tableDisposizioni
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArCriticitaTipologia() As ArCriticitaTipologiaDataTable
        Get
            Return Me.tableArCriticitaTipologia
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocumentiAllegati() As DocumentiAllegatiDataTable
        Get
            Return Me.tableDocumentiAllegati
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ToDo() As ToDoDataTable
        Get
            Return Me.tableToDo
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArCriticita() As ArCriticitaDataTable
        Get
            Return Me.tableArCriticita
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GestioneZone() As GestioneZoneDataTable
        Get
            Return Me.tableGestioneZone
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Modelli() As ModelliDataTable
        Get
            Return Me.tableModelli
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MisRischio() As MisRischioDataTable
        Get
            Return Me.tableMisRischio
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Operazioni() As OperazioniDataTable
        Get
            Return Me.tableOperazioni
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pittogrammi() As PittogrammiDataTable
        Get
            Return Me.tablePittogrammi
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FasiVita() As FasiVitaDataTable
        Get
            Return Me.tableFasiVita
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As XSalvataggio = CType(MyBase.Clone,XSalvataggio)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
