Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NormeParagrafi_RequisitiValutativiDataTable
        Inherits Global.System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NormeParagrafi_RequisitiValutativiRowDeletingEvent) Is Nothing) Then
                RaiseEvent NormeParagrafi_RequisitiValutativiRowDeleting(Me, New NormeParagrafi_RequisitiValutativiRowChangeEvent(CType(e.Row,NormeParagrafi_RequisitiValutativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNormeParagrafi_RequisitiValutativiRow(ByVal row As NormeParagrafi_RequisitiValutativiRow)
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
            attribute2.FixedValue = "NormeParagrafi_RequisitiValutativiDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RequisitiCompilativiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnccNumero As Global.System.Data.DataColumn
        
        Private columnrcDescrizione As Global.System.Data.DataColumn
        
        Private columnrcNoteUtente As Global.System.Data.DataColumn
        
        Private columnrcNumero As Global.System.Data.DataColumn
        
        Private columnrcOrdine As Global.System.Data.DataColumn
        
        Private columnrcTesto As Global.System.Data.DataColumn
        
        Private columnrcTitolo As Global.System.Data.DataColumn
        
        Private columnsezNumero As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RequisitiCompilativi"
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
        Public ReadOnly Property ccNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnccNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rcDescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrcDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rcNoteUtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrcNoteUtente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rcNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrcNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rcOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrcOrdine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rcTestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrcTesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rcTitoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrcTitolo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RequisitiCompilativiRow
            Get
                Return CType(Me.Rows(index),RequisitiCompilativiRow)
            End Get
        End Property
        
        Public Event RequisitiCompilativiRowChanging As RequisitiCompilativiRowChangeEventHandler
        
        Public Event RequisitiCompilativiRowChanged As RequisitiCompilativiRowChangeEventHandler
        
        Public Event RequisitiCompilativiRowDeleting As RequisitiCompilativiRowChangeEventHandler
        
        Public Event RequisitiCompilativiRowDeleted As RequisitiCompilativiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRequisitiCompilativiRow(ByVal row As RequisitiCompilativiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRequisitiCompilativiRow(ByVal ccNumero As String, ByVal rcDescrizione As String, ByVal rcNoteUtente As String, ByVal rcNumero As String, ByVal rcOrdine As Integer, ByVal rcTesto As String, ByVal rcTitolo As String, ByVal sezNumero As String) As RequisitiCompilativiRow
            Dim rowRequisitiCompilativiRow As RequisitiCompilativiRow = CType(Me.NewRow,RequisitiCompilativiRow)
            Dim columnValuesArray() As Object = New Object() {ccNumero, rcDescrizione, rcNoteUtente, rcNumero, rcOrdine, rcTesto, rcTitolo, sezNumero}
            rowRequisitiCompilativiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRequisitiCompilativiRow)
            Return rowRequisitiCompilativiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByccNumerorcNumerosezNumero(ByVal ccNumero As String, ByVal rcNumero As String, ByVal sezNumero As String) As RequisitiCompilativiRow
            Return CType(Me.Rows.Find(New Object() {ccNumero, rcNumero, sezNumero}),RequisitiCompilativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RequisitiCompilativiDataTable = CType(MyBase.Clone,RequisitiCompilativiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RequisitiCompilativiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnccNumero = MyBase.Columns("ccNumero")
            Me.columnrcDescrizione = MyBase.Columns("rcDescrizione")
            Me.columnrcNoteUtente = MyBase.Columns("rcNoteUtente")
            Me.columnrcNumero = MyBase.Columns("rcNumero")
            Me.columnrcOrdine = MyBase.Columns("rcOrdine")
            Me.columnrcTesto = MyBase.Columns("rcTesto")
            Me.columnrcTitolo = MyBase.Columns("rcTitolo")
            Me.columnsezNumero = MyBase.Columns("sezNumero")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnccNumero = New Global.System.Data.DataColumn("ccNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccNumero)
            Me.columnrcDescrizione = New Global.System.Data.DataColumn("rcDescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrcDescrizione)
            Me.columnrcNoteUtente = New Global.System.Data.DataColumn("rcNoteUtente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrcNoteUtente)
            Me.columnrcNumero = New Global.System.Data.DataColumn("rcNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrcNumero)
            Me.columnrcOrdine = New Global.System.Data.DataColumn("rcOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrcOrdine)
            Me.columnrcTesto = New Global.System.Data.DataColumn("rcTesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrcTesto)
            Me.columnrcTitolo = New Global.System.Data.DataColumn("rcTitolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrcTitolo)
            Me.columnsezNumero = New Global.System.Data.DataColumn("sezNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsezNumero)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnccNumero, Me.columnrcNumero, Me.columnsezNumero}, true))
            Me.columnccNumero.AllowDBNull = false
            Me.columnrcNumero.AllowDBNull = false
            Me.columnsezNumero.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRequisitiCompilativiRow() As RequisitiCompilativiRow
            Return CType(Me.NewRow,RequisitiCompilativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RequisitiCompilativiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RequisitiCompilativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RequisitiCompilativiRowChangedEvent) Is Nothing) Then
                RaiseEvent RequisitiCompilativiRowChanged(Me, New RequisitiCompilativiRowChangeEvent(CType(e.Row,RequisitiCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RequisitiCompilativiRowChangingEvent) Is Nothing) Then
                RaiseEvent RequisitiCompilativiRowChanging(Me, New RequisitiCompilativiRowChangeEvent(CType(e.Row,RequisitiCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RequisitiCompilativiRowDeletedEvent) Is Nothing) Then
                RaiseEvent RequisitiCompilativiRowDeleted(Me, New RequisitiCompilativiRowChangeEvent(CType(e.Row,RequisitiCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RequisitiCompilativiRowDeletingEvent) Is Nothing) Then
                RaiseEvent RequisitiCompilativiRowDeleting(Me, New RequisitiCompilativiRowChangeEvent(CType(e.Row,RequisitiCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRequisitiCompilativiRow(ByVal row As RequisitiCompilativiRow)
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
            attribute2.FixedValue = "RequisitiCompilativiDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RequisitiValutativiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncvNumero As Global.System.Data.DataColumn
        
        Private columnrvDescrizione As Global.System.Data.DataColumn
        
        Private columnrvNoteUtente As Global.System.Data.DataColumn
        
        Private columnrvNumero As Global.System.Data.DataColumn
        
        Private columnrvOrdine As Global.System.Data.DataColumn
        
        Private columnrvTesto As Global.System.Data.DataColumn
        
        Private columnrvTitolo As Global.System.Data.DataColumn
        
        Private columnsezNumero As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RequisitiValutativi"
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
        Public ReadOnly Property cvNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncvNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rvDescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrvDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rvNoteUtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrvNoteUtente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rvNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrvNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rvOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrvOrdine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rvTestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrvTesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rvTitoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrvTitolo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RequisitiValutativiRow
            Get
                Return CType(Me.Rows(index),RequisitiValutativiRow)
            End Get
        End Property
        
        Public Event RequisitiValutativiRowChanging As RequisitiValutativiRowChangeEventHandler
        
        Public Event RequisitiValutativiRowChanged As RequisitiValutativiRowChangeEventHandler
        
        Public Event RequisitiValutativiRowDeleting As RequisitiValutativiRowChangeEventHandler
        
        Public Event RequisitiValutativiRowDeleted As RequisitiValutativiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRequisitiValutativiRow(ByVal row As RequisitiValutativiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRequisitiValutativiRow(ByVal cvNumero As String, ByVal rvDescrizione As String, ByVal rvNoteUtente As String, ByVal rvNumero As String, ByVal rvOrdine As Integer, ByVal rvTesto As String, ByVal rvTitolo As String, ByVal sezNumero As String) As RequisitiValutativiRow
            Dim rowRequisitiValutativiRow As RequisitiValutativiRow = CType(Me.NewRow,RequisitiValutativiRow)
            Dim columnValuesArray() As Object = New Object() {cvNumero, rvDescrizione, rvNoteUtente, rvNumero, rvOrdine, rvTesto, rvTitolo, sezNumero}
            rowRequisitiValutativiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRequisitiValutativiRow)
            Return rowRequisitiValutativiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycvNumerorvNumerosezNumero(ByVal cvNumero As String, ByVal rvNumero As String, ByVal sezNumero As String) As RequisitiValutativiRow
            Return CType(Me.Rows.Find(New Object() {cvNumero, rvNumero, sezNumero}),RequisitiValutativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RequisitiValutativiDataTable = CType(MyBase.Clone,RequisitiValutativiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RequisitiValutativiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncvNumero = MyBase.Columns("cvNumero")
            Me.columnrvDescrizione = MyBase.Columns("rvDescrizione")
            Me.columnrvNoteUtente = MyBase.Columns("rvNoteUtente")
            Me.columnrvNumero = MyBase.Columns("rvNumero")
            Me.columnrvOrdine = MyBase.Columns("rvOrdine")
            Me.columnrvTesto = MyBase.Columns("rvTesto")
            Me.columnrvTitolo = MyBase.Columns("rvTitolo")
            Me.columnsezNumero = MyBase.Columns("sezNumero")
        End Sub
        
    End Class
    
End Class
