Partial Public Class XLookUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OperazioniDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As XLookUp = New XLookUp()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OperazioniDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatoRow
        Inherits Global.System.Data.DataRow
        
        Private tableStato As StatoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStato = CType(Me.Table,StatoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property staCodice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStato.staCodiceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'staCodice' in table 'Stato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStato.staCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property staDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableStato.staDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'staDescrizione' in table 'Stato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStato.staDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstaCodiceNull() As Boolean
            Return Me.IsNull(Me.tableStato.staCodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstaCodiceNull()
            Me(Me.tableStato.staCodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstaDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableStato.staDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstaDescrizioneNull()
            Me(Me.tableStato.staDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RisultatoRow
        Inherits Global.System.Data.DataRow
        
        Private tableRisultato As RisultatoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRisultato = CType(Me.Table,RisultatoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property risCodice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRisultato.risCodiceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'risCodice' in table 'Risultato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultato.risCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property risDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRisultato.risDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'risDescrizione' in table 'Risultato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRisultato.risDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrisCodiceNull() As Boolean
            Return Me.IsNull(Me.tableRisultato.risCodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrisCodiceNull()
            Me(Me.tableRisultato.risCodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrisDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableRisultato.risDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrisDescrizioneNull()
            Me(Me.tableRisultato.risDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ValutazioneAssistitaSequenzaRow
        Inherits Global.System.Data.DataRow
        
        Private tableValutazioneAssistitaSequenza As ValutazioneAssistitaSequenzaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableValutazioneAssistitaSequenza = CType(Me.Table,ValutazioneAssistitaSequenzaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableValutazioneAssistitaSequenza.comCodiceColumn),String)
            End Get
            Set
                Me(Me.tableValutazioneAssistitaSequenza.comCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property evId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableValutazioneAssistitaSequenza.evIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'evId' in table 'ValutazioneAssistitaSequenza' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableValutazioneAssistitaSequenza.evIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vasNumero() As Integer
            Get
                Return CType(Me(Me.tableValutazioneAssistitaSequenza.vasNumeroColumn),Integer)
            End Get
            Set
                Me(Me.tableValutazioneAssistitaSequenza.vasNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vasRisultato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableValutazioneAssistitaSequenza.vasRisultatoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vasRisultato' in table 'ValutazioneAssistitaSequenza'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValutazioneAssistitaSequenza.vasRisultatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vasCO() As String
            Get
                Try 
                    Return CType(Me(Me.tableValutazioneAssistitaSequenza.vasCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vasCO' in table 'ValutazioneAssistitaSequenza' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValutazioneAssistitaSequenza.vasCOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vasNC() As String
            Get
                Try 
                    Return CType(Me(Me.tableValutazioneAssistitaSequenza.vasNCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vasNC' in table 'ValutazioneAssistitaSequenza' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValutazioneAssistitaSequenza.vasNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vasNA() As String
            Get
                Try 
                    Return CType(Me(Me.tableValutazioneAssistitaSequenza.vasNAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vasNA' in table 'ValutazioneAssistitaSequenza' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableValutazioneAssistitaSequenza.vasNAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsevIdNull() As Boolean
            Return Me.IsNull(Me.tableValutazioneAssistitaSequenza.evIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetevIdNull()
            Me(Me.tableValutazioneAssistitaSequenza.evIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvasRisultatoNull() As Boolean
            Return Me.IsNull(Me.tableValutazioneAssistitaSequenza.vasRisultatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvasRisultatoNull()
            Me(Me.tableValutazioneAssistitaSequenza.vasRisultatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvasCONull() As Boolean
            Return Me.IsNull(Me.tableValutazioneAssistitaSequenza.vasCOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvasCONull()
            Me(Me.tableValutazioneAssistitaSequenza.vasCOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvasNCNull() As Boolean
            Return Me.IsNull(Me.tableValutazioneAssistitaSequenza.vasNCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvasNCNull()
            Me(Me.tableValutazioneAssistitaSequenza.vasNCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvasNANull() As Boolean
            Return Me.IsNull(Me.tableValutazioneAssistitaSequenza.vasNAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvasNANull()
            Me(Me.tableValutazioneAssistitaSequenza.vasNAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VAElementiMultipliRow
        Inherits Global.System.Data.DataRow
        
        Private tableVAElementiMultipli As VAElementiMultipliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVAElementiMultipli = CType(Me.Table,VAElementiMultipliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emId() As Integer
            Get
                Return CType(Me(Me.tableVAElementiMultipli.emIdColumn),Integer)
            End Get
            Set
                Me(Me.tableVAElementiMultipli.emIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property evId() As Integer
            Get
                Return CType(Me(Me.tableVAElementiMultipli.evIdColumn),Integer)
            End Get
            Set
                Me(Me.tableVAElementiMultipli.evIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableVAElementiMultipli.comCodiceColumn),String)
            End Get
            Set
                Me(Me.tableVAElementiMultipli.comCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVAElementiMultipli.emTitoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emTitolo' in table 'VAElementiMultipli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVAElementiMultipli.emTitoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVAElementiMultipli.emOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emOrdine' in table 'VAElementiMultipli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVAElementiMultipli.emOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emRisultati() As String
            Get
                Try 
                    Return CType(Me(Me.tableVAElementiMultipli.emRisultatiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emRisultati' in table 'VAElementiMultipli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVAElementiMultipli.emRisultatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemTitoloNull() As Boolean
            Return Me.IsNull(Me.tableVAElementiMultipli.emTitoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemTitoloNull()
            Me(Me.tableVAElementiMultipli.emTitoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemOrdineNull() As Boolean
            Return Me.IsNull(Me.tableVAElementiMultipli.emOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemOrdineNull()
            Me(Me.tableVAElementiMultipli.emOrdineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemRisultatiNull() As Boolean
            Return Me.IsNull(Me.tableVAElementiMultipli.emRisultatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemRisultatiNull()
            Me(Me.tableVAElementiMultipli.emRisultatiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VARisposteMultipleRow
        Inherits Global.System.Data.DataRow
        
        Private tableVARisposteMultiple As VARisposteMultipleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVARisposteMultiple = CType(Me.Table,VARisposteMultipleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rmId() As Integer
            Get
                Return CType(Me(Me.tableVARisposteMultiple.rmIdColumn),Integer)
            End Get
            Set
                Me(Me.tableVARisposteMultiple.rmIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emId() As Integer
            Get
                Return CType(Me(Me.tableVARisposteMultiple.emIdColumn),Integer)
            End Get
            Set
                Me(Me.tableVARisposteMultiple.emIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property evId() As Integer
            Get
                Return CType(Me(Me.tableVARisposteMultiple.evIdColumn),Integer)
            End Get
            Set
                Me(Me.tableVARisposteMultiple.evIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableVARisposteMultiple.comCodiceColumn),String)
            End Get
            Set
                Me(Me.tableVARisposteMultiple.comCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property varStato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVARisposteMultiple.varStatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'varStato' in table 'VARisposteMultiple' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVARisposteMultiple.varStatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rmTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVARisposteMultiple.rmTitoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rmTitolo' in table 'VARisposteMultiple' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVARisposteMultiple.rmTitoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rmOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVARisposteMultiple.rmOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rmOrdine' in table 'VARisposteMultiple' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVARisposteMultiple.rmOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvarStatoNull() As Boolean
            Return Me.IsNull(Me.tableVARisposteMultiple.varStatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvarStatoNull()
            Me(Me.tableVARisposteMultiple.varStatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrmTitoloNull() As Boolean
            Return Me.IsNull(Me.tableVARisposteMultiple.rmTitoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrmTitoloNull()
            Me(Me.tableVARisposteMultiple.rmTitoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrmOrdineNull() As Boolean
            Return Me.IsNull(Me.tableVARisposteMultiple.rmOrdineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrmOrdineNull()
            Me(Me.tableVARisposteMultiple.rmOrdineColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PericoliRow
        Inherits Global.System.Data.DataRow
        
        Private tablePericoli As PericoliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePericoli = CType(Me.Table,PericoliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property perCodice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePericoli.perCodiceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perCodice' in table 'Pericoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePericoli.perCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property perDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tablePericoli.perDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perDescrizione' in table 'Pericoli' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePericoli.perDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsperCodiceNull() As Boolean
            Return Me.IsNull(Me.tablePericoli.perCodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetperCodiceNull()
            Me(Me.tablePericoli.perCodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsperDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tablePericoli.perDescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetperDescrizioneNull()
            Me(Me.tablePericoli.perDescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GravitaRow
        Inherits Global.System.Data.DataRow
        
        Private tableGravita As GravitaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGravita = CType(Me.Table,GravitaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property graCodice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGravita.graCodiceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'graCodice' in table 'Gravita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGravita.graCodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property graDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableGravita.graDescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'graDescrizione' in table 'Gravita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGravita.graDescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgraCodiceNull() As Boolean
            Return Me.IsNull(Me.tableGravita.graCodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgraCodiceNull()
            Me(Me.tableGravita.graCodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
