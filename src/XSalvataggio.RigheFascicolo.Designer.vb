Partial Public Class XSalvataggio
    Inherits Global.System.Data.DataSet

    Partial Public Class FasiVitaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As XSalvataggio = New XSalvataggio
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FasiVitaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class DatiModuloRow
        Inherits Global.System.Data.DataRow

        Private tableDatiModulo As DatiModuloDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDatiModulo = CType(Me.Table, DatiModuloDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dmData() As String
            Get
                Try
                    Return CType(Me(Me.tableDatiModulo.dmDataColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmData' in table 'DatiModulo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDatiModulo.dmDataColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dmId() As Integer
            Get
                Return CType(Me(Me.tableDatiModulo.dmIdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableDatiModulo.dmIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dmLingua() As String
            Get
                Try
                    Return CType(Me(Me.tableDatiModulo.dmLinguaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmLingua' in table 'DatiModulo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDatiModulo.dmLinguaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dmNote() As String
            Get
                Try
                    Return CType(Me(Me.tableDatiModulo.dmNoteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmNote' in table 'DatiModulo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDatiModulo.dmNoteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dmSchema() As Integer
            Get
                Try
                    Return CType(Me(Me.tableDatiModulo.dmSchemaColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmSchema' in table 'DatiModulo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableDatiModulo.dmSchemaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dmSoftware() As String
            Get
                Try
                    Return CType(Me(Me.tableDatiModulo.dmSoftwareColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmSoftware' in table 'DatiModulo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDatiModulo.dmSoftwareColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dmTipo() As String
            Get
                Try
                    Return CType(Me(Me.tableDatiModulo.dmTipoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmTipo' in table 'DatiModulo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDatiModulo.dmTipoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dmVersione() As Integer
            Get
                Try
                    Return CType(Me(Me.tableDatiModulo.dmVersioneColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmVersione' in table 'DatiModulo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableDatiModulo.dmVersioneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdmDataNull() As Boolean
            Return Me.IsNull(Me.tableDatiModulo.dmDataColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdmDataNull()
            Me(Me.tableDatiModulo.dmDataColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdmLinguaNull() As Boolean
            Return Me.IsNull(Me.tableDatiModulo.dmLinguaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdmLinguaNull()
            Me(Me.tableDatiModulo.dmLinguaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdmNoteNull() As Boolean
            Return Me.IsNull(Me.tableDatiModulo.dmNoteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdmNoteNull()
            Me(Me.tableDatiModulo.dmNoteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdmSchemaNull() As Boolean
            Return Me.IsNull(Me.tableDatiModulo.dmSchemaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdmSchemaNull()
            Me(Me.tableDatiModulo.dmSchemaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdmSoftwareNull() As Boolean
            Return Me.IsNull(Me.tableDatiModulo.dmSoftwareColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdmSoftwareNull()
            Me(Me.tableDatiModulo.dmSoftwareColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdmTipoNull() As Boolean
            Return Me.IsNull(Me.tableDatiModulo.dmTipoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdmTipoNull()
            Me(Me.tableDatiModulo.dmTipoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdmVersioneNull() As Boolean
            Return Me.IsNull(Me.tableDatiModulo.dmVersioneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdmVersioneNull()
            Me(Me.tableDatiModulo.dmVersioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ElementiCompilativiRow
        Inherits Global.System.Data.DataRow

        Private tableElementiCompilativi As ElementiCompilativiDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableElementiCompilativi = CType(Me.Table, ElementiCompilativiDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ecCodice() As String
            Get
                Return CType(Me(Me.tableElementiCompilativi.ecCodiceColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableElementiCompilativi.ecCodiceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ecValore() As String
            Get
                Try
                    Return CType(Me(Me.tableElementiCompilativi.ecValoreColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ecValore' in table 'ElementiCompilativi' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableElementiCompilativi.ecValoreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsecValoreNull() As Boolean
            Return Me.IsNull(Me.tableElementiCompilativi.ecValoreColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetecValoreNull()
            Me(Me.tableElementiCompilativi.ecValoreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class VariabiliRow
        Inherits Global.System.Data.DataRow

        Private tableVariabili As VariabiliDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVariabili = CType(Me.Table, VariabiliDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property varValore() As String
            Get
                Try
                    Return CType(Me(Me.tableVariabili.varValoreColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'varValore' in table 'Variabili' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableVariabili.varValoreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property varVariabile() As String
            Get
                Return CType(Me(Me.tableVariabili.varVariabileColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableVariabili.varVariabileColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsvarValoreNull() As Boolean
            Return Me.IsNull(Me.tableVariabili.varValoreColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetvarValoreNull()
            Me(Me.tableVariabili.varValoreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class FtRiepilogoRow
        Inherits Global.System.Data.DataRow

        Private tableFtRiepilogo As FtRiepilogoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFtRiepilogo = CType(Me.Table, FtRiepilogoDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableFtRiepilogo.comCodiceColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableFtRiepilogo.comCodiceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ftrRisultato() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFtRiepilogo.ftrRisultatoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ftrRisultato' in table 'FtRiepilogo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFtRiepilogo.ftrRisultatoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ftrStato() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFtRiepilogo.ftrStatoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ftrStato' in table 'FtRiepilogo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFtRiepilogo.ftrStatoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsftrRisultatoNull() As Boolean
            Return Me.IsNull(Me.tableFtRiepilogo.ftrRisultatoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetftrRisultatoNull()
            Me(Me.tableFtRiepilogo.ftrRisultatoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsftrStatoNull() As Boolean
            Return Me.IsNull(Me.tableFtRiepilogo.ftrStatoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetftrStatoNull()
            Me(Me.tableFtRiepilogo.ftrStatoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class FtValutazioneRow
        Inherits Global.System.Data.DataRow

        Private tableFtValutazione As FtValutazioneDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFtValutazione = CType(Me.Table, FtValutazioneDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property comCodice() As String
            Get
                Try
                    Return CType(Me(Me.tableFtValutazione.comCodiceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comCodice' in table 'FtValutazione' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFtValutazione.comCodiceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ftvCO() As String
            Get
                Try
                    Return CType(Me(Me.tableFtValutazione.ftvCOColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ftvCO' in table 'FtValutazione' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFtValutazione.ftvCOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ftvEC() As String
            Get
                Try
                    Return CType(Me(Me.tableFtValutazione.ftvECColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ftvEC' in table 'FtValutazione' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFtValutazione.ftvECColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ftvId() As Integer
            Get
                Return CType(Me(Me.tableFtValutazione.ftvIdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFtValutazione.ftvIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ftvMA() As String
            Get
                Try
                    Return CType(Me(Me.tableFtValutazione.ftvMAColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ftvMA' in table 'FtValutazione' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFtValutazione.ftvMAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ftvOrdine() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFtValutazione.ftvOrdineColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ftvOrdine' in table 'FtValutazione' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFtValutazione.ftvOrdineColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscomCodiceNull() As Boolean
            Return Me.IsNull(Me.tableFtValutazione.comCodiceColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcomCodiceNull()
            Me(Me.tableFtValutazione.comCodiceColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsftvCONull() As Boolean
            Return Me.IsNull(Me.tableFtValutazione.ftvCOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetftvCONull()
            Me(Me.tableFtValutazione.ftvCOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsftvECNull() As Boolean
            Return Me.IsNull(Me.tableFtValutazione.ftvECColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetftvECNull()
            Me(Me.tableFtValutazione.ftvECColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsftvMANull() As Boolean
            Return Me.IsNull(Me.tableFtValutazione.ftvMAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetftvMANull()
            Me(Me.tableFtValutazione.ftvMAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsftvOrdineNull() As Boolean
            Return Me.IsNull(Me.tableFtValutazione.ftvOrdineColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetftvOrdineNull()
            Me(Me.tableFtValutazione.ftvOrdineColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class FtAllegatiRow
        Inherits Global.System.Data.DataRow

        Private tableFtAllegati As FtAllegatiDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFtAllegati = CType(Me.Table, FtAllegatiDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property comCodice() As String
            Get
                Try
                    Return CType(Me(Me.tableFtAllegati.comCodiceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comCodice' in table 'FtAllegati' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFtAllegati.comCodiceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ftaCollocazione() As String
            Get
                Try
                    Return CType(Me(Me.tableFtAllegati.ftaCollocazioneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ftaCollocazione' in table 'FtAllegati' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFtAllegati.ftaCollocazioneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ftaContenuto() As String
            Get
                Try
                    Return CType(Me(Me.tableFtAllegati.ftaContenutoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ftaContenuto' in table 'FtAllegati' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFtAllegati.ftaContenutoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ftaDenominazione() As String
            Get
                Try
                    Return CType(Me(Me.tableFtAllegati.ftaDenominazioneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ftaDenominazione' in table 'FtAllegati' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFtAllegati.ftaDenominazioneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ftaId() As Integer
            Get
                Return CType(Me(Me.tableFtAllegati.ftaIdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFtAllegati.ftaIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ftaIdentificativo() As String
            Get
                Try
                    Return CType(Me(Me.tableFtAllegati.ftaIdentificativoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ftaIdentificativo' in table 'FtAllegati' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFtAllegati.ftaIdentificativoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ftaNumero() As String
            Get
                Try
                    Return CType(Me(Me.tableFtAllegati.ftaNumeroColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ftaNumero' in table 'FtAllegati' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFtAllegati.ftaNumeroColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ftaOrdine() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFtAllegati.ftaOrdineColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ftaOrdine' in table 'FtAllegati' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFtAllegati.ftaOrdineColumn) = value
            End Set
        End Property

    End Class

End Class
