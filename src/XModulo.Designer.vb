Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("XModulo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    Private tableAllegati As AllegatiDataTable
    
    Private tableCapitoliCompilativi As CapitoliCompilativiDataTable
    
    Private tableCapitoliValutativi As CapitoliValutativiDataTable
    
    Private tableCommi As CommiDataTable
    
    Private tableElementiCompilativi As ElementiCompilativiDataTable
    
    Private tableElementiMultipli As ElementiMultipliDataTable
    
    Private tableElementiValutativi As ElementiValutativiDataTable
    
    Private tableNormeParagrafi As NormeParagrafiDataTable
    
    Private tableNormeParagrafi_RequisitiCompilativi As NormeParagrafi_RequisitiCompilativiDataTable
    
    Private tableNormeParagrafi_RequisitiValutativi As NormeParagrafi_RequisitiValutativiDataTable
    
    Private tableRequisitiCompilativi As RequisitiCompilativiDataTable
    
    Private tableRequisitiValutativi As RequisitiValutativiDataTable
    
    Private tableRisposteMultiple As RisposteMultipleDataTable
    
    Private tableSezioni As SezioniDataTable
    
    Private tableParagrafi As ParagrafiDataTable
    
    Private tableAiutiCompilativi As AiutiCompilativiDataTable
    
    Private tableAiutiValutativi As AiutiValutativiDataTable
    
    Private tableEsempi As EsempiDataTable
    
    Private tableVariabili As VariabiliDataTable
    
    Private tableDatiModulo As DatiModuloDataTable
    
    Private tableNorme As NormeDataTable
    
    Private relationCommiAllegati As Global.System.Data.DataRelation
    
    Private relationSezioniCapitoliCompilativi As Global.System.Data.DataRelation
    
    Private relationSezioniCapitoliValutativi As Global.System.Data.DataRelation
    
    Private relationRequisitiValutativiCommi As Global.System.Data.DataRelation
    
    Private relationParagrafiElementiCompilativi As Global.System.Data.DataRelation
    
    Private relationElementiValutativiElementiMultipli As Global.System.Data.DataRelation
    
    Private relationCommiElementiValutativi As Global.System.Data.DataRelation
    
    Private relationNormeNormeParagrafi As Global.System.Data.DataRelation
    
    Private relationNormeParagrafiNormeParagrafi_RequisitiCompilativi As Global.System.Data.DataRelation
    
    Private relationRequisitiCompilativiNormeParagrafi_RequisitiCompilativi As Global.System.Data.DataRelation
    
    Private relationNormeParagrafiNormeParagrafi_RequisitiValutativi As Global.System.Data.DataRelation
    
    Private relationRequisitiValutativiNormeParagrafi_RequisitiValutativi As Global.System.Data.DataRelation
    
    Private relationCapitoliCompilativiRequisitiCompilativi As Global.System.Data.DataRelation
    
    Private relationCapitoliValutativiRequisitiValutativi As Global.System.Data.DataRelation
    
    Private relationElementiMultipliRisposteMultiple As Global.System.Data.DataRelation
    
    Private relationRequisitiCompilativiParagrafi As Global.System.Data.DataRelation
    
    Private relationCommiAiutiCompilativi As Global.System.Data.DataRelation
    
    Private relationCommiAiutiValutativi As Global.System.Data.DataRelation
    
    Private relationCommiEsempi As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Allegati")) Is Nothing) Then
                MyBase.Tables.Add(New AllegatiDataTable(ds.Tables("Allegati")))
            End If
            If (Not (ds.Tables("CapitoliCompilativi")) Is Nothing) Then
                MyBase.Tables.Add(New CapitoliCompilativiDataTable(ds.Tables("CapitoliCompilativi")))
            End If
            If (Not (ds.Tables("CapitoliValutativi")) Is Nothing) Then
                MyBase.Tables.Add(New CapitoliValutativiDataTable(ds.Tables("CapitoliValutativi")))
            End If
            If (Not (ds.Tables("Commi")) Is Nothing) Then
                MyBase.Tables.Add(New CommiDataTable(ds.Tables("Commi")))
            End If
            If (Not (ds.Tables("ElementiCompilativi")) Is Nothing) Then
                MyBase.Tables.Add(New ElementiCompilativiDataTable(ds.Tables("ElementiCompilativi")))
            End If
            If (Not (ds.Tables("ElementiMultipli")) Is Nothing) Then
                MyBase.Tables.Add(New ElementiMultipliDataTable(ds.Tables("ElementiMultipli")))
            End If
            If (Not (ds.Tables("ElementiValutativi")) Is Nothing) Then
                MyBase.Tables.Add(New ElementiValutativiDataTable(ds.Tables("ElementiValutativi")))
            End If
            If (Not (ds.Tables("NormeParagrafi")) Is Nothing) Then
                MyBase.Tables.Add(New NormeParagrafiDataTable(ds.Tables("NormeParagrafi")))
            End If
            If (Not (ds.Tables("NormeParagrafi_RequisitiCompilativi")) Is Nothing) Then
                MyBase.Tables.Add(New NormeParagrafi_RequisitiCompilativiDataTable(ds.Tables("NormeParagrafi_RequisitiCompilativi")))
            End If
            If (Not (ds.Tables("NormeParagrafi_RequisitiValutativi")) Is Nothing) Then
                MyBase.Tables.Add(New NormeParagrafi_RequisitiValutativiDataTable(ds.Tables("NormeParagrafi_RequisitiValutativi")))
            End If
            If (Not (ds.Tables("RequisitiCompilativi")) Is Nothing) Then
                MyBase.Tables.Add(New RequisitiCompilativiDataTable(ds.Tables("RequisitiCompilativi")))
            End If
            If (Not (ds.Tables("RequisitiValutativi")) Is Nothing) Then
                MyBase.Tables.Add(New RequisitiValutativiDataTable(ds.Tables("RequisitiValutativi")))
            End If
            If (Not (ds.Tables("RisposteMultiple")) Is Nothing) Then
                MyBase.Tables.Add(New RisposteMultipleDataTable(ds.Tables("RisposteMultiple")))
            End If
            If (Not (ds.Tables("Sezioni")) Is Nothing) Then
                MyBase.Tables.Add(New SezioniDataTable(ds.Tables("Sezioni")))
            End If
            If (Not (ds.Tables("Paragrafi")) Is Nothing) Then
                MyBase.Tables.Add(New ParagrafiDataTable(ds.Tables("Paragrafi")))
            End If
            If (Not (ds.Tables("AiutiCompilativi")) Is Nothing) Then
                MyBase.Tables.Add(New AiutiCompilativiDataTable(ds.Tables("AiutiCompilativi")))
            End If
            If (Not (ds.Tables("AiutiValutativi")) Is Nothing) Then
                MyBase.Tables.Add(New AiutiValutativiDataTable(ds.Tables("AiutiValutativi")))
            End If
            If (Not (ds.Tables("Esempi")) Is Nothing) Then
                MyBase.Tables.Add(New EsempiDataTable(ds.Tables("Esempi")))
            End If
            If (Not (ds.Tables("Variabili")) Is Nothing) Then
                MyBase.Tables.Add(New VariabiliDataTable(ds.Tables("Variabili")))
            End If
            If (Not (ds.Tables("DatiModulo")) Is Nothing) Then
                MyBase.Tables.Add(New DatiModuloDataTable(ds.Tables("DatiModulo")))
            End If
            If (Not (ds.Tables("Norme")) Is Nothing) Then
                MyBase.Tables.Add(New NormeDataTable(ds.Tables("Norme")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Allegati() As AllegatiDataTable
        Get
            Return Me.tableAllegati
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CapitoliCompilativi() As CapitoliCompilativiDataTable
        Get
            Return Me.tableCapitoliCompilativi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CapitoliValutativi() As CapitoliValutativiDataTable
        Get
            Return Me.tableCapitoliValutativi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Commi() As CommiDataTable
        Get
            Return Me.tableCommi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ElementiCompilativi() As ElementiCompilativiDataTable
        Get
            Return Me.tableElementiCompilativi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ElementiMultipli() As ElementiMultipliDataTable
        Get
            Return Me.tableElementiMultipli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ElementiValutativi() As ElementiValutativiDataTable
        Get
            Return Me.tableElementiValutativi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NormeParagrafi() As NormeParagrafiDataTable
        Get
            Return Me.tableNormeParagrafi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NormeParagrafi_RequisitiCompilativi() As NormeParagrafi_RequisitiCompilativiDataTable
        Get
            Return Me.tableNormeParagrafi_RequisitiCompilativi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NormeParagrafi_RequisitiValutativi() As NormeParagrafi_RequisitiValutativiDataTable
        Get
            Return Me.tableNormeParagrafi_RequisitiValutativi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RequisitiCompilativi() As RequisitiCompilativiDataTable
        Get
            Return Me.tableRequisitiCompilativi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RequisitiValutativi() As RequisitiValutativiDataTable
        Get
            Return Me.tableRequisitiValutativi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RisposteMultiple() As RisposteMultipleDataTable
        Get
            Return Me.tableRisposteMultiple
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sezioni() As SezioniDataTable
        Get
            Return Me.tableSezioni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Paragrafi() As ParagrafiDataTable
        Get
            Return Me.tableParagrafi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AiutiCompilativi() As AiutiCompilativiDataTable
        Get
            Return Me.tableAiutiCompilativi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AiutiValutativi() As AiutiValutativiDataTable
        Get
            Return Me.tableAiutiValutativi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Esempi() As EsempiDataTable
        Get
            Return Me.tableEsempi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Variabili() As VariabiliDataTable
        Get
            Return Me.tableVariabili
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiModulo() As DatiModuloDataTable
        Get
            Return Me.tableDatiModulo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Norme() As NormeDataTable
        Get
            Return Me.tableNorme
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As XModulo = CType(MyBase.Clone,XModulo)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Allegati")) Is Nothing) Then
                MyBase.Tables.Add(New AllegatiDataTable(ds.Tables("Allegati")))
            End If
            If (Not (ds.Tables("CapitoliCompilativi")) Is Nothing) Then
                MyBase.Tables.Add(New CapitoliCompilativiDataTable(ds.Tables("CapitoliCompilativi")))
            End If
            If (Not (ds.Tables("CapitoliValutativi")) Is Nothing) Then
                MyBase.Tables.Add(New CapitoliValutativiDataTable(ds.Tables("CapitoliValutativi")))
            End If
            If (Not (ds.Tables("Commi")) Is Nothing) Then
                MyBase.Tables.Add(New CommiDataTable(ds.Tables("Commi")))
            End If
            If (Not (ds.Tables("ElementiCompilativi")) Is Nothing) Then
                MyBase.Tables.Add(New ElementiCompilativiDataTable(ds.Tables("ElementiCompilativi")))
            End If
            If (Not (ds.Tables("ElementiMultipli")) Is Nothing) Then
                MyBase.Tables.Add(New ElementiMultipliDataTable(ds.Tables("ElementiMultipli")))
            End If
            If (Not (ds.Tables("ElementiValutativi")) Is Nothing) Then
                MyBase.Tables.Add(New ElementiValutativiDataTable(ds.Tables("ElementiValutativi")))
            End If
            If (Not (ds.Tables("NormeParagrafi")) Is Nothing) Then
                MyBase.Tables.Add(New NormeParagrafiDataTable(ds.Tables("NormeParagrafi")))
            End If
            If (Not (ds.Tables("NormeParagrafi_RequisitiCompilativi")) Is Nothing) Then
                MyBase.Tables.Add(New NormeParagrafi_RequisitiCompilativiDataTable(ds.Tables("NormeParagrafi_RequisitiCompilativi")))
            End If
            If (Not (ds.Tables("NormeParagrafi_RequisitiValutativi")) Is Nothing) Then
                MyBase.Tables.Add(New NormeParagrafi_RequisitiValutativiDataTable(ds.Tables("NormeParagrafi_RequisitiValutativi")))
            End If
            If (Not (ds.Tables("RequisitiCompilativi")) Is Nothing) Then
                MyBase.Tables.Add(New RequisitiCompilativiDataTable(ds.Tables("RequisitiCompilativi")))
            End If
            If (Not (ds.Tables("RequisitiValutativi")) Is Nothing) Then
                MyBase.Tables.Add(New RequisitiValutativiDataTable(ds.Tables("RequisitiValutativi")))
            End If
            If (Not (ds.Tables("RisposteMultiple")) Is Nothing) Then
                MyBase.Tables.Add(New RisposteMultipleDataTable(ds.Tables("RisposteMultiple")))
            End If
            If (Not (ds.Tables("Sezioni")) Is Nothing) Then
                MyBase.Tables.Add(New SezioniDataTable(ds.Tables("Sezioni")))
            End If
            If (Not (ds.Tables("Paragrafi")) Is Nothing) Then
                MyBase.Tables.Add(New ParagrafiDataTable(ds.Tables("Paragrafi")))
            End If
            If (Not (ds.Tables("AiutiCompilativi")) Is Nothing) Then
                MyBase.Tables.Add(New AiutiCompilativiDataTable(ds.Tables("AiutiCompilativi")))
            End If
            If (Not (ds.Tables("AiutiValutativi")) Is Nothing) Then
                MyBase.Tables.Add(New AiutiValutativiDataTable(ds.Tables("AiutiValutativi")))
            End If
            If (Not (ds.Tables("Esempi")) Is Nothing) Then
                MyBase.Tables.Add(New EsempiDataTable(ds.Tables("Esempi")))
            End If
            If (Not (ds.Tables("Variabili")) Is Nothing) Then
                MyBase.Tables.Add(New VariabiliDataTable(ds.Tables("Variabili")))
            End If
            If (Not (ds.Tables("DatiModulo")) Is Nothing) Then
                MyBase.Tables.Add(New DatiModuloDataTable(ds.Tables("DatiModulo")))
            End If
            If (Not (ds.Tables("Norme")) Is Nothing) Then
                MyBase.Tables.Add(New NormeDataTable(ds.Tables("Norme")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
