' Extends a typed DataSet with a helper that removes Norme rows and a provider of the XML schema
' type for the Norme table, plus strongly typed row wrappers for the Allegati,
' CapitoliCompilativi, CapitoliValutativi and Commi tables. Each row class stores its owning typed
' table in its constructor and reaches columns through that table's column objects, so reads and
' writes go straight to the DataRow's own storage. Each column read inside a Try is paired with
' IsXNull and SetXNull methods; that getter turns a DBNull cast failure into a
' StrongTypingException, so callers test for null before reading. Parent and child links go
' through relations looked up by name on the table, so a renamed relation breaks these accessors
' at run time, not at compile time. The schema provider describes the table as a complex type that
' carries a diffgram. It adds the dataset's own schema to the caller's set only when its byte
' comparison finds no matching copy there.
Partial Public Class XModulo
    Inherits DataSet
    
    Partial Public Class NormeDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Takes the row out of the table's Rows collection outright instead of marking it Deleted.
        ''' No pending deletion stays behind for a later update to send, so use row.Delete() when
        ''' the removal must reach the data source.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNormeRow(ByVal row As NormeRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type that describes this table inside the dataset's XML. The caller's
        ''' XmlSchemaSet is both read and extended: unless a matching copy is found, xs gains the
        ''' dataset schema as a side effect of this call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset instance is created only to read its Namespace and its serializable
            ' schema. No row data passes through it.
            Dim ds As XModulo = New XModulo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits elements from the XML Schema namespace, which is where an
            ' inline schema would sit.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the wildcard optional and
            ' unbounded. The schema object model expresses unbounded as Decimal.MaxValue.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates wildcard content only when a schema for it is known and
            ' otherwise accepts it as it is.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires one element from the diffgram namespace. MinOccurs is 1
            ' and MaxOccurs keeps its default of 1, so the table content is expected in diffgram
            ' form.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            ' The fixed namespace attribute ties the type to the dataset's namespace, so a
            ' consumer can locate the matching schema in the set.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            ' tableTypeName carries the typed table's class name as a fixed value alongside the
            ' namespace.
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "NormeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable yields the schema that xs either already holds a copy of or is
            ' about to receive below.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when xs already has schemas for this target namespace;
            ' otherwise the schema goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1 and then serves as the
                    ' reference for every candidate.
                    dsSchema.Write(s1)
                    ' Every schema in xs under the same target namespace is a candidate, since a
                    ' set can hold several for one namespace.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from an earlier, longer
                        ' candidate from trailing after the current one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first. For example, a 4,200-byte reference against
                        ' a 4,180-byte candidate is skipped without reading either stream.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves both streams positioned at their ends, so both are
                            ' rewound before the byte walk.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams in step while the bytes agree. The loop body
                            ' is empty because ReadByte in the condition does all the work.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match: the type is returned at
                            ' once and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' This Finally block closes both memory streams on every exit path, including
                    ' the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched. The schema is added,
            ' and the same type object is returned as in the match case.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AllegatiRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor so each accessor
        ''' reaches its column object without casting Me.Table again.
        ''' </summary>
        Private tableAllegati As AllegatiDataTable
        
        ''' <summary>
        ''' Friend visibility means rows come from the table's DataRowBuilder, not from New in
        ''' caller code. The cast below throws InvalidCastException if the builder's table is of
        ''' another type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableAllegati = CType(Me.Table,AllegatiDataTable)
        End Sub
        
        ''' <summary>
        ''' Nullable text column. Reading it while it holds DBNull makes the cast throw
        ''' InvalidCastException, which is rethrown as StrongTypingException with the original as
        ''' inner exception, so check IsalCollocazioneNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alCollocazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllegati.alCollocazioneColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'alCollocazione' in table 'Allegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllegati.alCollocazioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read rule as alCollocazione. A DBNull value throws StrongTypingException, so guard
        ''' reads with IsalContenutoNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alContenuto() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllegati.alContenutoColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'alContenuto' in table 'Allegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllegati.alContenutoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read through the same Try and cast. IsalDenominazioneNull tells an absent value apart
        ''' before the getter can throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alDenominazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllegati.alDenominazioneColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'alDenominazione' in table 'Allegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllegati.alDenominazioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the nullable columns, alId has no Try block and no IsNull or SetNull pair. A
        ''' DBNull here therefore surfaces as a plain InvalidCastException, not a
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alId() As Integer
            Get
                Return CType(Me(Me.tableAllegati.alIdColumn),Integer)
            End Get
            Set
                Me(Me.tableAllegati.alIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text column whose getter follows the same DBNull-to-StrongTypingException rule;
        ''' pair reads with IsalIdentificativoNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alIdentificativo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllegati.alIdentificativoColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'alIdentificativo' in table 'Allegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllegati.alIdentificativoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' alNumero is kept as a String even though its name suggests a number, so any numeric
        ''' parsing is left to callers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllegati.alNumeroColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'alNumero' in table 'Allegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllegati.alNumeroColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column. DBNull does not read as 0 but throws StrongTypingException, so
        ''' IsalOrdineNull is the only way to tell a missing order from a stored value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAllegati.alOrdineColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'alOrdine' in table 'Allegati' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllegati.alOrdineColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' comCodice has no Try and no null pair, so reading a DBNull throws InvalidCastException
        ''' directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableAllegati.comCodiceColumn),String)
            End Get
            Set
                Me(Me.tableAllegati.comCodiceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Resolves the parent row through the relation named "CommiAllegati" on this table. The
        ''' getter returns Nothing when no parent matches; the setter copies the parent's key values
        ''' into this row's linking columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommiRow() As CommiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CommiAllegati")),CommiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CommiAllegati"))
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull reports True when the column holds DBNull. Test it before the matching getter to
        ''' avoid the StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsalCollocazioneNull() As Boolean
            Return Me.IsNull(Me.tableAllegati.alCollocazioneColumn)
        End Function
        
        ''' <summary>
        ''' Clears the column by writing DBNull, not Nothing; afterwards the getter throws until a
        ''' new value is assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetalCollocazioneNull()
            Me(Me.tableAllegati.alCollocazioneColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the column behind alContenuto.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsalContenutoNull() As Boolean
            Return Me.IsNull(Me.tableAllegati.alContenutoColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in alContenuto; reads then fail until it is set again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetalContenutoNull()
            Me(Me.tableAllegati.alContenutoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards alDenominazione reads against a stored DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsalDenominazioneNull() As Boolean
            Return Me.IsNull(Me.tableAllegati.alDenominazioneColumn)
        End Function
        
        ''' <summary>
        ''' Marks alDenominazione as missing by writing DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetalDenominazioneNull()
            Me(Me.tableAllegati.alDenominazioneColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test paired with the alIdentificativo getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsalIdentificativoNull() As Boolean
            Return Me.IsNull(Me.tableAllegati.alIdentificativoColumn)
        End Function
        
        ''' <summary>
        ''' Clears alIdentificativo to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetalIdentificativoNull()
            Me(Me.tableAllegati.alIdentificativoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test paired with the alNumero getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsalNumeroNull() As Boolean
            Return Me.IsNull(Me.tableAllegati.alNumeroColumn)
        End Function
        
        ''' <summary>
        ''' Clears alNumero to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetalNumeroNull()
            Me(Me.tableAllegati.alNumeroColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes a missing alOrdine from a real number, since the Integer getter cannot
        ''' return a value for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsalOrdineNull() As Boolean
            Return Me.IsNull(Me.tableAllegati.alOrdineColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into the Integer column, which the typed property cannot express with an
        ''' Integer value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetalOrdineNull()
            Me(Me.tableAllegati.alOrdineColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CapitoliCompilativiRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed owning table, cached once at construction for every column lookup below.
        ''' </summary>
        Private tableCapitoliCompilativi As CapitoliCompilativiDataTable
        
        ''' <summary>
        ''' Created by the table through a DataRowBuilder; the cast to CapitoliCompilativiDataTable
        ''' throws if the row belongs to a different table type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableCapitoliCompilativi = CType(Me.Table,CapitoliCompilativiDataTable)
        End Sub
        
        ''' <summary>
        ''' Nullable text column. A DBNull read is rethrown as StrongTypingException, so call
        ''' IsccDescrizioneNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ccDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableCapitoliCompilativi.ccDescrizioneColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ccDescrizione' in table 'CapitoliCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCapitoliCompilativi.ccDescrizioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read as ccDescrizione, with IsccNoteUtenteNull as its null test.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ccNoteUtente() As String
            Get
                Try 
                    Return CType(Me(Me.tableCapitoliCompilativi.ccNoteUtenteColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ccNoteUtente' in table 'CapitoliCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCapitoliCompilativi.ccNoteUtenteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ccNumero has no Try block and no null pair, so a DBNull raises InvalidCastException
        ''' unwrapped.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ccNumero() As String
            Get
                Return CType(Me(Me.tableCapitoliCompilativi.ccNumeroColumn),String)
            End Get
            Set
                Me(Me.tableCapitoliCompilativi.ccNumeroColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column whose DBNull state throws StrongTypingException instead of reading as 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ccOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCapitoliCompilativi.ccOrdineColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ccOrdine' in table 'CapitoliCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCapitoliCompilativi.ccOrdineColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean column: a DBNull is not read as False but throws StrongTypingException, so check
        ''' IsccStampabileNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ccStampabile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCapitoliCompilativi.ccStampabileColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ccStampabile' in table 'CapitoliCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCapitoliCompilativi.ccStampabileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text column guarded by IsccTitoloNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ccTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCapitoliCompilativi.ccTitoloColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ccTitolo' in table 'CapitoliCompilativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCapitoliCompilativi.ccTitoloColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' sezNumero has no Try and no null pair; a DBNull here throws InvalidCastException
        ''' directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezNumero() As String
            Get
                Return CType(Me(Me.tableCapitoliCompilativi.sezNumeroColumn),String)
            End Get
            Set
                Me(Me.tableCapitoliCompilativi.sezNumeroColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parent Sezioni row through the relation named "SezioniCapitoliCompilativi". Nothing
        ''' comes back when no parent matches, and the setter writes the parent's key values into
        ''' this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SezioniRow() As SezioniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SezioniCapitoliCompilativi")),SezioniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("SezioniCapitoliCompilativi"))
            End Set
        End Property
        
        ''' <summary>
        ''' Null test for ccDescrizione.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsccDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableCapitoliCompilativi.ccDescrizioneColumn)
        End Function
        
        ''' <summary>
        ''' Clears ccDescrizione to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetccDescrizioneNull()
            Me(Me.tableCapitoliCompilativi.ccDescrizioneColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ccNoteUtente.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsccNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableCapitoliCompilativi.ccNoteUtenteColumn)
        End Function
        
        ''' <summary>
        ''' Clears ccNoteUtente to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetccNoteUtenteNull()
            Me(Me.tableCapitoliCompilativi.ccNoteUtenteColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers tell a missing ccOrdine from a stored Integer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsccOrdineNull() As Boolean
            Return Me.IsNull(Me.tableCapitoliCompilativi.ccOrdineColumn)
        End Function
        
        ''' <summary>
        ''' Clears ccOrdine to DBNull, a state the Integer property cannot hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetccOrdineNull()
            Me(Me.tableCapitoliCompilativi.ccOrdineColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Separates the DBNull state of ccStampabile from True and False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsccStampabileNull() As Boolean
            Return Me.IsNull(Me.tableCapitoliCompilativi.ccStampabileColumn)
        End Function
        
        ''' <summary>
        ''' Puts ccStampabile into its third, DBNull state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetccStampabileNull()
            Me(Me.tableCapitoliCompilativi.ccStampabileColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ccTitolo.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsccTitoloNull() As Boolean
            Return Me.IsNull(Me.tableCapitoliCompilativi.ccTitoloColumn)
        End Function
        
        ''' <summary>
        ''' Clears ccTitolo to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetccTitoloNull()
            Me(Me.tableCapitoliCompilativi.ccTitoloColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns the child RequisitiCompilativi rows linked to this row, looking the relation up
        ''' by name on each call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRequisitiCompilativiRows() As RequisitiCompilativiRow()
            ' When the table has no relation by that name, the lookup yields Nothing. The method
            ' then returns an empty array, since bounds of -1 give zero elements, instead of
            ' passing Nothing to GetChildRows.
            If (Me.Table.ChildRelations("CapitoliCompilativiRequisitiCompilativi") Is Nothing) Then
                Return New RequisitiCompilativiRow(-1) {}
            Else
                ' GetChildRows returns a DataRow array, cast here to the typed row array that
                ' callers expect.
                Return CType(Me.GetChildRows(Me.Table.ChildRelations("CapitoliCompilativiRequisitiCompilativi")),RequisitiCompilativiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CapitoliValutativiRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed owning table for the CapitoliValutativi columns, cached once at construction.
        ''' </summary>
        Private tableCapitoliValutativi As CapitoliValutativiDataTable
        
        ''' <summary>
        ''' Built through the table's DataRowBuilder; the cast throws if the owning table is not a
        ''' CapitoliValutativiDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableCapitoliValutativi = CType(Me.Table,CapitoliValutativiDataTable)
        End Sub
        
        ''' <summary>
        ''' Nullable text column. DBNull reads are rethrown as StrongTypingException; test
        ''' IscvDescrizioneNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cvDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableCapitoliValutativi.cvDescrizioneColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'cvDescrizione' in table 'CapitoliValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCapitoliValutativi.cvDescrizioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded like cvDescrizione, paired with IscvNoteUtenteNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cvNoteUtente() As String
            Get
                Try 
                    Return CType(Me(Me.tableCapitoliValutativi.cvNoteUtenteColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'cvNoteUtente' in table 'CapitoliValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCapitoliValutativi.cvNoteUtenteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' cvNumero is read with no Try and has no null pair, so a DBNull throws
        ''' InvalidCastException directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cvNumero() As String
            Get
                Return CType(Me(Me.tableCapitoliValutativi.cvNumeroColumn),String)
            End Get
            Set
                Me(Me.tableCapitoliValutativi.cvNumeroColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column. A DBNull throws StrongTypingException rather than returning 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cvOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCapitoliValutativi.cvOrdineColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'cvOrdine' in table 'CapitoliValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCapitoliValutativi.cvOrdineColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean column with three states. DBNull throws on read, so IscvStampabileNull must be
        ''' checked before using the value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cvStampabile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCapitoliValutativi.cvStampabileColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'cvStampabile' in table 'CapitoliValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCapitoliValutativi.cvStampabileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text column guarded by IscvTitoloNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cvTitolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCapitoliValutativi.cvTitoloColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'cvTitolo' in table 'CapitoliValutativi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCapitoliValutativi.cvTitoloColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' sezNumero is read with no Try and has no null pair, so a DBNull surfaces as
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sezNumero() As String
            Get
                Return CType(Me(Me.tableCapitoliValutativi.sezNumeroColumn),String)
            End Get
            Set
                Me(Me.tableCapitoliValutativi.sezNumeroColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parent Sezioni row through the relation named "SezioniCapitoliValutativi". It is Nothing
        ''' when unmatched, and setting it copies the parent's key into this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SezioniRow() As SezioniRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SezioniCapitoliValutativi")),SezioniRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("SezioniCapitoliValutativi"))
            End Set
        End Property
        
        ''' <summary>
        ''' Null test for cvDescrizione.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscvDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableCapitoliValutativi.cvDescrizioneColumn)
        End Function
        
        ''' <summary>
        ''' Clears cvDescrizione to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcvDescrizioneNull()
            Me(Me.tableCapitoliValutativi.cvDescrizioneColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for cvNoteUtente.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscvNoteUtenteNull() As Boolean
            Return Me.IsNull(Me.tableCapitoliValutativi.cvNoteUtenteColumn)
        End Function
        
        ''' <summary>
        ''' Clears cvNoteUtente to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcvNoteUtenteNull()
            Me(Me.tableCapitoliValutativi.cvNoteUtenteColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells a missing cvOrdine apart from a stored Integer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscvOrdineNull() As Boolean
            Return Me.IsNull(Me.tableCapitoliValutativi.cvOrdineColumn)
        End Function
        
        ''' <summary>
        ''' Clears cvOrdine to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcvOrdineNull()
            Me(Me.tableCapitoliValutativi.cvOrdineColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Separates the DBNull state of cvStampabile from True and False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscvStampabileNull() As Boolean
            Return Me.IsNull(Me.tableCapitoliValutativi.cvStampabileColumn)
        End Function
        
        ''' <summary>
        ''' Puts cvStampabile into its DBNull state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcvStampabileNull()
            Me(Me.tableCapitoliValutativi.cvStampabileColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for cvTitolo.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscvTitoloNull() As Boolean
            Return Me.IsNull(Me.tableCapitoliValutativi.cvTitoloColumn)
        End Function
        
        ''' <summary>
        ''' Clears cvTitolo to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcvTitoloNull()
            Me(Me.tableCapitoliValutativi.cvTitoloColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Child RequisitiValutativi rows through the relation named
        ''' "CapitoliValutativiRequisitiValutativi". An empty array comes back when the relation is
        ''' absent, and the cast typed array otherwise.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRequisitiValutativiRows() As RequisitiValutativiRow()
            If (Me.Table.ChildRelations("CapitoliValutativiRequisitiValutativi") Is Nothing) Then
                Return New RequisitiValutativiRow(-1) {}
            Else
                Return CType(Me.GetChildRows(Me.Table.ChildRelations("CapitoliValutativiRequisitiValutativi")),RequisitiValutativiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CommiRow
        Inherits DataRow
        
        ''' <summary>
        ''' Stores the owning table as a CommiDataTable for the accessors below; the cast throws if
        ''' the builder's table is of another type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableCommi = CType(Me.Table,CommiDataTable)
        End Sub
        
        ''' <summary>
        ''' Nullable text column. Reading a DBNull is rethrown as StrongTypingException with the
        ''' cast failure inside.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCheckSum() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommi.comCheckSumColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'comCheckSum' in table 'Commi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommi.comCheckSumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' comCodice has no Try, so a DBNull here raises InvalidCastException unwrapped.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comCodice() As String
            Get
                Return CType(Me(Me.tableCommi.comCodiceColumn),String)
            End Get
            Set
                Me(Me.tableCommi.comCodiceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded text read; a DBNull becomes a StrongTypingException naming the Commi table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comDescrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommi.comDescrizioneColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'comDescrizione' in table 'Commi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommi.comDescrizioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read for the user note column of Commi.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comNoteUtente() As String
            Get
                Try 
                    Return CType(Me(Me.tableCommi.comNoteUtenteColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'comNoteUtente' in table 'Commi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommi.comNoteUtenteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column. A DBNull throws StrongTypingException instead of reading as 0, so a
        ''' stored 0 and a missing value stay distinct.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comNumero() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCommi.comNumeroColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'comNumero' in table 'Commi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCommi.comNumeroColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
