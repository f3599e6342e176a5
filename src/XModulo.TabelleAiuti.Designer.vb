Option Strict Off
Option Explicit On

Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AiutiCompilativiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acTitoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacTitolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comCodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomCodice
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AiutiCompilativiRow
            Get
                Return CType(Me.Rows(index),AiutiCompilativiRow)
            End Get
        End Property
        
        Public Event AiutiCompilativiRowChanging As AiutiCompilativiRowChangeEventHandler
        
        Public Event AiutiCompilativiRowChanged As AiutiCompilativiRowChangeEventHandler
        
        Public Event AiutiCompilativiRowDeleting As AiutiCompilativiRowChangeEventHandler
        
        Public Event AiutiCompilativiRowDeleted As AiutiCompilativiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAiutiCompilativiRow(ByVal row As AiutiCompilativiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAiutiCompilativiRow(ByVal acDescrizioneA As String, ByVal acDescrizioneB As String, ByVal acDescrizioneC As String, ByVal acTipo As String, ByVal acTitolo As String, ByVal parentCommiRowByCommiAiutiCompilativi As CommiRow) As AiutiCompilativiRow
            Dim rowAiutiCompilativiRow As AiutiCompilativiRow = CType(Me.NewRow,AiutiCompilativiRow)
            Dim columnValuesArray() As Object = New Object() {acDescrizioneA, acDescrizioneB, acDescrizioneC, Nothing, acTipo, acTitolo, Nothing}
            If (Not (parentCommiRowByCommiAiutiCompilativi) Is Nothing) Then
                columnValuesArray(6) = parentCommiRowByCommiAiutiCompilativi(1)
            End If
            rowAiutiCompilativiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAiutiCompilativiRow)
            Return rowAiutiCompilativiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycomCodice(ByVal comCodice As String) As AiutiCompilativiRow
            Return CType(Me.Rows.Find(New Object() {comCodice}),AiutiCompilativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AiutiCompilativiDataTable = CType(MyBase.Clone,AiutiCompilativiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AiutiCompilativiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnacDescrizioneA = MyBase.Columns("acDescrizioneA")
            Me.columnacDescrizioneB = MyBase.Columns("acDescrizioneB")
            Me.columnacDescrizioneC = MyBase.Columns("acDescrizioneC")
            Me.columnacId = MyBase.Columns("acId")
            Me.columnacTipo = MyBase.Columns("acTipo")
            Me.columnacTitolo = MyBase.Columns("acTitolo")
            Me.columncomCodice = MyBase.Columns("comCodice")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnacDescrizioneA = New Global.System.Data.DataColumn("acDescrizioneA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacDescrizioneA)
            Me.columnacDescrizioneB = New Global.System.Data.DataColumn("acDescrizioneB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacDescrizioneB)
            Me.columnacDescrizioneC = New Global.System.Data.DataColumn("acDescrizioneC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacDescrizioneC)
            Me.columnacId = New Global.System.Data.DataColumn("acId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacId)
            Me.columnacTipo = New Global.System.Data.DataColumn("acTipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacTipo)
            Me.columnacTitolo = New Global.System.Data.DataColumn("acTitolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacTitolo)
            Me.columncomCodice = New Global.System.Data.DataColumn("comCodice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomCodice)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncomCodice}, true))
            Me.columnacId.AutoIncrement = true
            Me.columncomCodice.AllowDBNull = false
            Me.columncomCodice.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAiutiCompilativiRow() As AiutiCompilativiRow
            Return CType(Me.NewRow,AiutiCompilativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AiutiCompilativiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AiutiCompilativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AiutiCompilativiRowChangedEvent) Is Nothing) Then
                RaiseEvent AiutiCompilativiRowChanged(Me, New AiutiCompilativiRowChangeEvent(CType(e.Row,AiutiCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AiutiCompilativiRowChangingEvent) Is Nothing) Then
                RaiseEvent AiutiCompilativiRowChanging(Me, New AiutiCompilativiRowChangeEvent(CType(e.Row,AiutiCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AiutiCompilativiRowDeletedEvent) Is Nothing) Then
                RaiseEvent AiutiCompilativiRowDeleted(Me, New AiutiCompilativiRowChangeEvent(CType(e.Row,AiutiCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AiutiCompilativiRowDeletingEvent) Is Nothing) Then
                RaiseEvent AiutiCompilativiRowDeleting(Me, New AiutiCompilativiRowChangeEvent(CType(e.Row,AiutiCompilativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAiutiCompilativiRow(ByVal row As AiutiCompilativiRow)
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
            attribute2.FixedValue = "AiutiCompilativiDataTable"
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
    Partial Public Class AiutiValutativiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnavDescrizioneA As Global.System.Data.DataColumn
        
        Private columnavDescrizioneB As Global.System.Data.DataColumn
        
        Private columnavDescrizioneC As Global.System.Data.DataColumn
        
        Private columnavId As Global.System.Data.DataColumn
        
        Private columnavTipo As Global.System.Data.DataColumn
        
        Private columnavTitolo As Global.System.Data.DataColumn
        
        Private columncomCodice As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AiutiValutativi"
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
        Public ReadOnly Property avDescrizioneAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavDescrizioneA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avDescrizioneBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavDescrizioneB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avDescrizioneCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavDescrizioneC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avTitoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavTitolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comCodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomCodice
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AiutiValutativiRow
            Get
                Return CType(Me.Rows(index),AiutiValutativiRow)
            End Get
        End Property
        
        Public Event AiutiValutativiRowChanging As AiutiValutativiRowChangeEventHandler
        
        Public Event AiutiValutativiRowChanged As AiutiValutativiRowChangeEventHandler
        
        Public Event AiutiValutativiRowDeleting As AiutiValutativiRowChangeEventHandler
        
        Public Event AiutiValutativiRowDeleted As AiutiValutativiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAiutiValutativiRow(ByVal row As AiutiValutativiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAiutiValutativiRow(ByVal avDescrizioneA As String, ByVal avDescrizioneB As String, ByVal avDescrizioneC As String, ByVal avTipo As String, ByVal avTitolo As String, ByVal parentCommiRowByCommiAiutiValutativi As CommiRow) As AiutiValutativiRow
            Dim rowAiutiValutativiRow As AiutiValutativiRow = CType(Me.NewRow,AiutiValutativiRow)
            Dim columnValuesArray() As Object = New Object() {avDescrizioneA, avDescrizioneB, avDescrizioneC, Nothing, avTipo, avTitolo, Nothing}
            If (Not (parentCommiRowByCommiAiutiValutativi) Is Nothing) Then
                columnValuesArray(6) = parentCommiRowByCommiAiutiValutativi(1)
            End If
            rowAiutiValutativiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAiutiValutativiRow)
            Return rowAiutiValutativiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycomCodice(ByVal comCodice As String) As AiutiValutativiRow
            Return CType(Me.Rows.Find(New Object() {comCodice}),AiutiValutativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AiutiValutativiDataTable = CType(MyBase.Clone,AiutiValutativiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AiutiValutativiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnavDescrizioneA = MyBase.Columns("avDescrizioneA")
            Me.columnavDescrizioneB = MyBase.Columns("avDescrizioneB")
            Me.columnavDescrizioneC = MyBase.Columns("avDescrizioneC")
            Me.columnavId = MyBase.Columns("avId")
            Me.columnavTipo = MyBase.Columns("avTipo")
            Me.columnavTitolo = MyBase.Columns("avTitolo")
            Me.columncomCodice = MyBase.Columns("comCodice")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnavDescrizioneA = New Global.System.Data.DataColumn("avDescrizioneA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavDescrizioneA)
            Me.columnavDescrizioneB = New Global.System.Data.DataColumn("avDescrizioneB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavDescrizioneB)
            Me.columnavDescrizioneC = New Global.System.Data.DataColumn("avDescrizioneC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavDescrizioneC)
            Me.columnavId = New Global.System.Data.DataColumn("avId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavId)
            Me.columnavTipo = New Global.System.Data.DataColumn("avTipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavTipo)
            Me.columnavTitolo = New Global.System.Data.DataColumn("avTitolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavTitolo)
            Me.columncomCodice = New Global.System.Data.DataColumn("comCodice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomCodice)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncomCodice}, true))
            Me.columnavId.AutoIncrement = true
            Me.columncomCodice.AllowDBNull = false
            Me.columncomCodice.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAiutiValutativiRow() As AiutiValutativiRow
            Return CType(Me.NewRow,AiutiValutativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AiutiValutativiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AiutiValutativiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AiutiValutativiRowChangedEvent) Is Nothing) Then
                RaiseEvent AiutiValutativiRowChanged(Me, New AiutiValutativiRowChangeEvent(CType(e.Row,AiutiValutativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AiutiValutativiRowChangingEvent) Is Nothing) Then
                RaiseEvent AiutiValutativiRowChanging(Me, New AiutiValutativiRowChangeEvent(CType(e.Row,AiutiValutativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AiutiValutativiRowDeletedEvent) Is Nothing) Then
                RaiseEvent AiutiValutativiRowDeleted(Me, New AiutiValutativiRowChangeEvent(CType(e.Row,AiutiValutativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AiutiValutativiRowDeletingEvent) Is Nothing) Then
                RaiseEvent AiutiValutativiRowDeleting(Me, New AiutiValutativiRowChangeEvent(CType(e.Row,AiutiValutativiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAiutiValutativiRow(ByVal row As AiutiValutativiRow)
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
            attribute2.FixedValue = "AiutiValutativiDataTable"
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
    
End Class
