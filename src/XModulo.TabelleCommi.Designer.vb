Option Strict Off
Option Explicit On

Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CommiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCommiRow(ByVal row As CommiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCommiRow( _
                    ByVal comCheckSum As String,  _
                    ByVal comCodice As String,  _
                    ByVal comDescrizione As String,  _
                    ByVal comNoteUtente As String,  _
                    ByVal comNumero As Integer,  _
                    ByVal comOrdine As Integer,  _
                    ByVal comSottoVersione As Integer,  _
                    ByVal comTesto As String,  _
                    ByVal comTipo As String,  _
                    ByVal comTitolo As String,  _
                    ByVal comVersione As Integer,  _
                    ByVal cvNumero As String,  _
                    ByVal rvNumero As String,  _
                    ByVal sezNumero As String) As CommiRow
            Dim rowCommiRow As CommiRow = CType(Me.NewRow,CommiRow)
            Dim columnValuesArray() As Object = New Object() {comCheckSum, comCodice, comDescrizione, comNoteUtente, comNumero, comOrdine, comSottoVersione, comTesto, comTipo, comTitolo, comVersione, cvNumero, rvNumero, sezNumero}
            rowCommiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCommiRow)
            Return rowCommiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycomCodice(ByVal comCodice As String) As CommiRow
            Return CType(Me.Rows.Find(New Object() {comCodice}),CommiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CommiDataTable = CType(MyBase.Clone,CommiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CommiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncomCheckSum = MyBase.Columns("comCheckSum")
            Me.columncomCodice = MyBase.Columns("comCodice")
            Me.columncomDescrizione = MyBase.Columns("comDescrizione")
            Me.columncomNoteUtente = MyBase.Columns("comNoteUtente")
            Me.columncomNumero = MyBase.Columns("comNumero")
            Me.columncomOrdine = MyBase.Columns("comOrdine")
            Me.columncomSottoVersione = MyBase.Columns("comSottoVersione")
            Me.columncomTesto = MyBase.Columns("comTesto")
            Me.columncomTipo = MyBase.Columns("comTipo")
            Me.columncomTitolo = MyBase.Columns("comTitolo")
            Me.columncomVersione = MyBase.Columns("comVersione")
            Me.columncvNumero = MyBase.Columns("cvNumero")
            Me.columnrvNumero = MyBase.Columns("rvNumero")
            Me.columnsezNumero = MyBase.Columns("sezNumero")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncomCheckSum = New Global.System.Data.DataColumn("comCheckSum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomCheckSum)
            Me.columncomCodice = New Global.System.Data.DataColumn("comCodice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomCodice)
            Me.columncomDescrizione = New Global.System.Data.DataColumn("comDescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomDescrizione)
            Me.columncomNoteUtente = New Global.System.Data.DataColumn("comNoteUtente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomNoteUtente)
            Me.columncomNumero = New Global.System.Data.DataColumn("comNumero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomNumero)
            Me.columncomOrdine = New Global.System.Data.DataColumn("comOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomOrdine)
            Me.columncomSottoVersione = New Global.System.Data.DataColumn("comSottoVersione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomSottoVersione)
            Me.columncomTesto = New Global.System.Data.DataColumn("comTesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomTesto)
            Me.columncomTipo = New Global.System.Data.DataColumn("comTipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomTipo)
            Me.columncomTitolo = New Global.System.Data.DataColumn("comTitolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomTitolo)
            Me.columncomVersione = New Global.System.Data.DataColumn("comVersione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomVersione)
            Me.columncvNumero = New Global.System.Data.DataColumn("cvNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncvNumero)
            Me.columnrvNumero = New Global.System.Data.DataColumn("rvNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrvNumero)
            Me.columnsezNumero = New Global.System.Data.DataColumn("sezNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsezNumero)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncomCodice}, true))
            Me.columncomCodice.AllowDBNull = false
            Me.columncomCodice.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCommiRow() As CommiRow
            Return CType(Me.NewRow,CommiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CommiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CommiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CommiRowChangedEvent) Is Nothing) Then
                RaiseEvent CommiRowChanged(Me, New CommiRowChangeEvent(CType(e.Row,CommiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CommiRowChangingEvent) Is Nothing) Then
                RaiseEvent CommiRowChanging(Me, New CommiRowChangeEvent(CType(e.Row,CommiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CommiRowDeletedEvent) Is Nothing) Then
                RaiseEvent CommiRowDeleted(Me, New CommiRowChangeEvent(CType(e.Row,CommiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CommiRowDeletingEvent) Is Nothing) Then
                RaiseEvent CommiRowDeleting(Me, New CommiRowChangeEvent(CType(e.Row,CommiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCommiRow(ByVal row As CommiRow)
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
            attribute2.FixedValue = "CommiDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ElementiCompilativiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnccNumero As Global.System.Data.DataColumn
        
        Private columnecAiuto As Global.System.Data.DataColumn
        
        Private columnecCodice As Global.System.Data.DataColumn
        
        Private columnecDescrizione As Global.System.Data.DataColumn
        
        Private columnecDimensione As Global.System.Data.DataColumn
        
        Private columnecEsempio As Global.System.Data.DataColumn
        
        Private columnecEtichetta As Global.System.Data.DataColumn
        
        Private columnecNoteUtente As Global.System.Data.DataColumn
        
        Private columnecOrdine As Global.System.Data.DataColumn
        
        Private columnecTipo As Global.System.Data.DataColumn
        
        Private columnparNumero As Global.System.Data.DataColumn
        
        Private columnrcNumero As Global.System.Data.DataColumn
        
        Private columnsezNumero As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ElementiCompilativi"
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
        Public ReadOnly Property ecAiutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecAiuto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ecCodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ecDescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ecDimensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecDimensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ecEsempioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecEsempio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ecEtichettaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecEtichetta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ecNoteUtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecNoteUtente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ecOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecOrdine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ecTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property parNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparNumero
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ElementiCompilativiRow
            Get
                Return CType(Me.Rows(index),ElementiCompilativiRow)
            End Get
        End Property
        
        Public Event ElementiCompilativiRowChanging As ElementiCompilativiRowChangeEventHandler
        
        Public Event ElementiCompilativiRowChanged As ElementiCompilativiRowChangeEventHandler
        
        Public Event ElementiCompilativiRowDeleting As ElementiCompilativiRowChangeEventHandler
        
        Public Event ElementiCompilativiRowDeleted As ElementiCompilativiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddElementiCompilativiRow(ByVal row As ElementiCompilativiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddElementiCompilativiRow(ByVal ccNumero As String, ByVal ecAiuto As String, ByVal ecCodice As String, ByVal ecDescrizione As String, ByVal ecDimensione As Integer, ByVal ecEsempio As String, ByVal ecEtichetta As String, ByVal ecNoteUtente As String, ByVal ecOrdine As Integer, ByVal ecTipo As String, ByVal parNumero As String, ByVal rcNumero As String, ByVal sezNumero As String) As ElementiCompilativiRow
            Dim rowElementiCompilativiRow As ElementiCompilativiRow = CType(Me.NewRow,ElementiCompilativiRow)
            Dim columnValuesArray() As Object = New Object() {ccNumero, ecAiuto, ecCodice, ecDescrizione, ecDimensione, ecEsempio, ecEtichetta, ecNoteUtente, ecOrdine, ecTipo, parNumero, rcNumero, sezNumero}
            rowElementiCompilativiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowElementiCompilativiRow)
            Return rowElementiCompilativiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByecCodice(ByVal ecCodice As String) As ElementiCompilativiRow
            Return CType(Me.Rows.Find(New Object() {ecCodice}),ElementiCompilativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ElementiCompilativiDataTable = CType(MyBase.Clone,ElementiCompilativiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ElementiCompilativiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnccNumero = MyBase.Columns("ccNumero")
            Me.columnecAiuto = MyBase.Columns("ecAiuto")
            Me.columnecCodice = MyBase.Columns("ecCodice")
            Me.columnecDescrizione = MyBase.Columns("ecDescrizione")
            Me.columnecDimensione = MyBase.Columns("ecDimensione")
            Me.columnecEsempio = MyBase.Columns("ecEsempio")
            Me.columnecEtichetta = MyBase.Columns("ecEtichetta")
            Me.columnecNoteUtente = MyBase.Columns("ecNoteUtente")
            Me.columnecOrdine = MyBase.Columns("ecOrdine")
            Me.columnecTipo = MyBase.Columns("ecTipo")
            Me.columnparNumero = MyBase.Columns("parNumero")
            Me.columnrcNumero = MyBase.Columns("rcNumero")
            Me.columnsezNumero = MyBase.Columns("sezNumero")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnccNumero = New Global.System.Data.DataColumn("ccNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccNumero)
            Me.columnecAiuto = New Global.System.Data.DataColumn("ecAiuto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecAiuto)
            Me.columnecCodice = New Global.System.Data.DataColumn("ecCodice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecCodice)
            Me.columnecDescrizione = New Global.System.Data.DataColumn("ecDescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecDescrizione)
            Me.columnecDimensione = New Global.System.Data.DataColumn("ecDimensione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecDimensione)
            Me.columnecEsempio = New Global.System.Data.DataColumn("ecEsempio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecEsempio)
            Me.columnecEtichetta = New Global.System.Data.DataColumn("ecEtichetta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecEtichetta)
            Me.columnecNoteUtente = New Global.System.Data.DataColumn("ecNoteUtente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecNoteUtente)
            Me.columnecOrdine = New Global.System.Data.DataColumn("ecOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecOrdine)
            Me.columnecTipo = New Global.System.Data.DataColumn("ecTipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecTipo)
            Me.columnparNumero = New Global.System.Data.DataColumn("parNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparNumero)
            Me.columnrcNumero = New Global.System.Data.DataColumn("rcNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrcNumero)
            Me.columnsezNumero = New Global.System.Data.DataColumn("sezNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsezNumero)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnecCodice}, true))
            Me.columnecCodice.AllowDBNull = false
            Me.columnecCodice.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewElementiCompilativiRow() As ElementiCompilativiRow
            Return CType(Me.NewRow,ElementiCompilativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ElementiCompilativiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ElementiCompilativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ElementiCompilativiRowChangedEvent) Is Nothing) Then
                RaiseEvent ElementiCompilativiRowChanged(Me, New ElementiCompilativiRowChangeEvent(CType(e.Row,ElementiCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ElementiCompilativiRowChangingEvent) Is Nothing) Then
                RaiseEvent ElementiCompilativiRowChanging(Me, New ElementiCompilativiRowChangeEvent(CType(e.Row,ElementiCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ElementiCompilativiRowDeletedEvent) Is Nothing) Then
                RaiseEvent ElementiCompilativiRowDeleted(Me, New ElementiCompilativiRowChangeEvent(CType(e.Row,ElementiCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ElementiCompilativiRowDeletingEvent) Is Nothing) Then
                RaiseEvent ElementiCompilativiRowDeleting(Me, New ElementiCompilativiRowChangeEvent(CType(e.Row,ElementiCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveElementiCompilativiRow(ByVal row As ElementiCompilativiRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
