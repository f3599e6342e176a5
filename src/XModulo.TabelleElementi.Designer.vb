Option Strict Off
Option Explicit On

Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ElementiCompilativiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As XModulo = New XModulo()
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
            attribute2.FixedValue = "ElementiCompilativiDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ElementiMultipliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncomCodice As Global.System.Data.DataColumn
        
        Private columnemDescrizione As Global.System.Data.DataColumn
        
        Private columnemId As Global.System.Data.DataColumn
        
        Private columnemNoteUtente As Global.System.Data.DataColumn
        
        Private columnemOrdine As Global.System.Data.DataColumn
        
        Private columnemRisultati As Global.System.Data.DataColumn
        
        Private columnemTitolo As Global.System.Data.DataColumn
        
        Private columnevId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ElementiMultipli"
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
        Public ReadOnly Property comCodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emDescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emNoteUtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemNoteUtente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemOrdine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emRisultatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemRisultati
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emTitoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemTitolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevId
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ElementiMultipliRow
            Get
                Return CType(Me.Rows(index),ElementiMultipliRow)
            End Get
        End Property
        
        Public Event ElementiMultipliRowChanging As ElementiMultipliRowChangeEventHandler
        
        Public Event ElementiMultipliRowChanged As ElementiMultipliRowChangeEventHandler
        
        Public Event ElementiMultipliRowDeleting As ElementiMultipliRowChangeEventHandler
        
        Public Event ElementiMultipliRowDeleted As ElementiMultipliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddElementiMultipliRow(ByVal row As ElementiMultipliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddElementiMultipliRow(ByVal comCodice As String, ByVal emDescrizione As String, ByVal emNoteUtente As String, ByVal emOrdine As Integer, ByVal emRisultati As String, ByVal emTitolo As String, ByVal evId As Integer) As ElementiMultipliRow
            Dim rowElementiMultipliRow As ElementiMultipliRow = CType(Me.NewRow,ElementiMultipliRow)
            Dim columnValuesArray() As Object = New Object() {comCodice, emDescrizione, Nothing, emNoteUtente, emOrdine, emRisultati, emTitolo, evId}
            rowElementiMultipliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowElementiMultipliRow)
            Return rowElementiMultipliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycomCodiceemIdevId(ByVal comCodice As String, ByVal emId As Integer, ByVal evId As Integer) As ElementiMultipliRow
            Return CType(Me.Rows.Find(New Object() {comCodice, emId, evId}),ElementiMultipliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ElementiMultipliDataTable = CType(MyBase.Clone,ElementiMultipliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ElementiMultipliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncomCodice = MyBase.Columns("comCodice")
            Me.columnemDescrizione = MyBase.Columns("emDescrizione")
            Me.columnemId = MyBase.Columns("emId")
            Me.columnemNoteUtente = MyBase.Columns("emNoteUtente")
            Me.columnemOrdine = MyBase.Columns("emOrdine")
            Me.columnemRisultati = MyBase.Columns("emRisultati")
            Me.columnemTitolo = MyBase.Columns("emTitolo")
            Me.columnevId = MyBase.Columns("evId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncomCodice = New Global.System.Data.DataColumn("comCodice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomCodice)
            Me.columnemDescrizione = New Global.System.Data.DataColumn("emDescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemDescrizione)
            Me.columnemId = New Global.System.Data.DataColumn("emId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemId)
            Me.columnemNoteUtente = New Global.System.Data.DataColumn("emNoteUtente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemNoteUtente)
            Me.columnemOrdine = New Global.System.Data.DataColumn("emOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemOrdine)
            Me.columnemRisultati = New Global.System.Data.DataColumn("emRisultati", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemRisultati)
            Me.columnemTitolo = New Global.System.Data.DataColumn("emTitolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemTitolo)
            Me.columnevId = New Global.System.Data.DataColumn("evId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevId)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncomCodice, Me.columnemId, Me.columnevId}, true))
            Me.columncomCodice.AllowDBNull = false
            Me.columnemId.AutoIncrement = true
            Me.columnemId.AllowDBNull = false
            Me.columnevId.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewElementiMultipliRow() As ElementiMultipliRow
            Return CType(Me.NewRow,ElementiMultipliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ElementiMultipliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ElementiMultipliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ElementiMultipliRowChanged(Me, New ElementiMultipliRowChangeEvent(CType(e.Row,ElementiMultipliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ElementiMultipliRowChanging(Me, New ElementiMultipliRowChangeEvent(CType(e.Row,ElementiMultipliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ElementiMultipliRowDeleted(Me, New ElementiMultipliRowChangeEvent(CType(e.Row,ElementiMultipliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ElementiMultipliRowDeleting(Me, New ElementiMultipliRowChangeEvent(CType(e.Row,ElementiMultipliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveElementiMultipliRow(ByVal row As ElementiMultipliRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As XModulo = New XModulo()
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
            attribute2.FixedValue = "ElementiMultipliDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ElementiValutativiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncomCodice As Global.System.Data.DataColumn
        
        Private columnevCommentoNo As Global.System.Data.DataColumn
        
        Private columnevCommentoSi As Global.System.Data.DataColumn
        
        Private columnevDescrizione As Global.System.Data.DataColumn
        
        Private columnevDestinazioneNo As Global.System.Data.DataColumn
        
        Private columnevDestinazioneSi As Global.System.Data.DataColumn
        
        Private columnevId As Global.System.Data.DataColumn
        
        Private columnevNoteUtente As Global.System.Data.DataColumn
        
        Private columnevOrdine As Global.System.Data.DataColumn
        
        Private columnevRisultatoNo As Global.System.Data.DataColumn
        
        Private columnevRisultatoSi As Global.System.Data.DataColumn
        
        Private columnevTesto As Global.System.Data.DataColumn
        
        Private columnevTipo As Global.System.Data.DataColumn
        
        Private columnevTitolo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ElementiValutativi"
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
        Public ReadOnly Property comCodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evCommentoNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevCommentoNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evCommentoSiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevCommentoSi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evDescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evDestinazioneNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevDestinazioneNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evDestinazioneSiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevDestinazioneSi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evNoteUtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevNoteUtente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevOrdine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evRisultatoNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevRisultatoNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evRisultatoSiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevRisultatoSi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evTestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevTesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evTitoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevTitolo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ElementiValutativiRow
            Get
                Return CType(Me.Rows(index),ElementiValutativiRow)
            End Get
        End Property
        
        Public Event ElementiValutativiRowChanging As ElementiValutativiRowChangeEventHandler
        
        Public Event ElementiValutativiRowChanged As ElementiValutativiRowChangeEventHandler
        
        Public Event ElementiValutativiRowDeleting As ElementiValutativiRowChangeEventHandler
        
        Public Event ElementiValutativiRowDeleted As ElementiValutativiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddElementiValutativiRow(ByVal row As ElementiValutativiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddElementiValutativiRow(ByVal parentCommiRowByCommiElementiValutativi As CommiRow, ByVal evCommentoNo As String, ByVal evCommentoSi As String, ByVal evDescrizione As String, ByVal evDestinazioneNo As Integer, ByVal evDestinazioneSi As Integer, ByVal evNoteUtente As String, ByVal evOrdine As Integer, ByVal evRisultatoNo As Integer, ByVal evRisultatoSi As Integer, ByVal evTesto As String, ByVal evTipo As String, ByVal evTitolo As String) As ElementiValutativiRow
            Dim rowElementiValutativiRow As ElementiValutativiRow = CType(Me.NewRow,ElementiValutativiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, evCommentoNo, evCommentoSi, evDescrizione, evDestinazioneNo, evDestinazioneSi, Nothing, evNoteUtente, evOrdine, evRisultatoNo, evRisultatoSi, evTesto, evTipo, evTitolo}
            If (Not (parentCommiRowByCommiElementiValutativi) Is Nothing) Then
                columnValuesArray(0) = parentCommiRowByCommiElementiValutativi(1)
            End If
            rowElementiValutativiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowElementiValutativiRow)
            Return rowElementiValutativiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycomCodiceevId(ByVal comCodice As String, ByVal evId As Integer) As ElementiValutativiRow
            Return CType(Me.Rows.Find(New Object() {comCodice, evId}),ElementiValutativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ElementiValutativiDataTable = CType(MyBase.Clone,ElementiValutativiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ElementiValutativiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncomCodice = MyBase.Columns("comCodice")
            Me.columnevCommentoNo = MyBase.Columns("evCommentoNo")
            Me.columnevCommentoSi = MyBase.Columns("evCommentoSi")
            Me.columnevDescrizione = MyBase.Columns("evDescrizione")
            Me.columnevDestinazioneNo = MyBase.Columns("evDestinazioneNo")
            Me.columnevDestinazioneSi = MyBase.Columns("evDestinazioneSi")
            Me.columnevId = MyBase.Columns("evId")
            Me.columnevNoteUtente = MyBase.Columns("evNoteUtente")
            Me.columnevOrdine = MyBase.Columns("evOrdine")
            Me.columnevRisultatoNo = MyBase.Columns("evRisultatoNo")
            Me.columnevRisultatoSi = MyBase.Columns("evRisultatoSi")
            Me.columnevTesto = MyBase.Columns("evTesto")
            Me.columnevTipo = MyBase.Columns("evTipo")
            Me.columnevTitolo = MyBase.Columns("evTitolo")
        End Sub
        
    End Class
    
End Class
