Option Strict Off
Option Explicit On

Partial Public Class XSalvataggio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ToDoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tdlSupEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntdlSupE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tdlTipologiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntdlTipologia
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ToDoRow
            Get
                Return CType(Me.Rows(index),ToDoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddToDoRow(ByVal row As ToDoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddToDoRow( _
                    ByVal tdlAssegnatoA As String,  _
                    ByVal tdlDataCompletamento As String,  _
                    ByVal tdlDataInserimento As String,  _
                    ByVal tdlDescrizione As String,  _
                    ByVal tdlInseritoDa As String,  _
                    ByVal tdlNote As String,  _
                    ByVal tdlOrdine As Integer,  _
                    ByVal tdlStato As String,  _
                    ByVal tdlSupA As String,  _
                    ByVal tdlSupB As String,  _
                    ByVal tdlSupC As String,  _
                    ByVal tdlSupD As String,  _
                    ByVal tdlSupE As String,  _
                    ByVal tdlTipologia As String) As ToDoRow
            Dim rowToDoRow As ToDoRow = CType(Me.NewRow,ToDoRow)
            Dim columnValuesArray() As Object = New Object() {tdlAssegnatoA, tdlDataCompletamento, tdlDataInserimento, tdlDescrizione, Nothing, tdlInseritoDa, tdlNote, tdlOrdine, tdlStato, tdlSupA, tdlSupB, tdlSupC, tdlSupD, tdlSupE, tdlTipologia}
            rowToDoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowToDoRow)
            Return rowToDoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytdlId(ByVal tdlId As Integer) As ToDoRow
            Return CType(Me.Rows.Find(New Object() {tdlId}),ToDoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ToDoDataTable = CType(MyBase.Clone,ToDoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ToDoDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntdlAssegnatoA = MyBase.Columns("tdlAssegnatoA")
            Me.columntdlDataCompletamento = MyBase.Columns("tdlDataCompletamento")
            Me.columntdlDataInserimento = MyBase.Columns("tdlDataInserimento")
            Me.columntdlDescrizione = MyBase.Columns("tdlDescrizione")
            Me.columntdlId = MyBase.Columns("tdlId")
            Me.columntdlInseritoDa = MyBase.Columns("tdlInseritoDa")
            Me.columntdlNote = MyBase.Columns("tdlNote")
            Me.columntdlOrdine = MyBase.Columns("tdlOrdine")
            Me.columntdlStato = MyBase.Columns("tdlStato")
            Me.columntdlSupA = MyBase.Columns("tdlSupA")
            Me.columntdlSupB = MyBase.Columns("tdlSupB")
            Me.columntdlSupC = MyBase.Columns("tdlSupC")
            Me.columntdlSupD = MyBase.Columns("tdlSupD")
            Me.columntdlSupE = MyBase.Columns("tdlSupE")
            Me.columntdlTipologia = MyBase.Columns("tdlTipologia")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntdlAssegnatoA = New Global.System.Data.DataColumn("tdlAssegnatoA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdlAssegnatoA)
            Me.columntdlDataCompletamento = New Global.System.Data.DataColumn("tdlDataCompletamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdlDataCompletamento)
            Me.columntdlDataInserimento = New Global.System.Data.DataColumn("tdlDataInserimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdlDataInserimento)
            Me.columntdlDescrizione = New Global.System.Data.DataColumn("tdlDescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdlDescrizione)
            Me.columntdlId = New Global.System.Data.DataColumn("tdlId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdlId)
            Me.columntdlInseritoDa = New Global.System.Data.DataColumn("tdlInseritoDa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdlInseritoDa)
            Me.columntdlNote = New Global.System.Data.DataColumn("tdlNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdlNote)
            Me.columntdlOrdine = New Global.System.Data.DataColumn("tdlOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdlOrdine)
            Me.columntdlStato = New Global.System.Data.DataColumn("tdlStato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdlStato)
            Me.columntdlSupA = New Global.System.Data.DataColumn("tdlSupA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdlSupA)
            Me.columntdlSupB = New Global.System.Data.DataColumn("tdlSupB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdlSupB)
            Me.columntdlSupC = New Global.System.Data.DataColumn("tdlSupC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdlSupC)
            Me.columntdlSupD = New Global.System.Data.DataColumn("tdlSupD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdlSupD)
            Me.columntdlSupE = New Global.System.Data.DataColumn("tdlSupE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdlSupE)
            Me.columntdlTipologia = New Global.System.Data.DataColumn("tdlTipologia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntdlTipologia)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntdlId}, true))
            Me.columntdlId.AutoIncrement = true
            Me.columntdlId.AllowDBNull = false
            Me.columntdlId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewToDoRow() As ToDoRow
            Return CType(Me.NewRow,ToDoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ToDoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ToDoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ToDoRowChanged(Me, New ToDoRowChangeEvent(CType(e.Row,ToDoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ToDoRowChanging(Me, New ToDoRowChangeEvent(CType(e.Row,ToDoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ToDoRowDeleted(Me, New ToDoRowChangeEvent(CType(e.Row,ToDoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ToDoRowDeleting(Me, New ToDoRowChangeEvent(CType(e.Row,ToDoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveToDoRow(ByVal row As ToDoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "ToDoDataTable"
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
    Partial Public Class ArCriticitaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnarcClasseCl As Global.System.Data.DataColumn
        
        Private columnarcCommenti As Global.System.Data.DataColumn
        
        Private columnarcEvitabilitaAv As Global.System.Data.DataColumn
        
        Private columnarcFrequenzaFr As Global.System.Data.DataColumn
        
        Private columnarcGravitaSe As Global.System.Data.DataColumn
        
        Private columnarcId As Global.System.Data.DataColumn
        
        Private columnarcMisureSicurezza As Global.System.Data.DataColumn
        
        Private columnarcNote As Global.System.Data.DataColumn
        
        Private columnarcNoteNum As Global.System.Data.DataColumn
        
        Private columnarcOrdine As Global.System.Data.DataColumn
        
        Private columnarcPericolo As Global.System.Data.DataColumn
        
        Private columnarcPerNo As Global.System.Data.DataColumn
        
        Private columnarcProbabilitaPr As Global.System.Data.DataColumn
        
        Private columnarcSerNo As Global.System.Data.DataColumn
        
        Private columnarcSicurezzaAdeguata As Global.System.Data.DataColumn
        
        Private columncomCodice As Global.System.Data.DataColumn
        
        Private columnarcRischiResidui As Global.System.Data.DataColumn
        
        Private columnarcRischiResiduiCommento As Global.System.Data.DataColumn
        
        Private columnarcClasseClColoreIn As Global.System.Data.DataColumn
        
        Private columnarcClasseClColoreOut As Global.System.Data.DataColumn
        
        Private columnarcClasseClColorePl As Global.System.Data.DataColumn
        
        Private columnarcClasseClColoreSil As Global.System.Data.DataColumn
        
        Private columnarcClasseClDescrizioneIn As Global.System.Data.DataColumn
        
        Private columnarcClasseClDescrizioneOut As Global.System.Data.DataColumn
        
        Private columnarcClasseClDescrizionePl As Global.System.Data.DataColumn
        
        Private columnarcClasseClDescrizioneSil As Global.System.Data.DataColumn
        
        Private columnarcClasseClIn As Global.System.Data.DataColumn
        
        Private columnarcClasseClOut As Global.System.Data.DataColumn
        
        Private columnarcClasseClPl As Global.System.Data.DataColumn
        
        Private columnarcClasseClSil As Global.System.Data.DataColumn
        
        Private columnarcEvitabilitaAvIn As Global.System.Data.DataColumn
        
        Private columnarcEvitabilitaAvOut As Global.System.Data.DataColumn
        
        Private columnarcEvitabilitaAvPl As Global.System.Data.DataColumn
        
        Private columnarcEvitabilitaAvSil As Global.System.Data.DataColumn
        
        Private columnarcFasiDiVita As Global.System.Data.DataColumn
        
        Private columnarcFrequenzaFrIn As Global.System.Data.DataColumn
        
        Private columnarcFrequenzaFrOut As Global.System.Data.DataColumn
        
        Private columnarcFrequenzaFrPl As Global.System.Data.DataColumn
        
        Private columnarcFrequenzaFrSil As Global.System.Data.DataColumn
        
        Private columnarcGravitaSeIn As Global.System.Data.DataColumn
        
        Private columnarcGravitaSeOut As Global.System.Data.DataColumn
        
        Private columnarcGravitaSePl As Global.System.Data.DataColumn
        
        Private columnarcGravitaSeSil As Global.System.Data.DataColumn
        
        Private columnarcLocazionePericolo As Global.System.Data.DataColumn
        
        Private columnarcPersoneEsposte As Global.System.Data.DataColumn
        
        Private columnarcProbabilitaPrIn As Global.System.Data.DataColumn
        
        Private columnarcProbabilitaPrOut As Global.System.Data.DataColumn
        
        Private columnarcProbabilitaPrPl As Global.System.Data.DataColumn
        
        Private columnarcProbabilitaPrSil As Global.System.Data.DataColumn
        
        Private columnarcTempIntA As Global.System.Data.DataColumn
        
        Private columnarcTempIntB As Global.System.Data.DataColumn
        
        Private columnarcTempIntC As Global.System.Data.DataColumn
        
        Private columnarcTempIntD As Global.System.Data.DataColumn
        
        Private columnarcTempIntE As Global.System.Data.DataColumn
        
        Private columnarcTempStrA As Global.System.Data.DataColumn
        
        Private columnarcTempStrB As Global.System.Data.DataColumn
        
        Private columnarcTempStrC As Global.System.Data.DataColumn
        
        Private columnarcTempStrD As Global.System.Data.DataColumn
        
        Private columnarcTempStrE As Global.System.Data.DataColumn
        
        Private columnarcModelli As Global.System.Data.DataColumn
        
        Private columnarcRid1 As Global.System.Data.DataColumn
        
        Private columnarcRid1Imm As Global.System.Data.DataColumn
        
        Private columnarcRid2 As Global.System.Data.DataColumn
        
        Private columnarcRid2Imm As Global.System.Data.DataColumn
        
        Private columnarcRid3 As Global.System.Data.DataColumn
        
        Private columnarcRid3Imm As Global.System.Data.DataColumn
        
        Private columnarcPitt As Global.System.Data.DataColumn
        
        Private columnarcOperazioni As Global.System.Data.DataColumn
        
        Private columnarcIstrPitt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ArCriticita"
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
        Public ReadOnly Property arcClasseClColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcClasseCl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcCommentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcCommenti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcEvitabilitaAvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcEvitabilitaAv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcFrequenzaFrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcFrequenzaFr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcGravitaSeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcGravitaSe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcMisureSicurezzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcMisureSicurezza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcNoteNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcNoteNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcOrdine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcPericoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcPericolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcPerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcPerNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcProbabilitaPrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcProbabilitaPr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcSerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcSerNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcSicurezzaAdeguataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcSicurezzaAdeguata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comCodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcRischiResiduiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcRischiResidui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcRischiResiduiCommentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcRischiResiduiCommento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcClasseClColoreInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcClasseClColoreIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcClasseClColoreOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcClasseClColoreOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcClasseClColorePlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcClasseClColorePl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcClasseClColoreSilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcClasseClColoreSil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcClasseClDescrizioneInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcClasseClDescrizioneIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcClasseClDescrizioneOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcClasseClDescrizioneOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcClasseClDescrizionePlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcClasseClDescrizionePl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcClasseClDescrizioneSilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcClasseClDescrizioneSil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcClasseClInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcClasseClIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcClasseClOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcClasseClOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcClasseClPlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcClasseClPl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcClasseClSilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcClasseClSil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcEvitabilitaAvInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcEvitabilitaAvIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcEvitabilitaAvOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcEvitabilitaAvOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcEvitabilitaAvPlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcEvitabilitaAvPl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcEvitabilitaAvSilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcEvitabilitaAvSil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcFasiDiVitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcFasiDiVita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcFrequenzaFrInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcFrequenzaFrIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcFrequenzaFrOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcFrequenzaFrOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcFrequenzaFrPlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcFrequenzaFrPl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcFrequenzaFrSilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcFrequenzaFrSil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcGravitaSeInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcGravitaSeIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcGravitaSeOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcGravitaSeOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcGravitaSePlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcGravitaSePl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcGravitaSeSilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcGravitaSeSil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcLocazionePericoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcLocazionePericolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcPersoneEsposteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcPersoneEsposte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcProbabilitaPrInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcProbabilitaPrIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcProbabilitaPrOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcProbabilitaPrOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcProbabilitaPrPlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcProbabilitaPrPl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcProbabilitaPrSilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcProbabilitaPrSil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcTempIntAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcTempIntA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcTempIntBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcTempIntB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arcTempIntCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarcTempIntC
            End Get
        End Property
        
    End Class
    
End Class
