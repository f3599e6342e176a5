Option Strict Off
Option Explicit On

Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CapitoliCompilativiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnccDescrizione As Global.System.Data.DataColumn
        
        Private columnccNoteUtente As Global.System.Data.DataColumn
        
        Private columnccNumero As Global.System.Data.DataColumn
        
        Private columnccOrdine As Global.System.Data.DataColumn
        
        Private columnccStampabile As Global.System.Data.DataColumn
        
        Private columnccTitolo As Global.System.Data.DataColumn
        
        Private columnsezNumero As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CapitoliCompilativi"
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
        Public ReadOnly Property ccDescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnccDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ccNoteUtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnccNoteUtente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ccNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnccNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ccOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnccOrdine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ccStampabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnccStampabile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ccTitoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnccTitolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sezNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsezNumero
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CapitoliCompilativiRow
            Get
                Return CType(Me.Rows(index),CapitoliCompilativiRow)
            End Get
        End Property
        
        Public Event CapitoliCompilativiRowChanging As CapitoliCompilativiRowChangeEventHandler
        
        Public Event CapitoliCompilativiRowChanged As CapitoliCompilativiRowChangeEventHandler
        
        Public Event CapitoliCompilativiRowDeleting As CapitoliCompilativiRowChangeEventHandler
        
        Public Event CapitoliCompilativiRowDeleted As CapitoliCompilativiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CapitoliCompilativiDataTable = CType(MyBase.Clone,CapitoliCompilativiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CapitoliCompilativiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnccDescrizione = MyBase.Columns("ccDescrizione")
            Me.columnccNoteUtente = MyBase.Columns("ccNoteUtente")
            Me.columnccNumero = MyBase.Columns("ccNumero")
            Me.columnccOrdine = MyBase.Columns("ccOrdine")
            Me.columnccStampabile = MyBase.Columns("ccStampabile")
            Me.columnccTitolo = MyBase.Columns("ccTitolo")
            Me.columnsezNumero = MyBase.Columns("sezNumero")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnccDescrizione = New Global.System.Data.DataColumn("ccDescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccDescrizione)
            Me.columnccNoteUtente = New Global.System.Data.DataColumn("ccNoteUtente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccNoteUtente)
            Me.columnccNumero = New Global.System.Data.DataColumn("ccNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccNumero)
            Me.columnccOrdine = New Global.System.Data.DataColumn("ccOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccOrdine)
            Me.columnccStampabile = New Global.System.Data.DataColumn("ccStampabile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccStampabile)
            Me.columnccTitolo = New Global.System.Data.DataColumn("ccTitolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccTitolo)
            Me.columnsezNumero = New Global.System.Data.DataColumn("sezNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsezNumero)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnccNumero, Me.columnsezNumero}, true))
            Me.columnccNumero.AllowDBNull = false
            Me.columnsezNumero.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCapitoliCompilativiRow() As CapitoliCompilativiRow
            Return CType(Me.NewRow,CapitoliCompilativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CapitoliCompilativiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CapitoliCompilativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CapitoliCompilativiRowChangedEvent) Is Nothing) Then
                RaiseEvent CapitoliCompilativiRowChanged(Me, New CapitoliCompilativiRowChangeEvent(CType(e.Row,CapitoliCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CapitoliCompilativiRowChangingEvent) Is Nothing) Then
                RaiseEvent CapitoliCompilativiRowChanging(Me, New CapitoliCompilativiRowChangeEvent(CType(e.Row,CapitoliCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CapitoliCompilativiRowDeletedEvent) Is Nothing) Then
                RaiseEvent CapitoliCompilativiRowDeleted(Me, New CapitoliCompilativiRowChangeEvent(CType(e.Row,CapitoliCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CapitoliCompilativiRowDeletingEvent) Is Nothing) Then
                RaiseEvent CapitoliCompilativiRowDeleting(Me, New CapitoliCompilativiRowChangeEvent(CType(e.Row,CapitoliCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCapitoliCompilativiRow(ByVal row As CapitoliCompilativiRow)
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
            attribute2.FixedValue = "CapitoliCompilativiDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CapitoliValutativiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncvDescrizione As Global.System.Data.DataColumn
        
        Private columncvNoteUtente As Global.System.Data.DataColumn
        
        Private columncvNumero As Global.System.Data.DataColumn
        
        Private columncvOrdine As Global.System.Data.DataColumn
        
        Private columncvStampabile As Global.System.Data.DataColumn
        
        Private columncvTitolo As Global.System.Data.DataColumn
        
        Private columnsezNumero As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CapitoliValutativi"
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
        Public ReadOnly Property cvDescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncvDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cvNoteUtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncvNoteUtente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cvNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncvNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cvOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncvOrdine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cvStampabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncvStampabile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cvTitoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncvTitolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sezNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsezNumero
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CapitoliValutativiRow
            Get
                Return CType(Me.Rows(index),CapitoliValutativiRow)
            End Get
        End Property
        
        Public Event CapitoliValutativiRowChanging As CapitoliValutativiRowChangeEventHandler
        
        Public Event CapitoliValutativiRowChanged As CapitoliValutativiRowChangeEventHandler
        
        Public Event CapitoliValutativiRowDeleting As CapitoliValutativiRowChangeEventHandler
        
        Public Event CapitoliValutativiRowDeleted As CapitoliValutativiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCapitoliValutativiRow(ByVal row As CapitoliValutativiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCapitoliValutativiRow(ByVal cvDescrizione As String, ByVal cvNoteUtente As String, ByVal cvNumero As String, ByVal cvOrdine As Integer, ByVal cvStampabile As Boolean, ByVal cvTitolo As String, ByVal parentSezioniRowBySezioniCapitoliValutativi As SezioniRow) As CapitoliValutativiRow
            Dim rowCapitoliValutativiRow As CapitoliValutativiRow = CType(Me.NewRow,CapitoliValutativiRow)
            Dim columnValuesArray() As Object = New Object() {cvDescrizione, cvNoteUtente, cvNumero, cvOrdine, cvStampabile, cvTitolo, Nothing}
            If (Not (parentSezioniRowBySezioniCapitoliValutativi) Is Nothing) Then
                columnValuesArray(6) = parentSezioniRowBySezioniCapitoliValutativi(2)
            End If
            rowCapitoliValutativiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCapitoliValutativiRow)
            Return rowCapitoliValutativiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycvNumerosezNumero(ByVal cvNumero As String, ByVal sezNumero As String) As CapitoliValutativiRow
            Return CType(Me.Rows.Find(New Object() {cvNumero, sezNumero}),CapitoliValutativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CapitoliValutativiDataTable = CType(MyBase.Clone,CapitoliValutativiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CapitoliValutativiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncvDescrizione = MyBase.Columns("cvDescrizione")
            Me.columncvNoteUtente = MyBase.Columns("cvNoteUtente")
            Me.columncvNumero = MyBase.Columns("cvNumero")
            Me.columncvOrdine = MyBase.Columns("cvOrdine")
            Me.columncvStampabile = MyBase.Columns("cvStampabile")
            Me.columncvTitolo = MyBase.Columns("cvTitolo")
            Me.columnsezNumero = MyBase.Columns("sezNumero")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncvDescrizione = New Global.System.Data.DataColumn("cvDescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncvDescrizione)
            Me.columncvNoteUtente = New Global.System.Data.DataColumn("cvNoteUtente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncvNoteUtente)
            Me.columncvNumero = New Global.System.Data.DataColumn("cvNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncvNumero)
            Me.columncvOrdine = New Global.System.Data.DataColumn("cvOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncvOrdine)
            Me.columncvStampabile = New Global.System.Data.DataColumn("cvStampabile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncvStampabile)
            Me.columncvTitolo = New Global.System.Data.DataColumn("cvTitolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncvTitolo)
            Me.columnsezNumero = New Global.System.Data.DataColumn("sezNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsezNumero)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncvNumero, Me.columnsezNumero}, true))
            Me.columncvNumero.AllowDBNull = false
            Me.columnsezNumero.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCapitoliValutativiRow() As CapitoliValutativiRow
            Return CType(Me.NewRow,CapitoliValutativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CapitoliValutativiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CapitoliValutativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CapitoliValutativiRowChangedEvent) Is Nothing) Then
                RaiseEvent CapitoliValutativiRowChanged(Me, New CapitoliValutativiRowChangeEvent(CType(e.Row,CapitoliValutativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CapitoliValutativiRowChangingEvent) Is Nothing) Then
                RaiseEvent CapitoliValutativiRowChanging(Me, New CapitoliValutativiRowChangeEvent(CType(e.Row,CapitoliValutativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CapitoliValutativiRowDeletedEvent) Is Nothing) Then
                RaiseEvent CapitoliValutativiRowDeleted(Me, New CapitoliValutativiRowChangeEvent(CType(e.Row,CapitoliValutativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CapitoliValutativiRowDeletingEvent) Is Nothing) Then
                RaiseEvent CapitoliValutativiRowDeleting(Me, New CapitoliValutativiRowChangeEvent(CType(e.Row,CapitoliValutativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCapitoliValutativiRow(ByVal row As CapitoliValutativiRow)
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
            attribute2.FixedValue = "CapitoliValutativiDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CommiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncomCheckSum As Global.System.Data.DataColumn
        
        Private columncomCodice As Global.System.Data.DataColumn
        
        Private columncomDescrizione As Global.System.Data.DataColumn
        
        Private columncomNoteUtente As Global.System.Data.DataColumn
        
        Private columncomNumero As Global.System.Data.DataColumn
        
        Private columncomOrdine As Global.System.Data.DataColumn
        
        Private columncomSottoVersione As Global.System.Data.DataColumn
        
        Private columncomTesto As Global.System.Data.DataColumn
        
        Private columncomTipo As Global.System.Data.DataColumn
        
        Private columncomTitolo As Global.System.Data.DataColumn
        
        Private columncomVersione As Global.System.Data.DataColumn
        
        Private columncvNumero As Global.System.Data.DataColumn
        
        Private columnrvNumero As Global.System.Data.DataColumn
        
        Private columnsezNumero As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Commi"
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
        Public ReadOnly Property comCheckSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomCheckSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comCodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comDescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comNoteUtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomNoteUtente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomOrdine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comSottoVersioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomSottoVersione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comTestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomTesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comTitoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomTitolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comVersioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomVersione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cvNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncvNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rvNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrvNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sezNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsezNumero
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CommiRow
            Get
                Return CType(Me.Rows(index),CommiRow)
            End Get
        End Property
        
        Public Event CommiRowChanging As CommiRowChangeEventHandler
        
        Public Event CommiRowChanged As CommiRowChangeEventHandler
        
        Public Event CommiRowDeleting As CommiRowChangeEventHandler
        
        Public Event CommiRowDeleted As CommiRowChangeEventHandler
        
    End Class
    
End Class
