Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NormeParagrafi_RequisitiCompilativiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNormeParagrafi_RequisitiCompilativiRow(ByVal row As NormeParagrafi_RequisitiCompilativiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNormeParagrafi_RequisitiCompilativiRow(ByVal ccNumero As String, ByVal norEn As String, ByVal norIso As String, ByVal norNumero As String, ByVal norRevisione As String, ByVal norUnicei As String, ByVal npParagrafo As String, ByVal rcNumero As String, ByVal sezNumero As String) As NormeParagrafi_RequisitiCompilativiRow
            Dim rowNormeParagrafi_RequisitiCompilativiRow As NormeParagrafi_RequisitiCompilativiRow = CType(Me.NewRow,NormeParagrafi_RequisitiCompilativiRow)
            Dim columnValuesArray() As Object = New Object() {ccNumero, norEn, norIso, norNumero, norRevisione, norUnicei, npParagrafo, rcNumero, sezNumero}
            rowNormeParagrafi_RequisitiCompilativiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNormeParagrafi_RequisitiCompilativiRow)
            Return rowNormeParagrafi_RequisitiCompilativiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByccNumeronorEnnorIsonorNumeronorRevisionenorUniceinpParagraforcNumerosezNumero(ByVal ccNumero As String, ByVal norEn As String, ByVal norIso As String, ByVal norNumero As String, ByVal norRevisione As String, ByVal norUnicei As String, ByVal npParagrafo As String, ByVal rcNumero As String, ByVal sezNumero As String) As NormeParagrafi_RequisitiCompilativiRow
            Return CType(Me.Rows.Find(New Object() {ccNumero, norEn, norIso, norNumero, norRevisione, norUnicei, npParagrafo, rcNumero, sezNumero}),NormeParagrafi_RequisitiCompilativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NormeParagrafi_RequisitiCompilativiDataTable = CType(MyBase.Clone,NormeParagrafi_RequisitiCompilativiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NormeParagrafi_RequisitiCompilativiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnccNumero = MyBase.Columns("ccNumero")
            Me.columnnorEn = MyBase.Columns("norEn")
            Me.columnnorIso = MyBase.Columns("norIso")
            Me.columnnorNumero = MyBase.Columns("norNumero")
            Me.columnnorRevisione = MyBase.Columns("norRevisione")
            Me.columnnorUnicei = MyBase.Columns("norUnicei")
            Me.columnnpParagrafo = MyBase.Columns("npParagrafo")
            Me.columnrcNumero = MyBase.Columns("rcNumero")
            Me.columnsezNumero = MyBase.Columns("sezNumero")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnccNumero = New Global.System.Data.DataColumn("ccNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccNumero)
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
            Me.columnnpParagrafo = New Global.System.Data.DataColumn("npParagrafo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnpParagrafo)
            Me.columnrcNumero = New Global.System.Data.DataColumn("rcNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrcNumero)
            Me.columnsezNumero = New Global.System.Data.DataColumn("sezNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsezNumero)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnccNumero, Me.columnnorEn, Me.columnnorIso, Me.columnnorNumero, Me.columnnorRevisione, Me.columnnorUnicei, Me.columnnpParagrafo, Me.columnrcNumero, Me.columnsezNumero}, true))
            Me.columnccNumero.AllowDBNull = false
            Me.columnnorEn.AllowDBNull = false
            Me.columnnorIso.AllowDBNull = false
            Me.columnnorNumero.AllowDBNull = false
            Me.columnnorRevisione.AllowDBNull = false
            Me.columnnorUnicei.AllowDBNull = false
            Me.columnnpParagrafo.AllowDBNull = false
            Me.columnrcNumero.AllowDBNull = false
            Me.columnsezNumero.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNormeParagrafi_RequisitiCompilativiRow() As NormeParagrafi_RequisitiCompilativiRow
            Return CType(Me.NewRow,NormeParagrafi_RequisitiCompilativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NormeParagrafi_RequisitiCompilativiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NormeParagrafi_RequisitiCompilativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NormeParagrafi_RequisitiCompilativiRowChanged(Me, New NormeParagrafi_RequisitiCompilativiRowChangeEvent(CType(e.Row,NormeParagrafi_RequisitiCompilativiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NormeParagrafi_RequisitiCompilativiRowChanging(Me, New NormeParagrafi_RequisitiCompilativiRowChangeEvent(CType(e.Row,NormeParagrafi_RequisitiCompilativiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NormeParagrafi_RequisitiCompilativiRowDeleted(Me, New NormeParagrafi_RequisitiCompilativiRowChangeEvent(CType(e.Row,NormeParagrafi_RequisitiCompilativiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NormeParagrafi_RequisitiCompilativiRowDeleting(Me, New NormeParagrafi_RequisitiCompilativiRowChangeEvent(CType(e.Row,NormeParagrafi_RequisitiCompilativiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNormeParagrafi_RequisitiCompilativiRow(ByVal row As NormeParagrafi_RequisitiCompilativiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As XModulo = New XModulo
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
            attribute2.FixedValue = "NormeParagrafi_RequisitiCompilativiDataTable"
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
    Partial Public Class NormeParagrafi_RequisitiValutativiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncvNumero As Global.System.Data.DataColumn
        
        Private columnnorEn As Global.System.Data.DataColumn
        
        Private columnnorIso As Global.System.Data.DataColumn
        
        Private columnnorNumero As Global.System.Data.DataColumn
        
        Private columnnorRevisione As Global.System.Data.DataColumn
        
        Private columnnorUnicei As Global.System.Data.DataColumn
        
        Private columnnpParagrafo As Global.System.Data.DataColumn
        
        Private columnrvNumero As Global.System.Data.DataColumn
        
        Private columnsezNumero As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NormeParagrafi_RequisitiValutativi"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NormeParagrafi_RequisitiValutativiRow
            Get
                Return CType(Me.Rows(index),NormeParagrafi_RequisitiValutativiRow)
            End Get
        End Property
        
        Public Event NormeParagrafi_RequisitiValutativiRowChanging As NormeParagrafi_RequisitiValutativiRowChangeEventHandler
        
        Public Event NormeParagrafi_RequisitiValutativiRowChanged As NormeParagrafi_RequisitiValutativiRowChangeEventHandler
        
        Public Event NormeParagrafi_RequisitiValutativiRowDeleting As NormeParagrafi_RequisitiValutativiRowChangeEventHandler
        
        Public Event NormeParagrafi_RequisitiValutativiRowDeleted As NormeParagrafi_RequisitiValutativiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNormeParagrafi_RequisitiValutativiRow(ByVal row As NormeParagrafi_RequisitiValutativiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNormeParagrafi_RequisitiValutativiRow(ByVal cvNumero As String, ByVal norEn As String, ByVal norIso As String, ByVal norNumero As String, ByVal norRevisione As String, ByVal norUnicei As String, ByVal npParagrafo As String, ByVal rvNumero As String, ByVal sezNumero As String) As NormeParagrafi_RequisitiValutativiRow
            Dim rowNormeParagrafi_RequisitiValutativiRow As NormeParagrafi_RequisitiValutativiRow = CType(Me.NewRow,NormeParagrafi_RequisitiValutativiRow)
            Dim columnValuesArray() As Object = New Object() {cvNumero, norEn, norIso, norNumero, norRevisione, norUnicei, npParagrafo, rvNumero, sezNumero}
            rowNormeParagrafi_RequisitiValutativiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNormeParagrafi_RequisitiValutativiRow)
            Return rowNormeParagrafi_RequisitiValutativiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycvNumeronorEnnorIsonorNumeronorRevisionenorUniceinpParagraforvNumerosezNumero(ByVal cvNumero As String, ByVal norEn As String, ByVal norIso As String, ByVal norNumero As String, ByVal norRevisione As String, ByVal norUnicei As String, ByVal npParagrafo As String, ByVal rvNumero As String, ByVal sezNumero As String) As NormeParagrafi_RequisitiValutativiRow
            Return CType(Me.Rows.Find(New Object() {cvNumero, norEn, norIso, norNumero, norRevisione, norUnicei, npParagrafo, rvNumero, sezNumero}),NormeParagrafi_RequisitiValutativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NormeParagrafi_RequisitiValutativiDataTable = CType(MyBase.Clone,NormeParagrafi_RequisitiValutativiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NormeParagrafi_RequisitiValutativiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncvNumero = MyBase.Columns("cvNumero")
            Me.columnnorEn = MyBase.Columns("norEn")
            Me.columnnorIso = MyBase.Columns("norIso")
            Me.columnnorNumero = MyBase.Columns("norNumero")
            Me.columnnorRevisione = MyBase.Columns("norRevisione")
            Me.columnnorUnicei = MyBase.Columns("norUnicei")
            Me.columnnpParagrafo = MyBase.Columns("npParagrafo")
            Me.columnrvNumero = MyBase.Columns("rvNumero")
            Me.columnsezNumero = MyBase.Columns("sezNumero")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncvNumero = New Global.System.Data.DataColumn("cvNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncvNumero)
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
            Me.columnnpParagrafo = New Global.System.Data.DataColumn("npParagrafo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnpParagrafo)
            Me.columnrvNumero = New Global.System.Data.DataColumn("rvNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrvNumero)
            Me.columnsezNumero = New Global.System.Data.DataColumn("sezNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsezNumero)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncvNumero, Me.columnnorEn, Me.columnnorIso, Me.columnnorNumero, Me.columnnorRevisione, Me.columnnorUnicei, Me.columnnpParagrafo, Me.columnrvNumero, Me.columnsezNumero}, true))
            Me.columncvNumero.AllowDBNull = false
            Me.columnnorEn.AllowDBNull = false
            Me.columnnorIso.AllowDBNull = false
            Me.columnnorNumero.AllowDBNull = false
            Me.columnnorRevisione.AllowDBNull = false
            Me.columnnorUnicei.AllowDBNull = false
            Me.columnnpParagrafo.AllowDBNull = false
            Me.columnrvNumero.AllowDBNull = false
            Me.columnsezNumero.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNormeParagrafi_RequisitiValutativiRow() As NormeParagrafi_RequisitiValutativiRow
            Return CType(Me.NewRow,NormeParagrafi_RequisitiValutativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NormeParagrafi_RequisitiValutativiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NormeParagrafi_RequisitiValutativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NormeParagrafi_RequisitiValutativiRowChanged(Me, New NormeParagrafi_RequisitiValutativiRowChangeEvent(CType(e.Row,NormeParagrafi_RequisitiValutativiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NormeParagrafi_RequisitiValutativiRowChanging(Me, New NormeParagrafi_RequisitiValutativiRowChangeEvent(CType(e.Row,NormeParagrafi_RequisitiValutativiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NormeParagrafi_RequisitiValutativiRowDeleted(Me, New NormeParagrafi_RequisitiValutativiRowChangeEvent(CType(e.Row,NormeParagrafi_RequisitiValutativiRow), e.Action))
        End Sub
        
    End Class
    
End Class
