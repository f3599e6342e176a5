Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SezioniDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSezioniRow(ByVal row As SezioniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSezioniRow(ByVal sezDescrizione As String, ByVal sezNoteUtente As String, ByVal sezNumero As String, ByVal sezOrdine As Integer, ByVal sezStampabile As Boolean, ByVal sezTipo As String, ByVal sezTitolo As String) As SezioniRow
            Dim rowSezioniRow As SezioniRow = CType(Me.NewRow,SezioniRow)
            Dim columnValuesArray() As Object = New Object() {sezDescrizione, sezNoteUtente, sezNumero, sezOrdine, sezStampabile, sezTipo, sezTitolo}
            rowSezioniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSezioniRow)
            Return rowSezioniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBysezNumero(ByVal sezNumero As String) As SezioniRow
            Return CType(Me.Rows.Find(New Object() {sezNumero}),SezioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SezioniDataTable = CType(MyBase.Clone,SezioniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SezioniDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnsezDescrizione = MyBase.Columns("sezDescrizione")
            Me.columnsezNoteUtente = MyBase.Columns("sezNoteUtente")
            Me.columnsezNumero = MyBase.Columns("sezNumero")
            Me.columnsezOrdine = MyBase.Columns("sezOrdine")
            Me.columnsezStampabile = MyBase.Columns("sezStampabile")
            Me.columnsezTipo = MyBase.Columns("sezTipo")
            Me.columnsezTitolo = MyBase.Columns("sezTitolo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnsezDescrizione = New Global.System.Data.DataColumn("sezDescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsezDescrizione)
            Me.columnsezNoteUtente = New Global.System.Data.DataColumn("sezNoteUtente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsezNoteUtente)
            Me.columnsezNumero = New Global.System.Data.DataColumn("sezNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsezNumero)
            Me.columnsezOrdine = New Global.System.Data.DataColumn("sezOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsezOrdine)
            Me.columnsezStampabile = New Global.System.Data.DataColumn("sezStampabile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsezStampabile)
            Me.columnsezTipo = New Global.System.Data.DataColumn("sezTipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsezTipo)
            Me.columnsezTitolo = New Global.System.Data.DataColumn("sezTitolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsezTitolo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnsezNumero}, true))
            Me.columnsezNumero.AllowDBNull = false
            Me.columnsezNumero.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSezioniRow() As SezioniRow
            Return CType(Me.NewRow,SezioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SezioniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SezioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SezioniRowChangedEvent) Is Nothing) Then
                RaiseEvent SezioniRowChanged(Me, New SezioniRowChangeEvent(CType(e.Row,SezioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SezioniRowChangingEvent) Is Nothing) Then
                RaiseEvent SezioniRowChanging(Me, New SezioniRowChangeEvent(CType(e.Row,SezioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SezioniRowDeletedEvent) Is Nothing) Then
                RaiseEvent SezioniRowDeleted(Me, New SezioniRowChangeEvent(CType(e.Row,SezioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SezioniRowDeletingEvent) Is Nothing) Then
                RaiseEvent SezioniRowDeleting(Me, New SezioniRowChangeEvent(CType(e.Row,SezioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSezioniRow(ByVal row As SezioniRow)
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
            attribute2.FixedValue = "SezioniDataTable"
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
    Public Class ParagrafiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnccNumero As Global.System.Data.DataColumn
        
        Private columnparAiuto As Global.System.Data.DataColumn
        
        Private columnparDescrizione As Global.System.Data.DataColumn
        
        Private columnparEsempio As Global.System.Data.DataColumn
        
        Private columnparNoteUtente As Global.System.Data.DataColumn
        
        Private columnparNumero As Global.System.Data.DataColumn
        
        Private columnparOrdine As Global.System.Data.DataColumn
        
        Private columnparTesto As Global.System.Data.DataColumn
        
        Private columnparTitolo As Global.System.Data.DataColumn
        
        Private columnrcNumero As Global.System.Data.DataColumn
        
        Private columnsezNumero As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Paragrafi"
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
        Public ReadOnly Property parAiutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparAiuto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property parDescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property parEsempioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparEsempio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property parNoteUtenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparNoteUtente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property parNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property parOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparOrdine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property parTestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparTesto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property parTitoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparTitolo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ParagrafiRow
            Get
                Return CType(Me.Rows(index),ParagrafiRow)
            End Get
        End Property
        
        Public Event ParagrafiRowChanging As ParagrafiRowChangeEventHandler
        
        Public Event ParagrafiRowChanged As ParagrafiRowChangeEventHandler
        
        Public Event ParagrafiRowDeleting As ParagrafiRowChangeEventHandler
        
        Public Event ParagrafiRowDeleted As ParagrafiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddParagrafiRow(ByVal row As ParagrafiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddParagrafiRow(ByVal ccNumero As String, ByVal parAiuto As String, ByVal parDescrizione As String, ByVal parEsempio As String, ByVal parNoteUtente As String, ByVal parNumero As String, ByVal parOrdine As Integer, ByVal parTesto As String, ByVal parTitolo As String, ByVal rcNumero As String, ByVal sezNumero As String) As ParagrafiRow
            Dim rowParagrafiRow As ParagrafiRow = CType(Me.NewRow,ParagrafiRow)
            Dim columnValuesArray() As Object = New Object() {ccNumero, parAiuto, parDescrizione, parEsempio, parNoteUtente, parNumero, parOrdine, parTesto, parTitolo, rcNumero, sezNumero}
            rowParagrafiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowParagrafiRow)
            Return rowParagrafiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByccNumeroparNumerorcNumerosezNumero(ByVal ccNumero As String, ByVal parNumero As String, ByVal rcNumero As String, ByVal sezNumero As String) As ParagrafiRow
            Return CType(Me.Rows.Find(New Object() {ccNumero, parNumero, rcNumero, sezNumero}),ParagrafiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ParagrafiDataTable = CType(MyBase.Clone,ParagrafiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ParagrafiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnccNumero = MyBase.Columns("ccNumero")
            Me.columnparAiuto = MyBase.Columns("parAiuto")
            Me.columnparDescrizione = MyBase.Columns("parDescrizione")
            Me.columnparEsempio = MyBase.Columns("parEsempio")
            Me.columnparNoteUtente = MyBase.Columns("parNoteUtente")
            Me.columnparNumero = MyBase.Columns("parNumero")
            Me.columnparOrdine = MyBase.Columns("parOrdine")
            Me.columnparTesto = MyBase.Columns("parTesto")
            Me.columnparTitolo = MyBase.Columns("parTitolo")
            Me.columnrcNumero = MyBase.Columns("rcNumero")
            Me.columnsezNumero = MyBase.Columns("sezNumero")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnccNumero = New Global.System.Data.DataColumn("ccNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnccNumero)
            Me.columnparAiuto = New Global.System.Data.DataColumn("parAiuto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparAiuto)
            Me.columnparDescrizione = New Global.System.Data.DataColumn("parDescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparDescrizione)
            Me.columnparEsempio = New Global.System.Data.DataColumn("parEsempio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparEsempio)
            Me.columnparNoteUtente = New Global.System.Data.DataColumn("parNoteUtente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparNoteUtente)
            Me.columnparNumero = New Global.System.Data.DataColumn("parNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparNumero)
            Me.columnparOrdine = New Global.System.Data.DataColumn("parOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparOrdine)
            Me.columnparTesto = New Global.System.Data.DataColumn("parTesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparTesto)
            Me.columnparTitolo = New Global.System.Data.DataColumn("parTitolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparTitolo)
            Me.columnrcNumero = New Global.System.Data.DataColumn("rcNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrcNumero)
            Me.columnsezNumero = New Global.System.Data.DataColumn("sezNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsezNumero)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnccNumero, Me.columnparNumero, Me.columnrcNumero, Me.columnsezNumero}, true))
            Me.columnccNumero.AllowDBNull = false
            Me.columnparNumero.AllowDBNull = false
            Me.columnrcNumero.AllowDBNull = false
            Me.columnsezNumero.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewParagrafiRow() As ParagrafiRow
            Return CType(Me.NewRow,ParagrafiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParagrafiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParagrafiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ParagrafiRowChangedEvent) Is Nothing) Then
                RaiseEvent ParagrafiRowChanged(Me, New ParagrafiRowChangeEvent(CType(e.Row,ParagrafiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ParagrafiRowChangingEvent) Is Nothing) Then
                RaiseEvent ParagrafiRowChanging(Me, New ParagrafiRowChangeEvent(CType(e.Row,ParagrafiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ParagrafiRowDeletedEvent) Is Nothing) Then
                RaiseEvent ParagrafiRowDeleted(Me, New ParagrafiRowChangeEvent(CType(e.Row,ParagrafiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ParagrafiRowDeletingEvent) Is Nothing) Then
                RaiseEvent ParagrafiRowDeleting(Me, New ParagrafiRowChangeEvent(CType(e.Row,ParagrafiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveParagrafiRow(ByVal row As ParagrafiRow)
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
            attribute2.FixedValue = "ParagrafiDataTable"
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
    Partial Public Class AiutiCompilativiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnacDescrizioneA As Global.System.Data.DataColumn
        
        Private columnacDescrizioneB As Global.System.Data.DataColumn
        
        Private columnacDescrizioneC As Global.System.Data.DataColumn
        
        Private columnacId As Global.System.Data.DataColumn
        
        Private columnacTipo As Global.System.Data.DataColumn
        
        Private columnacTitolo As Global.System.Data.DataColumn
        
        Private columncomCodice As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AiutiCompilativi"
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
        Public ReadOnly Property acDescrizioneAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacDescrizioneA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acDescrizioneBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacDescrizioneB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acDescrizioneCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacDescrizioneC
            End Get
        End Property
        
    End Class
    
End Class
