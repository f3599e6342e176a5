Option Strict Off
Option Explicit On

Partial Public Class XSalvataggio
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Public Class IntestazioniDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnintAzienda As Global.System.Data.DataColumn
        
        Private columnintCodice As Global.System.Data.DataColumn
        
        Private columnintData As Global.System.Data.DataColumn
        
        Private columnintDocumentoNumero As Global.System.Data.DataColumn
        
        Private columnintRevisioneNumero As Global.System.Data.DataColumn
        
        Private columnintFile As Global.System.Data.DataColumn
        
        Private columnintPercorso As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Intestazioni"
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
        Public ReadOnly Property intAziendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintAzienda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intCodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intDocumentoNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintDocumentoNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intRevisioneNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintRevisioneNumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intPercorsoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintPercorso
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As IntestazioniRow
            Get
                Return CType(Me.Rows(index),IntestazioniRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddIntestazioniRow(ByVal row As IntestazioniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByintCodice(ByVal intCodice As String) As IntestazioniRow
            Return CType(Me.Rows.Find(New Object() {intCodice}),IntestazioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IntestazioniDataTable = CType(MyBase.Clone,IntestazioniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IntestazioniDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnintAzienda = MyBase.Columns("intAzienda")
            Me.columnintCodice = MyBase.Columns("intCodice")
            Me.columnintData = MyBase.Columns("intData")
            Me.columnintDocumentoNumero = MyBase.Columns("intDocumentoNumero")
            Me.columnintRevisioneNumero = MyBase.Columns("intRevisioneNumero")
            Me.columnintFile = MyBase.Columns("intFile")
            Me.columnintPercorso = MyBase.Columns("intPercorso")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnintAzienda = New Global.System.Data.DataColumn("intAzienda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintAzienda)
            Me.columnintCodice = New Global.System.Data.DataColumn("intCodice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintCodice)
            Me.columnintData = New Global.System.Data.DataColumn("intData", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintData)
            Me.columnintDocumentoNumero = New Global.System.Data.DataColumn("intDocumentoNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintDocumentoNumero)
            Me.columnintRevisioneNumero = New Global.System.Data.DataColumn("intRevisioneNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintRevisioneNumero)
            Me.columnintFile = New Global.System.Data.DataColumn("intFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintFile)
            Me.columnintPercorso = New Global.System.Data.DataColumn("intPercorso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintPercorso)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnintCodice}, true))
            Me.columnintCodice.AllowDBNull = false
            Me.columnintCodice.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewIntestazioniRow() As IntestazioniRow
            Return CType(Me.NewRow,IntestazioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IntestazioniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IntestazioniRow)
        End Function
    End Class
    
End Class
