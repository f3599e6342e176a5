Option Strict Off
Option Explicit On

Partial Public Class XModulo
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Public Class AllegatiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnalCollocazione As Global.System.Data.DataColumn
        
        Private columnalContenuto As Global.System.Data.DataColumn
        
        Private columnalDenominazione As Global.System.Data.DataColumn
        
        Private columnalId As Global.System.Data.DataColumn
        
        Private columnalIdentificativo As Global.System.Data.DataColumn
        
        Private columnalNumero As Global.System.Data.DataColumn
        
        Private columnalOrdine As Global.System.Data.DataColumn
        
        Private columncomCodice As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Allegati"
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
        Public ReadOnly Property alCollocazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalCollocazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property alContenutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalContenuto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property alDenominazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalDenominazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property alIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property alIdentificativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalIdentificativo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property alNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property alOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalOrdine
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AllegatiRow
            Get
                Return CType(Me.Rows(index),AllegatiRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AllegatiDataTable = CType(MyBase.Clone,AllegatiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AllegatiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnalCollocazione = MyBase.Columns("alCollocazione")
            Me.columnalContenuto = MyBase.Columns("alContenuto")
            Me.columnalDenominazione = MyBase.Columns("alDenominazione")
            Me.columnalId = MyBase.Columns("alId")
            Me.columnalIdentificativo = MyBase.Columns("alIdentificativo")
            Me.columnalNumero = MyBase.Columns("alNumero")
            Me.columnalOrdine = MyBase.Columns("alOrdine")
            Me.columncomCodice = MyBase.Columns("comCodice")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnalCollocazione = New Global.System.Data.DataColumn("alCollocazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalCollocazione)
            Me.columnalContenuto = New Global.System.Data.DataColumn("alContenuto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalContenuto)
            Me.columnalDenominazione = New Global.System.Data.DataColumn("alDenominazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalDenominazione)
            Me.columnalId = New Global.System.Data.DataColumn("alId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalId)
            Me.columnalIdentificativo = New Global.System.Data.DataColumn("alIdentificativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalIdentificativo)
            Me.columnalNumero = New Global.System.Data.DataColumn("alNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalNumero)
            Me.columnalOrdine = New Global.System.Data.DataColumn("alOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalOrdine)
            Me.columncomCodice = New Global.System.Data.DataColumn("comCodice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomCodice)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnalId, Me.columncomCodice}, true))
            Me.columnalId.AutoIncrement = true
            Me.columnalId.AllowDBNull = false
            Me.columncomCodice.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AllegatiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AllegatiRow)
        End Function
    End Class
    
End Class
