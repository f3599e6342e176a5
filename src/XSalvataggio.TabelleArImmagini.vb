' Holds typed in-memory tables for the XSalvataggio DataSet. The table classes fix their columns
' and create typed rows by overriding NewRowFromBuilder. They also re-raise the base row events as
' typed events once the base handling has run. Column references are kept in private fields.
' InitClass sets them when a table is built from scratch, and InitVars sets them when the columns
' already exist, as after deserialization or Clone. The typed column properties read those fields,
' so both paths must bind every column by the same name. GetTypedTableSchema gives the XML schema
' type for a table and adds the dataset's schema to the caller's schema set when no matching copy
' is found there.
Partial Public Class XSalvataggio
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FtVariabiliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the two string columns. It then makes ftVarVariabile the key: the
        ''' UniqueConstraint's last argument marks it as the primary key, and the column forbids
        ''' nulls. Adding a row whose ftVarVariabile repeats an existing value raises a
        ''' ConstraintException. Adding a row that leaves it null is rejected as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnftVarValore = New Global.System.Data.DataColumn("ftVarValore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftVarValore)
            Me.columnftVarVariabile = New Global.System.Data.DataColumn("ftVarVariabile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnftVarVariabile)
            ' Passing true makes this constraint the table's primary key, which Rows.Find depends
            ' on when looking rows up by ftVarVariabile.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnftVarVariabile}, true))
            Me.columnftVarVariabile.AllowDBNull = false
            Me.columnftVarVariabile.Unique = true
        End Sub
        
        ''' <summary>
        ''' NewRow returns a detached row with the table's schema but not yet in Rows. The caller
        ''' must fill ftVarVariabile and then add the row, or it never becomes part of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFtVariabiliRow() As FtVariabiliRow
            Return CType(Me.NewRow,FtVariabiliRow)
        End Function
        
        ''' <summary>
        ''' DataTable.NewRow and row loading call this factory, so every row the table holds is an
        ''' FtVariabiliRow. That is what makes the casts in NewFtVariabiliRow and the event
        ''' overrides valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FtVariabiliRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class it creates, so it stays consistent with
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function [GetRowType]() As Global.System.Type
            Return GetType(FtVariabiliRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so listeners of the plain RowChanged event are notified
        ''' before the typed one. The typed event is built and raised only when someone is
        ''' subscribed, which avoids allocating event args for nobody.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FtVariabiliRowChangedEvent) Is Nothing) Then
                RaiseEvent FtVariabiliRowChanged(Me, New FtVariabiliRowChangeEvent(CType(e.Row,FtVariabiliRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, before the change is applied. A handler that throws here
        ''' stops the change, because the base raised RowChanging before this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FtVariabiliRowChangingEvent) Is Nothing) Then
                RaiseEvent FtVariabiliRowChanging(Me, New FtVariabiliRowChangeEvent(CType(e.Row,FtVariabiliRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted, so reading its current values from the handler can
        ''' fail; its original version is still available.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FtVariabiliRowDeletedEvent) Is Nothing) Then
                RaiseEvent FtVariabiliRowDeleted(Me, New FtVariabiliRowChangeEvent(CType(e.Row,FtVariabiliRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed counterpart of RowDeleting, raised while the row can still be read normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FtVariabiliRowDeletingEvent) Is Nothing) Then
                RaiseEvent FtVariabiliRowDeleting(Me, New FtVariabiliRowChangeEvent(CType(e.Row,FtVariabiliRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and detaches it at once. No pending Deleted state is left
        ''' for a later AcceptChanges or update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFtVariabiliRow(ByVal row As FtVariabiliRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type that XML serialization uses for this table. The type accepts any
        ''' number of elements from the XML Schema namespace, followed by at least one element from
        ''' the diffgram namespace. Two fixed attributes name the dataset namespace and the table
        ''' class, so a reader can rebuild the right typed table. As a side effect, it adds the
        ''' dataset's full schema to xs unless a schema with the same serialized bytes is already
        ''' registered under that target namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway XSalvataggio instance is created only to read its Namespace and its
            ' serializable schema.
            Dim ds As XSalvataggio = New XSalvataggio()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means any number of schema elements,
            ' including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one diffgram element is required, carrying the table's row data.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue ties serialized instances to the dataset's namespace, so content from
            ' another namespace does not match this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FtVariabiliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only if xs already has schemas for this target namespace.
            ' Otherwise the schema is added straight away below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1. Each candidate in xs is then
                    ' written into s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so each candidate is written from the start and
                        ' earlier bytes do not affect its length.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ cannot match, so the byte
                        ' comparison runs only on equal lengths. For example, lengths 812 and 815
                        ' skip straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop has no body: the condition itself reads one byte from each
                            ' stream and keeps going while they are equal and s1 has bytes left.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1's position has reached its end, the candidate counts as a
                            ' match. The type is returned without adding dsSchema again, which
                            ' keeps xs free of a second copy under the same namespace.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit path, including
                    ' the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for this namespace or no candidate matched, so the
            ' dataset schema is registered before the type is returned.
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
    Public Class ArImmaginiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references read by the typed column properties and the row class.
        ''' InitClass or InitVars must set them before any row access.
        ''' </summary>
        Private columncomCodice As Global.System.Data.DataColumn
        
        Private columnariDidascalia As Global.System.Data.DataColumn
        
        Private columnariFile As Global.System.Data.DataColumn
        
        Private columnariId As Global.System.Data.DataColumn
        
        Private columnariOrdine As Global.System.Data.DataColumn
        
        Private columnariPercorso As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so the columns and the key constraint are set
        ''' up as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ArImmagini"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table that belongs to a DataSet; table.DataSet is read,
        ''' so a table without a dataset fails here. No columns are built in this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrode
            ' its dataset's value. Otherwise they stay unset, so this table keeps inheriting them
            ' from whatever dataset it joins. For example, a table whose Namespace equals its
            ' dataset's is left alone.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison because the dataset does
            ' not supply them.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialized data. InitVars then
        ''' rebinds the cached column fields to those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties only return the cached fields. They return Nothing if neither
        ''' InitClass nor InitVars has run on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comCodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ariDidascaliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnariDidascalia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ariFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnariFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ariIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnariId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ariOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnariOrdine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ariPercorsoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnariPercorso
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count. It is hidden from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows by position. An out-of-range index throws as DataRowCollection
        ''' does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArImmaginiRow
            Get
                Return CType(Me.Rows(index),ArImmaginiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events, raised from the OnRow overrides below only when they have subscribers.
        ''' </summary>
        Public Event ArImmaginiRowChanging As ArImmaginiRowChangeEventHandler
        
        Public Event ArImmaginiRowChanged As ArImmaginiRowChangeEventHandler
        
        Public Event ArImmaginiRowDeleting As ArImmaginiRowChangeEventHandler
        
        Public Event ArImmaginiRowDeleted As ArImmaginiRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewArImmaginiRow. A row that already belongs to a table is rejected
        ''' by Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddArImmaginiRow(ByVal row As ArImmaginiRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. ariId is not a parameter because the table
        ''' generates it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddArImmaginiRow(ByVal comCodice As String, ByVal ariDidascalia As String, ByVal ariFile As String, ByVal ariOrdine As Integer, ByVal ariPercorso As String) As ArImmaginiRow
            Dim rowArImmaginiRow As ArImmaginiRow = CType(Me.NewRow,ArImmaginiRow)
            ' ItemArray assigns values by column position, so this array follows InitClass's
            ' column order. The Nothing in the ariId slot leaves the auto-increment value that
            ' NewRow already assigned. For example, after rows with ids 0, 1 and 2 under the
            ' default seed 0 and step 1, the new row gets 3.
            Dim columnValuesArray() As Object = New Object() {comCodice, ariDidascalia, ariFile, Nothing, ariOrdine, ariPercorso}
            rowArImmaginiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArImmaginiRow)
            Return rowArImmaginiRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by the primary key on ariId set up in InitClass. Returns Nothing when no
        ''' row has that id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByariId(ByVal ariId As Integer) As ArImmaginiRow
            Return CType(Me.Rows.Find(New Object() {ariId}),ArImmaginiRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying Rows collection. Each item is an ArImmaginiRow but is typed as
        ''' Object, so callers cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema without data. InitVars then points the clone's column
        ''' fields at its own columns, so its typed properties never refer to the source table's
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArImmaginiDataTable = CType(MyBase.Clone,ArImmaginiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this when it needs a new instance, as in Clone, so copies keep the
        ''' typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArImmaginiDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field by name to columns that already exist. A renamed column would
        ''' leave its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncomCodice = MyBase.Columns("comCodice")
            Me.columnariDidascalia = MyBase.Columns("ariDidascalia")
            Me.columnariFile = MyBase.Columns("ariFile")
            Me.columnariId = MyBase.Columns("ariId")
            Me.columnariOrdine = MyBase.Columns("ariOrdine")
            Me.columnariPercorso = MyBase.Columns("ariPercorso")
        End Sub
        
        ''' <summary>
        ''' Creates the six columns in the order that AddArImmaginiRow's value array relies on, then
        ''' makes ariId the key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncomCodice = New Global.System.Data.DataColumn("comCodice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomCodice)
            Me.columnariDidascalia = New Global.System.Data.DataColumn("ariDidascalia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnariDidascalia)
            Me.columnariFile = New Global.System.Data.DataColumn("ariFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnariFile)
            Me.columnariId = New Global.System.Data.DataColumn("ariId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnariId)
            Me.columnariOrdine = New Global.System.Data.DataColumn("ariOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnariOrdine)
            Me.columnariPercorso = New Global.System.Data.DataColumn("ariPercorso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnariPercorso)
            ' The true argument makes this the primary key, which FindByariId and Rows.Find
            ' require.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnariId}, true))
            ' AutoIncrement lets NewRow fill ariId, so callers never supply it, and the Nothing
            ' placeholder in AddArImmaginiRow is valid.
            Me.columnariId.AutoIncrement = true
            Me.columnariId.AllowDBNull = false
            Me.columnariId.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with ariId already filled. It joins the table only through
        ''' AddArImmaginiRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewArImmaginiRow() As ArImmaginiRow
            Return CType(Me.NewRow,ArImmaginiRow)
        End Function
        
        ''' <summary>
        ''' Every row built through NewRow comes from here, which makes the casts to ArImmaginiRow
        ''' throughout this class valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArImmaginiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function [GetRowType]() As Global.System.Type
            Return GetType(ArImmaginiRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged is raised first, and then the typed event if anyone has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ArImmaginiRowChangedEvent) Is Nothing) Then
                RaiseEvent ArImmaginiRowChanged(Me, New ArImmaginiRowChangeEvent(CType(e.Row,ArImmaginiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, so a handler that throws can cancel it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ArImmaginiRowChangingEvent) Is Nothing) Then
                RaiseEvent ArImmaginiRowChanging(Me, New ArImmaginiRowChangeEvent(CType(e.Row,ArImmaginiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion, when the row's current values may no longer be readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ArImmaginiRowDeletedEvent) Is Nothing) Then
                RaiseEvent ArImmaginiRowDeleted(Me, New ArImmaginiRowChangeEvent(CType(e.Row,ArImmaginiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row can still be read, before it is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ArImmaginiRowDeletingEvent) Is Nothing) Then
                RaiseEvent ArImmaginiRowDeleting(Me, New ArImmaginiRowChangeEvent(CType(e.Row,ArImmaginiRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes and detaches the row immediately, instead of leaving it in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveArImmaginiRow(ByVal row As ArImmaginiRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works exactly like FtVariabiliDataTable.GetTypedTableSchema. Only the fixed
        ''' tableTypeName differs, and the dataset schema is added to xs only when no same-length
        ''' candidate is matched byte by byte.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As XSalvataggio = New XSalvataggio()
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
            attribute2.FixedValue = "ArImmaginiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The schemas already in xs are examined only when some exist for the dataset's target
            ' namespace.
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
                            
                            ' The empty loop advances both streams while their bytes are equal and
                            ' s1 is not yet at its end.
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
            ' Registers the dataset schema when no existing candidate counted as a match.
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
    Partial Public Class ArValutazioneDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sets the table name, then builds the columns inside BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ArValutazione"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same rules as ArImmaginiDataTable's copy constructor. Settings are copied only where
        ''' they differ from the source's dataset, and the source must belong to a dataset.
        ''' </summary>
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
        
        ''' <summary>
        ''' Columns come back from the serialized data, and InitVars then binds the cached fields to
        ''' them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These properties return the cached column fields and depend on InitClass or InitVars
        ''' having run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comCodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arvNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarvNC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arvCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarvCO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arvIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarvId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arvNAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarvNA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arvOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarvOrdine
            End Get
        End Property
        
        ''' <summary>
        ''' Row count taken straight from Rows. It is hidden from designers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed positional access. The cast holds because this table creates ArValutazioneRow
        ''' instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArValutazioneRow
            Get
                Return CType(Me.Rows(index),ArValutazioneRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events matching the base row events, for subscribers that want ArValutazioneRow
        ''' arguments.
        ''' </summary>
        Public Event ArValutazioneRowChanging As ArValutazioneRowChangeEventHandler
        
        Public Event ArValutazioneRowChanged As ArValutazioneRowChangeEventHandler
        
        Public Event ArValutazioneRowDeleting As ArValutazioneRowChangeEventHandler
        
        Public Event ArValutazioneRowDeleted As ArValutazioneRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an already created ArValutazioneRow to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddArValutazioneRow(ByVal row As ArValutazioneRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from five values. arvId is not taken as a parameter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddArValutazioneRow(ByVal comCodice As String, ByVal arvNC As String, ByVal arvCO As String, ByVal arvNA As String, ByVal arvOrdine As Integer) As ArValutazioneRow
            Dim rowArValutazioneRow As ArValutazioneRow = CType(Me.NewRow,ArValutazioneRow)
            ' ItemArray fills by column position, so this array must match the table's column
            ' order. The Nothing in the fourth slot leaves that column unset by the caller.
            Dim columnValuesArray() As Object = New Object() {comCodice, arvNC, arvCO, Nothing, arvNA, arvOrdine}
            rowArValutazioneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArValutazioneRow)
            Return rowArValutazioneRow
        End Function
        
        ''' <summary>
        ''' Uses Rows.Find with arvId as the single key value. It returns Nothing when no row
        ''' carries that value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByarvId(ByVal arvId As Integer) As ArValutazioneRow
            Return CType(Me.Rows.Find(New Object() {arvId}),ArValutazioneRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each walk the rows directly on the table, each as an Object to be cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' After the base clone, InitVars rebinds the column fields so they refer to the clone's
        ''' own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArValutazioneDataTable = CType(MyBase.Clone,ArValutazioneDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps instances created by the base class, as in Clone, of the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArValutazioneDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each cached column field by name. Every name here must match a column that exists
        ''' in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncomCodice = MyBase.Columns("comCodice")
            Me.columnarvNC = MyBase.Columns("arvNC")
            Me.columnarvCO = MyBase.Columns("arvCO")
            Me.columnarvId = MyBase.Columns("arvId")
            Me.columnarvNA = MyBase.Columns("arvNA")
            Me.columnarvOrdine = MyBase.Columns("arvOrdine")
        End Sub
        
    End Class
    
End Class
