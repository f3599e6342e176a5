'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("XLookUp"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class XLookUp
    Inherits Global.System.Data.DataSet
    
    Private tableStato As StatoDataTable
    
    Private tableRisultato As RisultatoDataTable
    
    Private tableValutazioneAssistitaSequenza As ValutazioneAssistitaSequenzaDataTable
    
    Private tableVAElementiMultipli As VAElementiMultipliDataTable
    
    Private tableVARisposteMultiple As VARisposteMultipleDataTable
    
    Private tablePericoli As PericoliDataTable
    
    Private tableGravita As GravitaDataTable
    
    Private tableFrequenza As FrequenzaDataTable
    
    Private tableProbabilita As ProbabilitaDataTable
    
    Private tableEvitabilita As EvitabilitaDataTable
    
    Private tableTipologiaCriticita As TipologiaCriticitaDataTable
    
    Private tableOperazioni As OperazioniDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Stato")) Is Nothing) Then
                MyBase.Tables.Add(New StatoDataTable(ds.Tables("Stato")))
            End If
            If (Not (ds.Tables("Risultato")) Is Nothing) Then
                MyBase.Tables.Add(New RisultatoDataTable(ds.Tables("Risultato")))
            End If
            If (Not (ds.Tables("ValutazioneAssistitaSequenza")) Is Nothing) Then
                MyBase.Tables.Add(New ValutazioneAssistitaSequenzaDataTable(ds.Tables("ValutazioneAssistitaSequenza")))
            End If
            If (Not (ds.Tables("VAElementiMultipli")) Is Nothing) Then
                MyBase.Tables.Add(New VAElementiMultipliDataTable(ds.Tables("VAElementiMultipli")))
            End If
            If (Not (ds.Tables("VARisposteMultiple")) Is Nothing) Then
                MyBase.Tables.Add(New VARisposteMultipleDataTable(ds.Tables("VARisposteMultiple")))
            End If
            If (Not (ds.Tables("Pericoli")) Is Nothing) Then
                MyBase.Tables.Add(New PericoliDataTable(ds.Tables("Pericoli")))
            End If
            If (Not (ds.Tables("Gravita")) Is Nothing) Then
                MyBase.Tables.Add(New GravitaDataTable(ds.Tables("Gravita")))
            End If
            If (Not (ds.Tables("Frequenza")) Is Nothing) Then
                MyBase.Tables.Add(New FrequenzaDataTable(ds.Tables("Frequenza")))
            End If
            If (Not (ds.Tables("Probabilita")) Is Nothing) Then
                MyBase.Tables.Add(New ProbabilitaDataTable(ds.Tables("Probabilita")))
            End If
            If (Not (ds.Tables("Evitabilita")) Is Nothing) Then
                MyBase.Tables.Add(New EvitabilitaDataTable(ds.Tables("Evitabilita")))
            End If
            If (Not (ds.Tables("TipologiaCriticita")) Is Nothing) Then
                MyBase.Tables.Add(New TipologiaCriticitaDataTable(ds.Tables("TipologiaCriticita")))
            End If
            If (Not (ds.Tables("Operazioni")) Is Nothing) Then
                MyBase.Tables.Add(New OperazioniDataTable(ds.Tables("Operazioni")))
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
    Public ReadOnly Property Stato() As StatoDataTable
        Get
            Return Me.tableStato
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Risultato() As RisultatoDataTable
        Get
            Return Me.tableRisultato
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ValutazioneAssistitaSequenza() As ValutazioneAssistitaSequenzaDataTable
        Get
            Return Me.tableValutazioneAssistitaSequenza
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VAElementiMultipli() As VAElementiMultipliDataTable
        Get
            Return Me.tableVAElementiMultipli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VARisposteMultiple() As VARisposteMultipleDataTable
        Get
            Return Me.tableVARisposteMultiple
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pericoli() As PericoliDataTable
        Get
            Return Me.tablePericoli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gravita() As GravitaDataTable
        Get
            Return Me.tableGravita
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Frequenza() As FrequenzaDataTable
        Get
            Return Me.tableFrequenza
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Probabilita() As ProbabilitaDataTable
        Get
            Return Me.tableProbabilita
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Evitabilita() As EvitabilitaDataTable
        Get
            Return Me.tableEvitabilita
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipologiaCriticita() As TipologiaCriticitaDataTable
        Get
            Return Me.tableTipologiaCriticita
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Operazioni() As OperazioniDataTable
        Get
            Return Me.tableOperazioni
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
        Dim cln As XLookUp = CType(MyBase.Clone,XLookUp)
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
            Dim ds As Global.System.Data.DataSet = New DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Stato")) Is Nothing) Then
                MyBase.Tables.Add(New StatoDataTable(ds.Tables("Stato")))
            End If
            If (Not (ds.Tables("Risultato")) Is Nothing) Then
                MyBase.Tables.Add(New RisultatoDataTable(ds.Tables("Risultato")))
            End If
            If (Not (ds.Tables("ValutazioneAssistitaSequenza")) Is Nothing) Then
                MyBase.Tables.Add(New ValutazioneAssistitaSequenzaDataTable(ds.Tables("ValutazioneAssistitaSequenza")))
            End If
            If (Not (ds.Tables("VAElementiMultipli")) Is Nothing) Then
                MyBase.Tables.Add(New VAElementiMultipliDataTable(ds.Tables("VAElementiMultipli")))
            End If
            If (Not (ds.Tables("VARisposteMultiple")) Is Nothing) Then
                MyBase.Tables.Add(New VARisposteMultipleDataTable(ds.Tables("VARisposteMultiple")))
            End If
            If (Not (ds.Tables("Pericoli")) Is Nothing) Then
                MyBase.Tables.Add(New PericoliDataTable(ds.Tables("Pericoli")))
            End If
            If (Not (ds.Tables("Gravita")) Is Nothing) Then
                MyBase.Tables.Add(New GravitaDataTable(ds.Tables("Gravita")))
            End If
            If (Not (ds.Tables("Frequenza")) Is Nothing) Then
                MyBase.Tables.Add(New FrequenzaDataTable(ds.Tables("Frequenza")))
            End If
            If (Not (ds.Tables("Probabilita")) Is Nothing) Then
                MyBase.Tables.Add(New ProbabilitaDataTable(ds.Tables("Probabilita")))
            End If
            If (Not (ds.Tables("Evitabilita")) Is Nothing) Then
                MyBase.Tables.Add(New EvitabilitaDataTable(ds.Tables("Evitabilita")))
            End If
            If (Not (ds.Tables("TipologiaCriticita")) Is Nothing) Then
                MyBase.Tables.Add(New TipologiaCriticitaDataTable(ds.Tables("TipologiaCriticita")))
            End If
            If (Not (ds.Tables("Operazioni")) Is Nothing) Then
                MyBase.Tables.Add(New OperazioniDataTable(ds.Tables("Operazioni")))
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
        Me.tableStato = CType(MyBase.Tables("Stato"),StatoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStato) Is Nothing) Then
                Me.tableStato.InitVars
            End If
        End If
        Me.tableRisultato = CType(MyBase.Tables("Risultato"),RisultatoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRisultato) Is Nothing) Then
                Me.tableRisultato.InitVars
            End If
        End If
        Me.tableValutazioneAssistitaSequenza = CType(MyBase.Tables("ValutazioneAssistitaSequenza"),ValutazioneAssistitaSequenzaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableValutazioneAssistitaSequenza) Is Nothing) Then
                Me.tableValutazioneAssistitaSequenza.InitVars
            End If
        End If
        Me.tableVAElementiMultipli = CType(MyBase.Tables("VAElementiMultipli"),VAElementiMultipliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVAElementiMultipli) Is Nothing) Then
                Me.tableVAElementiMultipli.InitVars
            End If
        End If
        Me.tableVARisposteMultiple = CType(MyBase.Tables("VARisposteMultiple"),VARisposteMultipleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVARisposteMultiple) Is Nothing) Then
                Me.tableVARisposteMultiple.InitVars
            End If
        End If
        Me.tablePericoli = CType(MyBase.Tables("Pericoli"),PericoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePericoli) Is Nothing) Then
                Me.tablePericoli.InitVars
            End If
        End If
        Me.tableGravita = CType(MyBase.Tables("Gravita"),GravitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGravita) Is Nothing) Then
                Me.tableGravita.InitVars
            End If
        End If
        Me.tableFrequenza = CType(MyBase.Tables("Frequenza"),FrequenzaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFrequenza) Is Nothing) Then
                Me.tableFrequenza.InitVars
            End If
        End If
        Me.tableProbabilita = CType(MyBase.Tables("Probabilita"),ProbabilitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProbabilita) Is Nothing) Then
                Me.tableProbabilita.InitVars
            End If
        End If
        Me.tableEvitabilita = CType(MyBase.Tables("Evitabilita"),EvitabilitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEvitabilita) Is Nothing) Then
                Me.tableEvitabilita.InitVars
            End If
        End If
        Me.tableTipologiaCriticita = CType(MyBase.Tables("TipologiaCriticita"),TipologiaCriticitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipologiaCriticita) Is Nothing) Then
                Me.tableTipologiaCriticita.InitVars
            End If
        End If
        Me.tableOperazioni = CType(MyBase.Tables("Operazioni"),OperazioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOperazioni) Is Nothing) Then
                Me.tableOperazioni.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "XLookUp"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/XLookUp.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("it-IT")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableStato = New StatoDataTable()
        MyBase.Tables.Add(Me.tableStato)
        Me.tableRisultato = New RisultatoDataTable()
        MyBase.Tables.Add(Me.tableRisultato)
        Me.tableValutazioneAssistitaSequenza = New ValutazioneAssistitaSequenzaDataTable()
        MyBase.Tables.Add(Me.tableValutazioneAssistitaSequenza)
        Me.tableVAElementiMultipli = New VAElementiMultipliDataTable()
        MyBase.Tables.Add(Me.tableVAElementiMultipli)
        Me.tableVARisposteMultiple = New VARisposteMultipleDataTable()
        MyBase.Tables.Add(Me.tableVARisposteMultiple)
        Me.tablePericoli = New PericoliDataTable()
        MyBase.Tables.Add(Me.tablePericoli)
        Me.tableGravita = New GravitaDataTable()
        MyBase.Tables.Add(Me.tableGravita)
        Me.tableFrequenza = New FrequenzaDataTable()
        MyBase.Tables.Add(Me.tableFrequenza)
        Me.tableProbabilita = New ProbabilitaDataTable()
        MyBase.Tables.Add(Me.tableProbabilita)
        Me.tableEvitabilita = New EvitabilitaDataTable()
        MyBase.Tables.Add(Me.tableEvitabilita)
        Me.tableTipologiaCriticita = New TipologiaCriticitaDataTable()
        MyBase.Tables.Add(Me.tableTipologiaCriticita)
        Me.tableOperazioni = New OperazioniDataTable()
        MyBase.Tables.Add(Me.tableOperazioni)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStato() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRisultato() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeValutazioneAssistitaSequenza() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVAElementiMultipli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVARisposteMultiple() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePericoli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGravita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFrequenza() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProbabilita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEvitabilita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipologiaCriticita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOperazioni() As Boolean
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
        Dim ds As XLookUp = New XLookUp()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class StatoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnstaCodice As Global.System.Data.DataColumn
        
        Private columnstaDescrizione As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Stato"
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
        Public ReadOnly Property staCodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property staDescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstaDescrizione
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As StatoRow
            Get
                Return CType(Me.Rows(index),StatoRow)
            End Get
        End Property
        
        Public Event StatoRowChanging As StatoRowChangeEventHandler
        
        Public Event StatoRowChanged As StatoRowChangeEventHandler
        
        Public Event StatoRowDeleting As StatoRowChangeEventHandler
        
        Public Event StatoRowDeleted As StatoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddStatoRow(ByVal row As StatoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddStatoRow(ByVal staCodice As Integer, ByVal staDescrizione As String) As StatoRow
            Dim rowStatoRow As StatoRow = CType(Me.NewRow,StatoRow)
            Dim columnValuesArray() As Object = New Object() {staCodice, staDescrizione}
            rowStatoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStatoRow)
            Return rowStatoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StatoDataTable = CType(MyBase.Clone,StatoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StatoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnstaCodice = MyBase.Columns("staCodice")
            Me.columnstaDescrizione = MyBase.Columns("staDescrizione")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnstaCodice = New Global.System.Data.DataColumn("staCodice", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaCodice)
            Me.columnstaDescrizione = New Global.System.Data.DataColumn("staDescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaDescrizione)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewStatoRow() As StatoRow
            Return CType(Me.NewRow,StatoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StatoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StatoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StatoRowChanged(Me, New StatoRowChangeEvent(CType(e.Row,StatoRow), e.Action))
        End Sub
        
    End Class
    
End Class
