Option Strict Off
Option Explicit On

Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ElementiValutativiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncomCodice = New Global.System.Data.DataColumn("comCodice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomCodice)
            Me.columnevCommentoNo = New Global.System.Data.DataColumn("evCommentoNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevCommentoNo)
            Me.columnevCommentoSi = New Global.System.Data.DataColumn("evCommentoSi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevCommentoSi)
            Me.columnevDescrizione = New Global.System.Data.DataColumn("evDescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevDescrizione)
            Me.columnevDestinazioneNo = New Global.System.Data.DataColumn("evDestinazioneNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevDestinazioneNo)
            Me.columnevDestinazioneSi = New Global.System.Data.DataColumn("evDestinazioneSi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevDestinazioneSi)
            Me.columnevId = New Global.System.Data.DataColumn("evId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevId)
            Me.columnevNoteUtente = New Global.System.Data.DataColumn("evNoteUtente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevNoteUtente)
            Me.columnevOrdine = New Global.System.Data.DataColumn("evOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevOrdine)
            Me.columnevRisultatoNo = New Global.System.Data.DataColumn("evRisultatoNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevRisultatoNo)
            Me.columnevRisultatoSi = New Global.System.Data.DataColumn("evRisultatoSi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevRisultatoSi)
            Me.columnevTesto = New Global.System.Data.DataColumn("evTesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevTesto)
            Me.columnevTipo = New Global.System.Data.DataColumn("evTipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevTipo)
            Me.columnevTitolo = New Global.System.Data.DataColumn("evTitolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevTitolo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncomCodice, Me.columnevId}, true))
            Me.columncomCodice.AllowDBNull = false
            Me.columnevId.AutoIncrement = true
            Me.columnevId.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewElementiValutativiRow() As ElementiValutativiRow
            Return CType(Me.NewRow,ElementiValutativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ElementiValutativiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ElementiValutativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ElementiValutativiRowChangedEvent) Is Nothing) Then
                RaiseEvent ElementiValutativiRowChanged(Me, New ElementiValutativiRowChangeEvent(CType(e.Row,ElementiValutativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ElementiValutativiRowChangingEvent) Is Nothing) Then
                RaiseEvent ElementiValutativiRowChanging(Me, New ElementiValutativiRowChangeEvent(CType(e.Row,ElementiValutativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ElementiValutativiRowDeletedEvent) Is Nothing) Then
                RaiseEvent ElementiValutativiRowDeleted(Me, New ElementiValutativiRowChangeEvent(CType(e.Row,ElementiValutativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ElementiValutativiRowDeletingEvent) Is Nothing) Then
                RaiseEvent ElementiValutativiRowDeleting(Me, New ElementiValutativiRowChangeEvent(CType(e.Row,ElementiValutativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveElementiValutativiRow(ByVal row As ElementiValutativiRow)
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
            attribute2.FixedValue = "ElementiValutativiDataTable"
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
    Partial Public Class NormeParagrafiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnorEn As Global.System.Data.DataColumn
        
        Private columnnorIso As Global.System.Data.DataColumn
        
        Private columnnorNumero As Global.System.Data.DataColumn
        
        Private columnnorRevisione As Global.System.Data.DataColumn
        
        Private columnnorUnicei As Global.System.Data.DataColumn
        
        Private columnnpScopo As Global.System.Data.DataColumn
        
        Private columnnpParagrafo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NormeParagrafi"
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
        Public ReadOnly Property norEnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorEn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property norIsoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorIso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property norNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property norRevisioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorRevisione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property norUniceiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorUnicei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property npScopoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnpScopo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property npParagrafoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnpParagrafo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NormeParagrafiRow
            Get
                Return CType(Me.Rows(index),NormeParagrafiRow)
            End Get
        End Property
        
        Public Event NormeParagrafiRowChanging As NormeParagrafiRowChangeEventHandler
        
        Public Event NormeParagrafiRowChanged As NormeParagrafiRowChangeEventHandler
        
        Public Event NormeParagrafiRowDeleting As NormeParagrafiRowChangeEventHandler
        
        Public Event NormeParagrafiRowDeleted As NormeParagrafiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNormeParagrafiRow(ByVal row As NormeParagrafiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNormeParagrafiRow(ByVal norEn As String, ByVal norIso As String, ByVal norNumero As String, ByVal norRevisione As String, ByVal norUnicei As String, ByVal npScopo As String, ByVal npParagrafo As String) As NormeParagrafiRow
            Dim rowNormeParagrafiRow As NormeParagrafiRow = CType(Me.NewRow,NormeParagrafiRow)
            Dim columnValuesArray() As Object = New Object() {norEn, norIso, norNumero, norRevisione, norUnicei, npScopo, npParagrafo}
            rowNormeParagrafiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNormeParagrafiRow)
            Return rowNormeParagrafiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBynorEnnorIsonorNumeronorRevisionenorUniceinpParagrafo(ByVal norEn As String, ByVal norIso As String, ByVal norNumero As String, ByVal norRevisione As String, ByVal norUnicei As String, ByVal npParagrafo As String) As NormeParagrafiRow
            Return CType(Me.Rows.Find(New Object() {norEn, norIso, norNumero, norRevisione, norUnicei, npParagrafo}),NormeParagrafiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NormeParagrafiDataTable = CType(MyBase.Clone,NormeParagrafiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NormeParagrafiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnorEn = MyBase.Columns("norEn")
            Me.columnnorIso = MyBase.Columns("norIso")
            Me.columnnorNumero = MyBase.Columns("norNumero")
            Me.columnnorRevisione = MyBase.Columns("norRevisione")
            Me.columnnorUnicei = MyBase.Columns("norUnicei")
            Me.columnnpScopo = MyBase.Columns("npScopo")
            Me.columnnpParagrafo = MyBase.Columns("npParagrafo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnorEn = New Global.System.Data.DataColumn("norEn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorEn)
            Me.columnnorIso = New Global.System.Data.DataColumn("norIso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorIso)
            Me.columnnorNumero = New Global.System.Data.DataColumn("norNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorNumero)
            Me.columnnorRevisione = New Global.System.Data.DataColumn("norRevisione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorRevisione)
            Me.columnnorUnicei = New Global.System.Data.DataColumn("norUnicei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorUnicei)
            Me.columnnpScopo = New Global.System.Data.DataColumn("npScopo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnpScopo)
            Me.columnnpParagrafo = New Global.System.Data.DataColumn("npParagrafo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnpParagrafo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnorEn, Me.columnnorIso, Me.columnnorNumero, Me.columnnorRevisione, Me.columnnorUnicei, Me.columnnpParagrafo}, true))
            Me.columnnorEn.AllowDBNull = false
            Me.columnnorIso.AllowDBNull = false
            Me.columnnorNumero.AllowDBNull = false
            Me.columnnorRevisione.AllowDBNull = false
            Me.columnnorUnicei.AllowDBNull = false
            Me.columnnpParagrafo.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNormeParagrafiRow() As NormeParagrafiRow
            Return CType(Me.NewRow,NormeParagrafiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NormeParagrafiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NormeParagrafiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NormeParagrafiRowChangedEvent) Is Nothing) Then
                RaiseEvent NormeParagrafiRowChanged(Me, New NormeParagrafiRowChangeEvent(CType(e.Row,NormeParagrafiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NormeParagrafiRowChangingEvent) Is Nothing) Then
                RaiseEvent NormeParagrafiRowChanging(Me, New NormeParagrafiRowChangeEvent(CType(e.Row,NormeParagrafiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NormeParagrafiRowDeletedEvent) Is Nothing) Then
                RaiseEvent NormeParagrafiRowDeleted(Me, New NormeParagrafiRowChangeEvent(CType(e.Row,NormeParagrafiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NormeParagrafiRowDeletingEvent) Is Nothing) Then
                RaiseEvent NormeParagrafiRowDeleting(Me, New NormeParagrafiRowChangeEvent(CType(e.Row,NormeParagrafiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNormeParagrafiRow(ByVal row As NormeParagrafiRow)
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
            attribute2.FixedValue = "NormeParagrafiDataTable"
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
    Partial Public Class NormeParagrafi_RequisitiCompilativiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnccNumero As Global.System.Data.DataColumn
        
        Private columnnorEn As Global.System.Data.DataColumn
        
        Private columnnorIso As Global.System.Data.DataColumn
        
        Private columnnorNumero As Global.System.Data.DataColumn
        
        Private columnnorRevisione As Global.System.Data.DataColumn
        
        Private columnnorUnicei As Global.System.Data.DataColumn
        
        Private columnnpParagrafo As Global.System.Data.DataColumn
        
        Private columnrcNumero As Global.System.Data.DataColumn
        
        Private columnsezNumero As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NormeParagrafi_RequisitiCompilativi"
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
        Public ReadOnly Property norEnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorEn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property norIsoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorIso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property norNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property norRevisioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorRevisione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property norUniceiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorUnicei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property npParagrafoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnpParagrafo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rcNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrcNumero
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NormeParagrafi_RequisitiCompilativiRow
            Get
                Return CType(Me.Rows(index),NormeParagrafi_RequisitiCompilativiRow)
            End Get
        End Property
        
        Public Event NormeParagrafi_RequisitiCompilativiRowChanging As NormeParagrafi_RequisitiCompilativiRowChangeEventHandler
        
        Public Event NormeParagrafi_RequisitiCompilativiRowChanged As NormeParagrafi_RequisitiCompilativiRowChangeEventHandler
        
        Public Event NormeParagrafi_RequisitiCompilativiRowDeleting As NormeParagrafi_RequisitiCompilativiRowChangeEventHandler
        
        Public Event NormeParagrafi_RequisitiCompilativiRowDeleted As NormeParagrafi_RequisitiCompilativiRowChangeEventHandler
        
    End Class
    
End Class
