Option Strict Off
Option Explicit On

Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiModuloDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property dmDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmLinguaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmLingua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmSchemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmSchema
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmSoftwareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmSoftware
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmVersioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmVersione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dmSottoversioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndmSottoversione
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As DatiModuloRow
            Get
                Return CType(Me.Rows(index),DatiModuloRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDatiModuloRow(ByVal row As DatiModuloRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDatiModuloRow(ByVal dmData As String, ByVal dmLingua As String, ByVal dmNote As String, ByVal dmSchema As Integer, ByVal dmSoftware As String, ByVal dmTipo As String, ByVal dmVersione As Integer, ByVal dmSottoversione As Integer) As DatiModuloRow
            Dim rowDatiModuloRow As DatiModuloRow = CType(Me.NewRow,DatiModuloRow)
            Dim columnValuesArray() As Object = New Object() {dmData, Nothing, dmLingua, dmNote, dmSchema, dmSoftware, dmTipo, dmVersione, dmSottoversione}
            rowDatiModuloRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiModuloRow)
            Return rowDatiModuloRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBydmId(ByVal dmId As Integer) As DatiModuloRow
            Return CType(Me.Rows.Find(New Object() {dmId}),DatiModuloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatiModuloDataTable = CType(MyBase.Clone,DatiModuloDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatiModuloDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndmData = MyBase.Columns("dmData")
            Me.columndmId = MyBase.Columns("dmId")
            Me.columndmLingua = MyBase.Columns("dmLingua")
            Me.columndmNote = MyBase.Columns("dmNote")
            Me.columndmSchema = MyBase.Columns("dmSchema")
            Me.columndmSoftware = MyBase.Columns("dmSoftware")
            Me.columndmTipo = MyBase.Columns("dmTipo")
            Me.columndmVersione = MyBase.Columns("dmVersione")
            Me.columndmSottoversione = MyBase.Columns("dmSottoversione")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columndmData = New Global.System.Data.DataColumn("dmData", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmData)
            Me.columndmId = New Global.System.Data.DataColumn("dmId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmId)
            Me.columndmLingua = New Global.System.Data.DataColumn("dmLingua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmLingua)
            Me.columndmNote = New Global.System.Data.DataColumn("dmNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmNote)
            Me.columndmSchema = New Global.System.Data.DataColumn("dmSchema", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmSchema)
            Me.columndmSoftware = New Global.System.Data.DataColumn("dmSoftware", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmSoftware)
            Me.columndmTipo = New Global.System.Data.DataColumn("dmTipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmTipo)
            Me.columndmVersione = New Global.System.Data.DataColumn("dmVersione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmVersione)
            Me.columndmSottoversione = New Global.System.Data.DataColumn("dmSottoversione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmSottoversione)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columndmId}, true))
            Me.columndmId.AutoIncrement = true
            Me.columndmId.AllowDBNull = false
            Me.columndmId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDatiModuloRow() As DatiModuloRow
            Return CType(Me.NewRow,DatiModuloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DatiModuloRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DatiModuloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DatiModuloRowChanged(Me, New DatiModuloRowChangeEvent(CType(e.Row,DatiModuloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DatiModuloRowChanging(Me, New DatiModuloRowChangeEvent(CType(e.Row,DatiModuloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DatiModuloRowDeleted(Me, New DatiModuloRowChangeEvent(CType(e.Row,DatiModuloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DatiModuloRowDeleting(Me, New DatiModuloRowChangeEvent(CType(e.Row,DatiModuloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDatiModuloRow(ByVal row As DatiModuloRow)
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
            attribute2.FixedValue = "DatiModuloDataTable"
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
    Partial Public Class NormeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnorAnno As Global.System.Data.DataColumn
        
        Private columnnorCorrispondenza As Global.System.Data.DataColumn
        
        Private columnnorDescrizione As Global.System.Data.DataColumn
        
        Private columnnorEn As Global.System.Data.DataColumn
        
        Private columnnorIso As Global.System.Data.DataColumn
        
        Private columnnorNumero As Global.System.Data.DataColumn
        
        Private columnnorRevisione As Global.System.Data.DataColumn
        
        Private columnnorTipoNorma As Global.System.Data.DataColumn
        
        Private columnnorTitolo As Global.System.Data.DataColumn
        
        Private columnnorUnicei As Global.System.Data.DataColumn
        
        Private columnnorOrdinamentoDue As Global.System.Data.DataColumn
        
        Private columnnorOrdinamentoTre As Global.System.Data.DataColumn
        
        Private columnnorOrdinamentoUno As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Norme"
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
        Public ReadOnly Property norAnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property norCorrispondenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorCorrispondenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property norDescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorDescrizione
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
        Public ReadOnly Property norTipoNormaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorTipoNorma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property norTitoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorTitolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property norUniceiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorUnicei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property norOrdinamentoDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorOrdinamentoDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property norOrdinamentoTreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorOrdinamentoTre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property norOrdinamentoUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnorOrdinamentoUno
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As NormeRow
            Get
                Return CType(Me.Rows(index),NormeRow)
            End Get
        End Property
        
        Public Event NormeRowChanging As NormeRowChangeEventHandler
        
        Public Event NormeRowChanged As NormeRowChangeEventHandler
        
        Public Event NormeRowDeleting As NormeRowChangeEventHandler
        
        Public Event NormeRowDeleted As NormeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNormeRow(ByVal row As NormeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNormeRow(ByVal norAnno As String, ByVal norCorrispondenza As String, ByVal norDescrizione As String, ByVal norEn As String, ByVal norIso As String, ByVal norNumero As String, ByVal norRevisione As String, ByVal norTipoNorma As String, ByVal norTitolo As String, ByVal norUnicei As String, ByVal norOrdinamentoDue As String, ByVal norOrdinamentoTre As String, ByVal norOrdinamentoUno As String) As NormeRow
            Dim rowNormeRow As NormeRow = CType(Me.NewRow,NormeRow)
            Dim columnValuesArray() As Object = New Object() {norAnno, norCorrispondenza, norDescrizione, norEn, norIso, norNumero, norRevisione, norTipoNorma, norTitolo, norUnicei, norOrdinamentoDue, norOrdinamentoTre, norOrdinamentoUno}
            rowNormeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNormeRow)
            Return rowNormeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBynorEnnorIsonorNumeronorRevisionenorUnicei(ByVal norEn As String, ByVal norIso As String, ByVal norNumero As String, ByVal norRevisione As String, ByVal norUnicei As String) As NormeRow
            Return CType(Me.Rows.Find(New Object() {norEn, norIso, norNumero, norRevisione, norUnicei}),NormeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NormeDataTable = CType(MyBase.Clone,NormeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NormeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnorAnno = MyBase.Columns("norAnno")
            Me.columnnorCorrispondenza = MyBase.Columns("norCorrispondenza")
            Me.columnnorDescrizione = MyBase.Columns("norDescrizione")
            Me.columnnorEn = MyBase.Columns("norEn")
            Me.columnnorIso = MyBase.Columns("norIso")
            Me.columnnorNumero = MyBase.Columns("norNumero")
            Me.columnnorRevisione = MyBase.Columns("norRevisione")
            Me.columnnorTipoNorma = MyBase.Columns("norTipoNorma")
            Me.columnnorTitolo = MyBase.Columns("norTitolo")
            Me.columnnorUnicei = MyBase.Columns("norUnicei")
            Me.columnnorOrdinamentoDue = MyBase.Columns("norOrdinamentoDue")
            Me.columnnorOrdinamentoTre = MyBase.Columns("norOrdinamentoTre")
            Me.columnnorOrdinamentoUno = MyBase.Columns("norOrdinamentoUno")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnorAnno = New Global.System.Data.DataColumn("norAnno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorAnno)
            Me.columnnorCorrispondenza = New Global.System.Data.DataColumn("norCorrispondenza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorCorrispondenza)
            Me.columnnorDescrizione = New Global.System.Data.DataColumn("norDescrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorDescrizione)
            Me.columnnorEn = New Global.System.Data.DataColumn("norEn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorEn)
            Me.columnnorIso = New Global.System.Data.DataColumn("norIso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorIso)
            Me.columnnorNumero = New Global.System.Data.DataColumn("norNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorNumero)
            Me.columnnorRevisione = New Global.System.Data.DataColumn("norRevisione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorRevisione)
            Me.columnnorTipoNorma = New Global.System.Data.DataColumn("norTipoNorma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorTipoNorma)
            Me.columnnorTitolo = New Global.System.Data.DataColumn("norTitolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorTitolo)
            Me.columnnorUnicei = New Global.System.Data.DataColumn("norUnicei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorUnicei)
            Me.columnnorOrdinamentoDue = New Global.System.Data.DataColumn("norOrdinamentoDue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorOrdinamentoDue)
            Me.columnnorOrdinamentoTre = New Global.System.Data.DataColumn("norOrdinamentoTre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorOrdinamentoTre)
            Me.columnnorOrdinamentoUno = New Global.System.Data.DataColumn("norOrdinamentoUno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnorOrdinamentoUno)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnorEn, Me.columnnorIso, Me.columnnorNumero, Me.columnnorRevisione, Me.columnnorUnicei}, true))
            Me.columnnorEn.AllowDBNull = false
            Me.columnnorIso.AllowDBNull = false
            Me.columnnorNumero.AllowDBNull = false
            Me.columnnorRevisione.AllowDBNull = false
            Me.columnnorUnicei.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNormeRow() As NormeRow
            Return CType(Me.NewRow,NormeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NormeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NormeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NormeRowChanged(Me, New NormeRowChangeEvent(CType(e.Row,NormeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NormeRowChanging(Me, New NormeRowChangeEvent(CType(e.Row,NormeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NormeRowDeleted(Me, New NormeRowChangeEvent(CType(e.Row,NormeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NormeRowDeleting(Me, New NormeRowChangeEvent(CType(e.Row,NormeRow), e.Action))
        End Sub
        
    End Class
    
End Class
